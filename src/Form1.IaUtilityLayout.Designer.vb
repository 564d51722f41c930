Partial Class Form1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'VLChkBox
        '
        Me.VLChkBox.AutoSize = True
        Me.VLChkBox.Location = New System.Drawing.Point(257, 88)
        Me.VLChkBox.Name = "VLChkBox"
        Me.VLChkBox.Size = New System.Drawing.Size(15, 14)
        Me.VLChkBox.TabIndex = 127
        Me.VLChkBox.UseVisualStyleBackColor = True
        '
        'C5ChkBox
        '
        Me.C5ChkBox.AutoSize = True
        Me.C5ChkBox.Location = New System.Drawing.Point(223, 88)
        Me.C5ChkBox.Name = "C5ChkBox"
        Me.C5ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C5ChkBox.TabIndex = 124
        Me.C5ChkBox.UseVisualStyleBackColor = True
        '
        'C4ChkBox
        '
        Me.C4ChkBox.AutoSize = True
        Me.C4ChkBox.Location = New System.Drawing.Point(189, 88)
        Me.C4ChkBox.Name = "C4ChkBox"
        Me.C4ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C4ChkBox.TabIndex = 123
        Me.C4ChkBox.UseVisualStyleBackColor = True
        '
        'C3ChkBox
        '
        Me.C3ChkBox.AutoSize = True
        Me.C3ChkBox.Location = New System.Drawing.Point(154, 88)
        Me.C3ChkBox.Name = "C3ChkBox"
        Me.C3ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C3ChkBox.TabIndex = 122
        Me.C3ChkBox.UseVisualStyleBackColor = True
        '
        'C2ChkBox
        '
        Me.C2ChkBox.AutoSize = True
        Me.C2ChkBox.Location = New System.Drawing.Point(120, 88)
        Me.C2ChkBox.Name = "C2ChkBox"
        Me.C2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C2ChkBox.TabIndex = 121
        Me.C2ChkBox.UseVisualStyleBackColor = True
        '
        'C1ChkBox
        '
        Me.C1ChkBox.AutoSize = True
        Me.C1ChkBox.Location = New System.Drawing.Point(86, 88)
        Me.C1ChkBox.Name = "C1ChkBox"
        Me.C1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C1ChkBox.TabIndex = 120
        Me.C1ChkBox.UseVisualStyleBackColor = True
        '
        'F1ChkBox
        '
        Me.F1ChkBox.AutoSize = True
        Me.F1ChkBox.Location = New System.Drawing.Point(154, 54)
        Me.F1ChkBox.Name = "F1ChkBox"
        Me.F1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.F1ChkBox.TabIndex = 112
        Me.F1ChkBox.UseVisualStyleBackColor = True
        '
        'B2ChkBox
        '
        Me.B2ChkBox.AutoSize = True
        Me.B2ChkBox.Location = New System.Drawing.Point(257, 54)
        Me.B2ChkBox.Name = "B2ChkBox"
        Me.B2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.B2ChkBox.TabIndex = 118
        Me.B2ChkBox.UseVisualStyleBackColor = True
        '
        'B1ChkBox
        '
        Me.B1ChkBox.AutoSize = True
        Me.B1ChkBox.Location = New System.Drawing.Point(223, 54)
        Me.B1ChkBox.Name = "B1ChkBox"
        Me.B1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.B1ChkBox.TabIndex = 117
        Me.B1ChkBox.UseVisualStyleBackColor = True
        '
        'ORChkBox
        '
        Me.ORChkBox.AutoSize = True
        Me.ORChkBox.Location = New System.Drawing.Point(120, 54)
        Me.ORChkBox.Name = "ORChkBox"
        Me.ORChkBox.Size = New System.Drawing.Size(15, 14)
        Me.ORChkBox.TabIndex = 116
        Me.ORChkBox.UseVisualStyleBackColor = True
        '
        'OLChkBox
        '
        Me.OLChkBox.AutoSize = True
        Me.OLChkBox.Location = New System.Drawing.Point(86, 54)
        Me.OLChkBox.Name = "OLChkBox"
        Me.OLChkBox.Size = New System.Drawing.Size(15, 14)
        Me.OLChkBox.TabIndex = 115
        Me.OLChkBox.UseVisualStyleBackColor = True
        '
        'L6ChkBox
        '
        Me.L6ChkBox.AutoSize = True
        Me.L6ChkBox.Location = New System.Drawing.Point(257, 21)
        Me.L6ChkBox.Name = "L6ChkBox"
        Me.L6ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L6ChkBox.TabIndex = 108
        Me.L6ChkBox.UseVisualStyleBackColor = True
        '
        'L5ChkBox
        '
        Me.L5ChkBox.AutoSize = True
        Me.L5ChkBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L5ChkBox.Location = New System.Drawing.Point(223, 21)
        Me.L5ChkBox.Name = "L5ChkBox"
        Me.L5ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L5ChkBox.TabIndex = 107
        Me.L5ChkBox.UseVisualStyleBackColor = True
        '
        'L4ChkBox
        '
        Me.L4ChkBox.AutoSize = True
        Me.L4ChkBox.Location = New System.Drawing.Point(189, 21)
        Me.L4ChkBox.Name = "L4ChkBox"
        Me.L4ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L4ChkBox.TabIndex = 106
        Me.L4ChkBox.UseVisualStyleBackColor = True
        '
        'F2ChkBox
        '
        Me.F2ChkBox.AutoSize = True
        Me.F2ChkBox.Location = New System.Drawing.Point(189, 54)
        Me.F2ChkBox.Name = "F2ChkBox"
        Me.F2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.F2ChkBox.TabIndex = 112
        Me.F2ChkBox.UseVisualStyleBackColor = True
        '
        'L3ChkBox
        '
        Me.L3ChkBox.AutoSize = True
        Me.L3ChkBox.Location = New System.Drawing.Point(154, 21)
        Me.L3ChkBox.Name = "L3ChkBox"
        Me.L3ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L3ChkBox.TabIndex = 105
        Me.L3ChkBox.UseVisualStyleBackColor = True
        '
        'L2ChkBox
        '
        Me.L2ChkBox.AutoSize = True
        Me.L2ChkBox.Location = New System.Drawing.Point(120, 21)
        Me.L2ChkBox.Name = "L2ChkBox"
        Me.L2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L2ChkBox.TabIndex = 104
        Me.L2ChkBox.UseVisualStyleBackColor = True
        '
        'L1ChkBox
        '
        Me.L1ChkBox.AutoSize = True
        Me.L1ChkBox.Location = New System.Drawing.Point(86, 21)
        Me.L1ChkBox.Name = "L1ChkBox"
        Me.L1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L1ChkBox.TabIndex = 103
        Me.L1ChkBox.UseVisualStyleBackColor = True
        '
        'IA3Label
        '
        Me.IA3Label.AutoSize = True
        Me.IA3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IA3Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IA3Label.ForeColor = System.Drawing.Color.White
        Me.IA3Label.Location = New System.Drawing.Point(26, 86)
        Me.IA3Label.Name = "IA3Label"
        Me.IA3Label.Size = New System.Drawing.Size(39, 17)
        Me.IA3Label.TabIndex = 61
        Me.IA3Label.Text = " IA3 "
        '
        'IA2Label
        '
        Me.IA2Label.AutoSize = True
        Me.IA2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IA2Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IA2Label.ForeColor = System.Drawing.Color.White
        Me.IA2Label.Location = New System.Drawing.Point(26, 52)
        Me.IA2Label.Name = "IA2Label"
        Me.IA2Label.Size = New System.Drawing.Size(39, 17)
        Me.IA2Label.TabIndex = 60
        Me.IA2Label.Text = " IA2 "
        '
        'IA1Label
        '
        Me.IA1Label.AutoSize = True
        Me.IA1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IA1Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IA1Label.ForeColor = System.Drawing.Color.White
        Me.IA1Label.Location = New System.Drawing.Point(26, 18)
        Me.IA1Label.Name = "IA1Label"
        Me.IA1Label.Size = New System.Drawing.Size(39, 17)
        Me.IA1Label.TabIndex = 59
        Me.IA1Label.Text = " IA1 "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(255, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 15)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "VL"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(220, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 15)
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "C5"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(186, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 15)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "C4"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(83, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "L1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(152, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 15)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "C3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(117, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "L2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(117, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 15)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "C2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(152, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "L3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(83, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 15)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "C1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(186, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "L4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(220, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 15)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "L5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(255, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "L6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(253, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 15)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "BM"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(220, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 15)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "BI"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(117, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 15)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "OR"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(83, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 15)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "OL"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(152, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "F1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(186, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 15)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "F2"
        '
        'PresetTitleLabel
        '
        Me.PresetTitleLabel.AutoSize = True
        Me.PresetTitleLabel.BackColor = System.Drawing.Color.Black
        Me.PresetTitleLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetTitleLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.PresetTitleLabel.Location = New System.Drawing.Point(231, 11)
        Me.PresetTitleLabel.Name = "PresetTitleLabel"
        Me.PresetTitleLabel.Size = New System.Drawing.Size(105, 20)
        Me.PresetTitleLabel.TabIndex = 56
        Me.PresetTitleLabel.Text = "PRESET TITLE"
        '
        'List_Preset
        '
        Me.List_Preset.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_Preset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Preset.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Preset.ForeColor = System.Drawing.Color.White
        Me.List_Preset.FormattingEnabled = True
        Me.List_Preset.Location = New System.Drawing.Point(19, 33)
        Me.List_Preset.Name = "List_Preset"
        Me.List_Preset.Size = New System.Drawing.Size(184, 353)
        Me.List_Preset.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.UtilityPanel)
        Me.TabPage2.Controls.Add(Me.GlobalMidiPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(946, 589)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " GLOBAL SETTING "
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.UtilGroupSelect_CmbBox)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Controls.Add(Me.UtilDisplayBpm_CmbBox)
        Me.Panel3.Controls.Add(Me.Label118)
        Me.Panel3.Controls.Add(Me.UtilGlobalPreset_CmbBox)
        Me.Panel3.Controls.Add(Me.NULL_Label)
        Me.Panel3.Controls.Add(Me.UtilLpOnMute_CmbBox)
        Me.Panel3.Controls.Add(Me.Label116)
        Me.Panel3.Controls.Add(Me.UtilLp9SendSprit_CmbBox)
        Me.Panel3.Controls.Add(Me.Label113)
        Me.Panel3.Controls.Add(Me.UtilLp9Return_CmbBox)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.UtilLp8Return_CmbBox)
        Me.Panel3.Controls.Add(Me.Label111)
        Me.Panel3.Controls.Add(Me.UtilIsoOutSource_CmbBox)
        Me.Panel3.Controls.Add(Me.Label112)
        Me.Panel3.Controls.Add(Me.Label109)
        Me.Panel3.Controls.Add(Me.UtilHoldBankDown_CmbBox)
        Me.Panel3.Controls.Add(Me.UtilFs2_CmbBox)
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.UtilFs1_CmbBox)
        Me.Panel3.Controls.Add(Me.Label107)
        Me.Panel3.Controls.Add(Me.UtilXpdlRate_CmbBox)
        Me.Panel3.Controls.Add(Me.Label108)
        Me.Panel3.Controls.Add(Me.UtilTempoSyncTime_CmbBox)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.UtilTempoSyncWith_CmbBox)
        Me.Panel3.Controls.Add(Me.Label106)
        Me.Panel3.Controls.Add(Me.UtilDupPcSend_CmbBox)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.UtilMaxBankNum_CmbBox)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Controls.Add(Me.UtilMutePosition_CmbBox)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.UtilClickless_CmbBox)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.UtilOpMode_CmbBox)
        Me.Panel3.Location = New System.Drawing.Point(650, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 531)
        Me.Panel3.TabIndex = 60
        '
        'UtilGroupSelect_CmbBox
        '
        Me.UtilGroupSelect_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilGroupSelect_CmbBox.DropDownHeight = 155
        Me.UtilGroupSelect_CmbBox.DropDownWidth = 120
        Me.UtilGroupSelect_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilGroupSelect_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilGroupSelect_CmbBox.FormattingEnabled = True
        Me.UtilGroupSelect_CmbBox.IntegralHeight = False
        Me.UtilGroupSelect_CmbBox.ItemHeight = 17
        Me.UtilGroupSelect_CmbBox.Location = New System.Drawing.Point(12, 481)
        Me.UtilGroupSelect_CmbBox.Name = "UtilGroupSelect_CmbBox"
        Me.UtilGroupSelect_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilGroupSelect_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilGroupSelect_CmbBox.TabIndex = 224
        Me.UtilGroupSelect_CmbBox.TabStop = False
        Me.UtilGroupSelect_CmbBox.Text = "NO ASSIGN"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(18, 462)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 17)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "GROUP SELECT"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label117.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(150, 412)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(95, 17)
        Me.Label117.TabIndex = 222
        Me.Label117.Text = "BPM DISPLAY"
        '
        'UtilDisplayBpm_CmbBox
        '
        Me.UtilDisplayBpm_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilDisplayBpm_CmbBox.DropDownHeight = 155
        Me.UtilDisplayBpm_CmbBox.DropDownWidth = 120
        Me.UtilDisplayBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilDisplayBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilDisplayBpm_CmbBox.FormattingEnabled = True
        Me.UtilDisplayBpm_CmbBox.IntegralHeight = False
        Me.UtilDisplayBpm_CmbBox.ItemHeight = 17
        Me.UtilDisplayBpm_CmbBox.Location = New System.Drawing.Point(144, 431)
        Me.UtilDisplayBpm_CmbBox.Name = "UtilDisplayBpm_CmbBox"
        Me.UtilDisplayBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilDisplayBpm_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilDisplayBpm_CmbBox.TabIndex = 221
        Me.UtilDisplayBpm_CmbBox.TabStop = False
        Me.UtilDisplayBpm_CmbBox.Text = "OFF"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(147, 362)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(109, 17)
        Me.Label118.TabIndex = 220
        Me.Label118.Text = "GLOBAL PRESET"
        '
        'UtilGlobalPreset_CmbBox
        '
        Me.UtilGlobalPreset_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilGlobalPreset_CmbBox.DropDownHeight = 155
        Me.UtilGlobalPreset_CmbBox.DropDownWidth = 120
        Me.UtilGlobalPreset_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilGlobalPreset_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilGlobalPreset_CmbBox.FormattingEnabled = True
        Me.UtilGlobalPreset_CmbBox.IntegralHeight = False
        Me.UtilGlobalPreset_CmbBox.ItemHeight = 17
        Me.UtilGlobalPreset_CmbBox.Location = New System.Drawing.Point(144, 381)
        Me.UtilGlobalPreset_CmbBox.Name = "UtilGlobalPreset_CmbBox"
        Me.UtilGlobalPreset_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilGlobalPreset_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilGlobalPreset_CmbBox.TabIndex = 219
        Me.UtilGlobalPreset_CmbBox.TabStop = False
        Me.UtilGlobalPreset_CmbBox.Text = "ENABLE"
        '
        'NULL_Label
        '
        Me.NULL_Label.AutoSize = True
        Me.NULL_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.NULL_Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.NULL_Label.ForeColor = System.Drawing.Color.White
        Me.NULL_Label.Location = New System.Drawing.Point(8, 412)
        Me.NULL_Label.Name = "NULL_Label"
        Me.NULL_Label.Size = New System.Drawing.Size(130, 17)
        Me.NULL_Label.TabIndex = 218
        Me.NULL_Label.Text = "MUTE -> LOOP ON"
        '
        'UtilLpOnMute_CmbBox
        '
        Me.UtilLpOnMute_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilLpOnMute_CmbBox.DropDownHeight = 155
        Me.UtilLpOnMute_CmbBox.DropDownWidth = 120
        Me.UtilLpOnMute_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilLpOnMute_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilLpOnMute_CmbBox.FormattingEnabled = True
        Me.UtilLpOnMute_CmbBox.IntegralHeight = False
        Me.UtilLpOnMute_CmbBox.ItemHeight = 17
        Me.UtilLpOnMute_CmbBox.Location = New System.Drawing.Point(12, 431)
        Me.UtilLpOnMute_CmbBox.Name = "UtilLpOnMute_CmbBox"
        Me.UtilLpOnMute_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilLpOnMute_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilLpOnMute_CmbBox.TabIndex = 217
        Me.UtilLpOnMute_CmbBox.TabStop = False
        Me.UtilLpOnMute_CmbBox.Text = "NO ASSIGN"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(12, 362)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(121, 17)
        Me.Label116.TabIndex = 216
        Me.Label116.Text = "LP6 SEND.R SPLIT"
        '
        'UtilLp9SendSprit_CmbBox
        '
        Me.UtilLp9SendSprit_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilLp9SendSprit_CmbBox.DropDownHeight = 155
        Me.UtilLp9SendSprit_CmbBox.DropDownWidth = 120
        Me.UtilLp9SendSprit_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilLp9SendSprit_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilLp9SendSprit_CmbBox.FormattingEnabled = True
        Me.UtilLp9SendSprit_CmbBox.IntegralHeight = False
        Me.UtilLp9SendSprit_CmbBox.ItemHeight = 17
        Me.UtilLp9SendSprit_CmbBox.Location = New System.Drawing.Point(12, 381)
        Me.UtilLp9SendSprit_CmbBox.Name = "UtilLp9SendSprit_CmbBox"
        Me.UtilLp9SendSprit_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilLp9SendSprit_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilLp9SendSprit_CmbBox.TabIndex = 215
        Me.UtilLp9SendSprit_CmbBox.TabStop = False
        Me.UtilLp9SendSprit_CmbBox.Text = "OFF"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label113.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(157, 312)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(89, 17)
        Me.Label113.TabIndex = 214
        Me.Label113.Text = "LP6 RETURN"
        '
        'UtilLp9Return_CmbBox
        '
        Me.UtilLp9Return_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilLp9Return_CmbBox.DropDownHeight = 155
        Me.UtilLp9Return_CmbBox.DropDownWidth = 120
        Me.UtilLp9Return_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilLp9Return_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilLp9Return_CmbBox.FormattingEnabled = True
        Me.UtilLp9Return_CmbBox.IntegralHeight = False
        Me.UtilLp9Return_CmbBox.ItemHeight = 17
        Me.UtilLp9Return_CmbBox.Location = New System.Drawing.Point(144, 332)
        Me.UtilLp9Return_CmbBox.Name = "UtilLp9Return_CmbBox"
        Me.UtilLp9Return_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilLp9Return_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilLp9Return_CmbBox.TabIndex = 213
        Me.UtilLp9Return_CmbBox.TabStop = False
        Me.UtilLp9Return_CmbBox.Text = "MONO"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label114.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(24, 312)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(89, 17)
        Me.Label114.TabIndex = 212
        Me.Label114.Text = "LP5 RETURN"
        '
        'UtilLp8Return_CmbBox
        '
        Me.UtilLp8Return_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilLp8Return_CmbBox.DropDownHeight = 155
        Me.UtilLp8Return_CmbBox.DropDownWidth = 120
        Me.UtilLp8Return_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilLp8Return_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilLp8Return_CmbBox.FormattingEnabled = True
        Me.UtilLp8Return_CmbBox.IntegralHeight = False
        Me.UtilLp8Return_CmbBox.ItemHeight = 17
        Me.UtilLp8Return_CmbBox.Location = New System.Drawing.Point(12, 332)
        Me.UtilLp8Return_CmbBox.Name = "UtilLp8Return_CmbBox"
        Me.UtilLp8Return_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilLp8Return_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilLp8Return_CmbBox.TabIndex = 211
        Me.UtilLp8Return_CmbBox.TabStop = False
        Me.UtilLp8Return_CmbBox.Text = "MONO"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label111.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(146, 262)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(118, 17)
        Me.Label111.TabIndex = 210
        Me.Label111.Text = "ISO-OUT SOURCE"
        '
        'UtilIsoOutSource_CmbBox
        '
        Me.UtilIsoOutSource_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilIsoOutSource_CmbBox.DropDownHeight = 155
        Me.UtilIsoOutSource_CmbBox.DropDownWidth = 120
        Me.UtilIsoOutSource_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilIsoOutSource_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilIsoOutSource_CmbBox.FormattingEnabled = True
        Me.UtilIsoOutSource_CmbBox.IntegralHeight = False
        Me.UtilIsoOutSource_CmbBox.ItemHeight = 17
        Me.UtilIsoOutSource_CmbBox.Location = New System.Drawing.Point(144, 282)
        Me.UtilIsoOutSource_CmbBox.Name = "UtilIsoOutSource_CmbBox"
        Me.UtilIsoOutSource_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilIsoOutSource_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilIsoOutSource_CmbBox.TabIndex = 209
        Me.UtilIsoOutSource_CmbBox.TabStop = False
        Me.UtilIsoOutSource_CmbBox.Text = "LATCHED"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(5, 63)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(140, 17)
        Me.Label112.TabIndex = 208
        Me.Label112.Text = "HOLD""BANK DOWN"""
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label109.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(18, 262)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(109, 17)
        Me.Label109.TabIndex = 206
        Me.Label109.Text = "FUNC. SWITCH2"
        '
        'UtilHoldBankDown_CmbBox
        '
        Me.UtilHoldBankDown_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilHoldBankDown_CmbBox.DropDownHeight = 155
        Me.UtilHoldBankDown_CmbBox.DropDownWidth = 120
        Me.UtilHoldBankDown_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilHoldBankDown_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilHoldBankDown_CmbBox.FormattingEnabled = True
        Me.UtilHoldBankDown_CmbBox.IntegralHeight = False
        Me.UtilHoldBankDown_CmbBox.ItemHeight = 17
        Me.UtilHoldBankDown_CmbBox.Location = New System.Drawing.Point(12, 82)
        Me.UtilHoldBankDown_CmbBox.Name = "UtilHoldBankDown_CmbBox"
        Me.UtilHoldBankDown_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilHoldBankDown_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilHoldBankDown_CmbBox.TabIndex = 207
        Me.UtilHoldBankDown_CmbBox.TabStop = False
        Me.UtilHoldBankDown_CmbBox.Text = "BANK DOWN"
        '
        'UtilFs2_CmbBox
        '
        Me.UtilFs2_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs2_CmbBox.DropDownHeight = 155
        Me.UtilFs2_CmbBox.DropDownWidth = 120
        Me.UtilFs2_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs2_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs2_CmbBox.FormattingEnabled = True
        Me.UtilFs2_CmbBox.IntegralHeight = False
        Me.UtilFs2_CmbBox.ItemHeight = 17
        Me.UtilFs2_CmbBox.Location = New System.Drawing.Point(12, 282)
        Me.UtilFs2_CmbBox.Name = "UtilFs2_CmbBox"
        Me.UtilFs2_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs2_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilFs2_CmbBox.TabIndex = 205
        Me.UtilFs2_CmbBox.TabStop = False
        Me.UtilFs2_CmbBox.Text = "LATCHED"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(147, 212)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(109, 17)
        Me.Label110.TabIndex = 204
        Me.Label110.Text = "FUNC. SWITCH1"
        '
        'UtilFs1_CmbBox
        '
        Me.UtilFs1_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs1_CmbBox.DropDownHeight = 155
        Me.UtilFs1_CmbBox.DropDownWidth = 120
        Me.UtilFs1_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs1_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs1_CmbBox.FormattingEnabled = True
        Me.UtilFs1_CmbBox.IntegralHeight = False
        Me.UtilFs1_CmbBox.ItemHeight = 17
        Me.UtilFs1_CmbBox.Location = New System.Drawing.Point(144, 232)
        Me.UtilFs1_CmbBox.Name = "UtilFs1_CmbBox"
        Me.UtilFs1_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs1_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilFs1_CmbBox.TabIndex = 203
        Me.UtilFs1_CmbBox.TabStop = False
        Me.UtilFs1_CmbBox.Text = "LATCHED"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label107.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(30, 212)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 17)
        Me.Label107.TabIndex = 202
        Me.Label107.Text = "XPDL RATE"
        '
        'UtilXpdlRate_CmbBox
        '
        Me.UtilXpdlRate_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilXpdlRate_CmbBox.DropDownHeight = 155
        Me.UtilXpdlRate_CmbBox.DropDownWidth = 120
        Me.UtilXpdlRate_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilXpdlRate_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilXpdlRate_CmbBox.FormattingEnabled = True
        Me.UtilXpdlRate_CmbBox.IntegralHeight = False
        Me.UtilXpdlRate_CmbBox.ItemHeight = 17
        Me.UtilXpdlRate_CmbBox.Location = New System.Drawing.Point(12, 232)
        Me.UtilXpdlRate_CmbBox.Name = "UtilXpdlRate_CmbBox"
        Me.UtilXpdlRate_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilXpdlRate_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilXpdlRate_CmbBox.TabIndex = 201
        Me.UtilXpdlRate_CmbBox.TabStop = False
        Me.UtilXpdlRate_CmbBox.Text = "10 ms"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(142, 163)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(127, 17)
        Me.Label108.TabIndex = 200
        Me.Label108.Text = "TEMPO SYNC.TIME"
        '
        'UtilTempoSyncTime_CmbBox
        '
        Me.UtilTempoSyncTime_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilTempoSyncTime_CmbBox.DropDownHeight = 155
        Me.UtilTempoSyncTime_CmbBox.DropDownWidth = 120
        Me.UtilTempoSyncTime_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilTempoSyncTime_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilTempoSyncTime_CmbBox.FormattingEnabled = True
        Me.UtilTempoSyncTime_CmbBox.IntegralHeight = False
        Me.UtilTempoSyncTime_CmbBox.ItemHeight = 17
        Me.UtilTempoSyncTime_CmbBox.Location = New System.Drawing.Point(144, 182)
        Me.UtilTempoSyncTime_CmbBox.Name = "UtilTempoSyncTime_CmbBox"
        Me.UtilTempoSyncTime_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilTempoSyncTime_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilTempoSyncTime_CmbBox.TabIndex = 199
        Me.UtilTempoSyncTime_CmbBox.TabStop = False
        Me.UtilTempoSyncTime_CmbBox.Text = "1 BAR"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label105.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(8, 163)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(130, 17)
        Me.Label105.TabIndex = 198
        Me.Label105.Text = "TEMPO SYNC.WITH"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UtilTempoSyncWith_CmbBox
        '
        Me.UtilTempoSyncWith_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilTempoSyncWith_CmbBox.DropDownHeight = 155
        Me.UtilTempoSyncWith_CmbBox.DropDownWidth = 120
        Me.UtilTempoSyncWith_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilTempoSyncWith_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilTempoSyncWith_CmbBox.FormattingEnabled = True
        Me.UtilTempoSyncWith_CmbBox.IntegralHeight = False
        Me.UtilTempoSyncWith_CmbBox.ItemHeight = 17
        Me.UtilTempoSyncWith_CmbBox.Location = New System.Drawing.Point(12, 182)
        Me.UtilTempoSyncWith_CmbBox.Name = "UtilTempoSyncWith_CmbBox"
        Me.UtilTempoSyncWith_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilTempoSyncWith_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilTempoSyncWith_CmbBox.TabIndex = 197
        Me.UtilTempoSyncWith_CmbBox.TabStop = False
        Me.UtilTempoSyncWith_CmbBox.Text = "MTC"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(141, 113)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(132, 17)
        Me.Label106.TabIndex = 196
        Me.Label106.Text = "DUPLICATE PC SND"
        '
        'UtilDupPcSend_CmbBox
        '
        Me.UtilDupPcSend_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilDupPcSend_CmbBox.DropDownHeight = 155
        Me.UtilDupPcSend_CmbBox.DropDownWidth = 120
        Me.UtilDupPcSend_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilDupPcSend_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilDupPcSend_CmbBox.FormattingEnabled = True
        Me.UtilDupPcSend_CmbBox.IntegralHeight = False
        Me.UtilDupPcSend_CmbBox.ItemHeight = 17
        Me.UtilDupPcSend_CmbBox.Location = New System.Drawing.Point(144, 132)
        Me.UtilDupPcSend_CmbBox.Name = "UtilDupPcSend_CmbBox"
        Me.UtilDupPcSend_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilDupPcSend_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilDupPcSend_CmbBox.TabIndex = 195
        Me.UtilDupPcSend_CmbBox.TabStop = False
        Me.UtilDupPcSend_CmbBox.Text = "ON"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(14, 113)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(117, 17)
        Me.Label103.TabIndex = 194
        Me.Label103.Text = "MAX BANK NUM"
        '
        'UtilMaxBankNum_CmbBox
        '
        Me.UtilMaxBankNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilMaxBankNum_CmbBox.DropDownHeight = 155
        Me.UtilMaxBankNum_CmbBox.DropDownWidth = 120
        Me.UtilMaxBankNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilMaxBankNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilMaxBankNum_CmbBox.FormattingEnabled = True
        Me.UtilMaxBankNum_CmbBox.IntegralHeight = False
        Me.UtilMaxBankNum_CmbBox.ItemHeight = 17
        Me.UtilMaxBankNum_CmbBox.Location = New System.Drawing.Point(12, 132)
        Me.UtilMaxBankNum_CmbBox.Name = "UtilMaxBankNum_CmbBox"
        Me.UtilMaxBankNum_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilMaxBankNum_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilMaxBankNum_CmbBox.TabIndex = 193
        Me.UtilMaxBankNum_CmbBox.TabStop = False
        Me.UtilMaxBankNum_CmbBox.Text = "60"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label104.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(150, 63)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(112, 17)
        Me.Label104.TabIndex = 192
        Me.Label104.Text = "MUTE POSITION"
        '
        'UtilMutePosition_CmbBox
        '
        Me.UtilMutePosition_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilMutePosition_CmbBox.DropDownHeight = 155
        Me.UtilMutePosition_CmbBox.DropDownWidth = 120
        Me.UtilMutePosition_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilMutePosition_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilMutePosition_CmbBox.FormattingEnabled = True
        Me.UtilMutePosition_CmbBox.IntegralHeight = False
        Me.UtilMutePosition_CmbBox.ItemHeight = 17
        Me.UtilMutePosition_CmbBox.Location = New System.Drawing.Point(144, 82)
        Me.UtilMutePosition_CmbBox.Name = "UtilMutePosition_CmbBox"
        Me.UtilMutePosition_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilMutePosition_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilMutePosition_CmbBox.TabIndex = 191
        Me.UtilMutePosition_CmbBox.TabStop = False
        Me.UtilMutePosition_CmbBox.Text = "VOL.LOOP"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(160, 13)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(74, 17)
        Me.Label101.TabIndex = 190
        Me.Label101.Text = "CLICK.LESS"
        '
        'UtilClickless_CmbBox
        '
        Me.UtilClickless_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilClickless_CmbBox.DropDownHeight = 155
        Me.UtilClickless_CmbBox.DropDownWidth = 120
        Me.UtilClickless_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilClickless_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilClickless_CmbBox.FormattingEnabled = True
        Me.UtilClickless_CmbBox.IntegralHeight = False
        Me.UtilClickless_CmbBox.ItemHeight = 17
        Me.UtilClickless_CmbBox.Location = New System.Drawing.Point(144, 33)
        Me.UtilClickless_CmbBox.Name = "UtilClickless_CmbBox"
        Me.UtilClickless_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilClickless_CmbBox.TabIndex = 189
        Me.UtilClickless_CmbBox.TabStop = False
        Me.UtilClickless_CmbBox.Text = "I/O BF CHANGE"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label102.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(15, 13)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(109, 17)
        Me.Label102.TabIndex = 188
        Me.Label102.Text = "OPERATE.MODE"
        '
        'UtilOpMode_CmbBox
        '
        Me.UtilOpMode_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilOpMode_CmbBox.DropDownHeight = 155
        Me.UtilOpMode_CmbBox.DropDownWidth = 120
        Me.UtilOpMode_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilOpMode_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilOpMode_CmbBox.FormattingEnabled = True
        Me.UtilOpMode_CmbBox.IntegralHeight = False
        Me.UtilOpMode_CmbBox.ItemHeight = 17
        Me.UtilOpMode_CmbBox.Location = New System.Drawing.Point(12, 33)
    End Sub
End Class
