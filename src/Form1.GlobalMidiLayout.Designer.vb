Partial Class Form1

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'UtilOpMode_CmbBox
        '
        Me.UtilOpMode_CmbBox.Name = "UtilOpMode_CmbBox"
        Me.UtilOpMode_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilOpMode_CmbBox.Size = New System.Drawing.Size(120, 25)
        Me.UtilOpMode_CmbBox.TabIndex = 186
        Me.UtilOpMode_CmbBox.TabStop = False
        Me.UtilOpMode_CmbBox.Text = "PRESET"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MidiOutThru_CmbBox)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.MidiInCh_CmbBox)
        Me.Panel1.Controls.Add(Me.Label128)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.CcMTCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcMTNum_CmbBox)
        Me.Panel1.Controls.Add(Me.CcMTVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcMTVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.CcC5Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC5Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC5VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC5VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcXpdlCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcXpdlNum_CmbBox)
        Me.Panel1.Controls.Add(Me.CcXpdlVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcXpdlVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcOLVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcVLNum_CmbBox)
        Me.Panel1.Controls.Add(Me.CcOLVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcVLVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcOLNum_CmbBox)
        Me.Panel1.Controls.Add(Me.CcVLVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF1Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF1VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF1VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF2Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF2VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF2VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.CcVLCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcOLCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF1Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcF2Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.CcORCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC4VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcORNum_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC4VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcORVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC4Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcORVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC4Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB1Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC3VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB1Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC3VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB1VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC3Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB1VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC3Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB2Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC2VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB2Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC2VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB2VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC2Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcB2VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC2Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC1VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC1VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC1Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcC1Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.CcL1Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL1Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL1VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL1VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL2Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL2Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL2VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL2VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL3Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL6VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL3Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL6VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL3VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL6Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL3VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL6Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL4Ch_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL5VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL4Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL5VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL4VOn_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL5Num_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL4VOff_CmbBox)
        Me.Panel1.Controls.Add(Me.CcL5Ch_CmbBox)
        Me.Panel1.Location = New System.Drawing.Point(31, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(601, 531)
        Me.Panel1.TabIndex = 59
        '
        'MidiOutThru_CmbBox
        '
        Me.MidiOutThru_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.MidiOutThru_CmbBox.DropDownHeight = 155
        Me.MidiOutThru_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MidiOutThru_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.MidiOutThru_CmbBox.FormattingEnabled = True
        Me.MidiOutThru_CmbBox.IntegralHeight = False
        Me.MidiOutThru_CmbBox.ItemHeight = 17
        Me.MidiOutThru_CmbBox.Location = New System.Drawing.Point(517, 479)
        Me.MidiOutThru_CmbBox.Name = "MidiOutThru_CmbBox"
        Me.MidiOutThru_CmbBox.Size = New System.Drawing.Size(68, 25)
        Me.MidiOutThru_CmbBox.TabIndex = 251
        Me.MidiOutThru_CmbBox.TabStop = False
        Me.MidiOutThru_CmbBox.Text = "OUT"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(468, 485)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(44, 15)
        Me.Label96.TabIndex = 254
        Me.Label96.Text = " MIDI "
        '
        'MidiInCh_CmbBox
        '
        Me.MidiInCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.MidiInCh_CmbBox.DropDownHeight = 155
        Me.MidiInCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MidiInCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.MidiInCh_CmbBox.FormattingEnabled = True
        Me.MidiInCh_CmbBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MidiInCh_CmbBox.IntegralHeight = False
        Me.MidiInCh_CmbBox.ItemHeight = 17
        Me.MidiInCh_CmbBox.Location = New System.Drawing.Point(403, 479)
        Me.MidiInCh_CmbBox.Name = "MidiInCh_CmbBox"
        Me.MidiInCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.MidiInCh_CmbBox.TabIndex = 255
        Me.MidiInCh_CmbBox.TabStop = False
        Me.MidiInCh_CmbBox.Text = "1"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label128.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(316, 483)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(83, 15)
        Me.Label128.TabIndex = 256
        Me.Label128.Text = " MIDI IN CH "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(316, 349)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 17)
        Me.Label7.TabIndex = 264
        Me.Label7.Text = " CC.MT"
        '
        'CcMTCh_CmbBox
        '
        Me.CcMTCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTCh_CmbBox.DropDownHeight = 155
        Me.CcMTCh_CmbBox.DropDownWidth = 50
        Me.CcMTCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTCh_CmbBox.FormattingEnabled = True
        Me.CcMTCh_CmbBox.IntegralHeight = False
        Me.CcMTCh_CmbBox.ItemHeight = 17
        Me.CcMTCh_CmbBox.Location = New System.Drawing.Point(372, 343)
        Me.CcMTCh_CmbBox.Name = "CcMTCh_CmbBox"
        Me.CcMTCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcMTCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcMTCh_CmbBox.TabIndex = 260
        Me.CcMTCh_CmbBox.TabStop = False
        Me.CcMTCh_CmbBox.Text = "1"
        '
        'CcMTNum_CmbBox
        '
        Me.CcMTNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTNum_CmbBox.DropDownHeight = 155
        Me.CcMTNum_CmbBox.DropDownWidth = 50
        Me.CcMTNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTNum_CmbBox.FormattingEnabled = True
        Me.CcMTNum_CmbBox.IntegralHeight = False
        Me.CcMTNum_CmbBox.ItemHeight = 17
        Me.CcMTNum_CmbBox.Location = New System.Drawing.Point(428, 343)
        Me.CcMTNum_CmbBox.Name = "CcMTNum_CmbBox"
        Me.CcMTNum_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcMTNum_CmbBox.TabIndex = 261
        Me.CcMTNum_CmbBox.TabStop = False
        Me.CcMTNum_CmbBox.Text = "OFF"
        '
        'CcMTVOn_CmbBox
        '
        Me.CcMTVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTVOn_CmbBox.DropDownHeight = 155
        Me.CcMTVOn_CmbBox.DropDownWidth = 50
        Me.CcMTVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTVOn_CmbBox.FormattingEnabled = True
        Me.CcMTVOn_CmbBox.IntegralHeight = False
        Me.CcMTVOn_CmbBox.ItemHeight = 17
        Me.CcMTVOn_CmbBox.Location = New System.Drawing.Point(483, 343)
        Me.CcMTVOn_CmbBox.Name = "CcMTVOn_CmbBox"
        Me.CcMTVOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcMTVOn_CmbBox.TabIndex = 262
        Me.CcMTVOn_CmbBox.TabStop = False
        Me.CcMTVOn_CmbBox.Text = "127"
        '
        'CcMTVOff_CmbBox
        '
        Me.CcMTVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTVOff_CmbBox.DropDownHeight = 155
        Me.CcMTVOff_CmbBox.DropDownWidth = 50
        Me.CcMTVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTVOff_CmbBox.FormattingEnabled = True
        Me.CcMTVOff_CmbBox.IntegralHeight = False
        Me.CcMTVOff_CmbBox.ItemHeight = 17
        Me.CcMTVOff_CmbBox.Location = New System.Drawing.Point(539, 343)
        Me.CcMTVOff_CmbBox.Name = "CcMTVOff_CmbBox"
        Me.CcMTVOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcMTVOff_CmbBox.TabIndex = 263
        Me.CcMTVOff_CmbBox.TabStop = False
        Me.CcMTVOff_CmbBox.Text = "0"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(483, 400)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(51, 17)
        Me.Label97.TabIndex = 258
        Me.Label97.Text = "V.MAX"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(424, 400)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(49, 17)
        Me.Label98.TabIndex = 257
        Me.Label98.Text = "#NUM"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(538, 400)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(47, 17)
        Me.Label99.TabIndex = 256
        Me.Label99.Text = "V.MIN"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(376, 400)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(26, 17)
        Me.Label100.TabIndex = 255
        Me.Label100.Text = "CH"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(316, 425)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(52, 17)
        Me.Label92.TabIndex = 249
        Me.Label92.Text = " XPDL "
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(316, 304)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(53, 17)
        Me.Label95.TabIndex = 246
        Me.Label95.Text = " CC.C5 "
        '
        'CcC5Ch_CmbBox
        '
        Me.CcC5Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC5Ch_CmbBox.DropDownHeight = 155
        Me.CcC5Ch_CmbBox.DropDownWidth = 50
        Me.CcC5Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC5Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC5Ch_CmbBox.FormattingEnabled = True
        Me.CcC5Ch_CmbBox.IntegralHeight = False
        Me.CcC5Ch_CmbBox.ItemHeight = 17
        Me.CcC5Ch_CmbBox.Location = New System.Drawing.Point(372, 299)
        Me.CcC5Ch_CmbBox.Name = "CcC5Ch_CmbBox"
        Me.CcC5Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC5Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC5Ch_CmbBox.TabIndex = 230
        Me.CcC5Ch_CmbBox.TabStop = False
        Me.CcC5Ch_CmbBox.Text = "1"
        '
        'CcC5Num_CmbBox
        '
        Me.CcC5Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC5Num_CmbBox.DropDownHeight = 155
        Me.CcC5Num_CmbBox.DropDownWidth = 50
        Me.CcC5Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC5Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC5Num_CmbBox.FormattingEnabled = True
        Me.CcC5Num_CmbBox.IntegralHeight = False
        Me.CcC5Num_CmbBox.ItemHeight = 17
        Me.CcC5Num_CmbBox.Location = New System.Drawing.Point(428, 299)
        Me.CcC5Num_CmbBox.Name = "CcC5Num_CmbBox"
        Me.CcC5Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC5Num_CmbBox.TabIndex = 231
        Me.CcC5Num_CmbBox.TabStop = False
        Me.CcC5Num_CmbBox.Text = "OFF"
        '
        'CcC5VOn_CmbBox
        '
        Me.CcC5VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC5VOn_CmbBox.DropDownHeight = 155
        Me.CcC5VOn_CmbBox.DropDownWidth = 50
        Me.CcC5VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC5VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC5VOn_CmbBox.FormattingEnabled = True
        Me.CcC5VOn_CmbBox.IntegralHeight = False
        Me.CcC5VOn_CmbBox.ItemHeight = 17
        Me.CcC5VOn_CmbBox.Location = New System.Drawing.Point(483, 299)
        Me.CcC5VOn_CmbBox.Name = "CcC5VOn_CmbBox"
        Me.CcC5VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC5VOn_CmbBox.TabIndex = 232
        Me.CcC5VOn_CmbBox.TabStop = False
        Me.CcC5VOn_CmbBox.Text = "127"
        '
        'CcC5VOff_CmbBox
        '
        Me.CcC5VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC5VOff_CmbBox.DropDownHeight = 155
        Me.CcC5VOff_CmbBox.DropDownWidth = 50
        Me.CcC5VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC5VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC5VOff_CmbBox.FormattingEnabled = True
        Me.CcC5VOff_CmbBox.IntegralHeight = False
        Me.CcC5VOff_CmbBox.ItemHeight = 17
        Me.CcC5VOff_CmbBox.Location = New System.Drawing.Point(539, 299)
        Me.CcC5VOff_CmbBox.Name = "CcC5VOff_CmbBox"
        Me.CcC5VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC5VOff_CmbBox.TabIndex = 233
        Me.CcC5VOff_CmbBox.TabStop = False
        Me.CcC5VOff_CmbBox.Text = "0"
        '
        'CcXpdlCh_CmbBox
        '
        Me.CcXpdlCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcXpdlCh_CmbBox.DropDownHeight = 155
        Me.CcXpdlCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcXpdlCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcXpdlCh_CmbBox.FormattingEnabled = True
        Me.CcXpdlCh_CmbBox.IntegralHeight = False
        Me.CcXpdlCh_CmbBox.ItemHeight = 17
        Me.CcXpdlCh_CmbBox.Location = New System.Drawing.Point(372, 419)
        Me.CcXpdlCh_CmbBox.Name = "CcXpdlCh_CmbBox"
        Me.CcXpdlCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcXpdlCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcXpdlCh_CmbBox.TabIndex = 242
        Me.CcXpdlCh_CmbBox.TabStop = False
        Me.CcXpdlCh_CmbBox.Text = "1"
        '
        'CcXpdlNum_CmbBox
        '
        Me.CcXpdlNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcXpdlNum_CmbBox.DropDownHeight = 155
        Me.CcXpdlNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcXpdlNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcXpdlNum_CmbBox.FormattingEnabled = True
        Me.CcXpdlNum_CmbBox.IntegralHeight = False
        Me.CcXpdlNum_CmbBox.ItemHeight = 17
        Me.CcXpdlNum_CmbBox.Location = New System.Drawing.Point(428, 419)
        Me.CcXpdlNum_CmbBox.Name = "CcXpdlNum_CmbBox"
        Me.CcXpdlNum_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcXpdlNum_CmbBox.TabIndex = 243
        Me.CcXpdlNum_CmbBox.TabStop = False
        Me.CcXpdlNum_CmbBox.Text = "OFF"
        '
        'CcXpdlVOn_CmbBox
        '
        Me.CcXpdlVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcXpdlVOn_CmbBox.DropDownHeight = 155
        Me.CcXpdlVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcXpdlVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcXpdlVOn_CmbBox.FormattingEnabled = True
        Me.CcXpdlVOn_CmbBox.IntegralHeight = False
        Me.CcXpdlVOn_CmbBox.ItemHeight = 17
        Me.CcXpdlVOn_CmbBox.Location = New System.Drawing.Point(483, 419)
        Me.CcXpdlVOn_CmbBox.Name = "CcXpdlVOn_CmbBox"
        Me.CcXpdlVOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcXpdlVOn_CmbBox.TabIndex = 244
        Me.CcXpdlVOn_CmbBox.TabStop = False
        Me.CcXpdlVOn_CmbBox.Text = "127"
        '
        'CcXpdlVOff_CmbBox
        '
        Me.CcXpdlVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcXpdlVOff_CmbBox.DropDownHeight = 155
        Me.CcXpdlVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcXpdlVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcXpdlVOff_CmbBox.FormattingEnabled = True
        Me.CcXpdlVOff_CmbBox.IntegralHeight = False
        Me.CcXpdlVOff_CmbBox.ItemHeight = 17
        Me.CcXpdlVOff_CmbBox.Location = New System.Drawing.Point(539, 419)
        Me.CcXpdlVOff_CmbBox.Name = "CcXpdlVOff_CmbBox"
        Me.CcXpdlVOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcXpdlVOff_CmbBox.TabIndex = 245
        Me.CcXpdlVOff_CmbBox.TabStop = False
        Me.CcXpdlVOff_CmbBox.Text = "0"
        '
        'CcOLVOff_CmbBox
        '
        Me.CcOLVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcOLVOff_CmbBox.DropDownHeight = 155
        Me.CcOLVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcOLVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcOLVOff_CmbBox.FormattingEnabled = True
        Me.CcOLVOff_CmbBox.IntegralHeight = False
        Me.CcOLVOff_CmbBox.ItemHeight = 17
        Me.CcOLVOff_CmbBox.Location = New System.Drawing.Point(241, 343)
        Me.CcOLVOff_CmbBox.Name = "CcOLVOff_CmbBox"
        Me.CcOLVOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcOLVOff_CmbBox.TabIndex = 229
        Me.CcOLVOff_CmbBox.TabStop = False
        Me.CcOLVOff_CmbBox.Text = "0"
        '
        'CcVLNum_CmbBox
        '
        Me.CcVLNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcVLNum_CmbBox.DropDownHeight = 155
        Me.CcVLNum_CmbBox.DropDownWidth = 50
        Me.CcVLNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcVLNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcVLNum_CmbBox.FormattingEnabled = True
        Me.CcVLNum_CmbBox.IntegralHeight = False
        Me.CcVLNum_CmbBox.ItemHeight = 17
        Me.CcVLNum_CmbBox.Location = New System.Drawing.Point(129, 299)
        Me.CcVLNum_CmbBox.Name = "CcVLNum_CmbBox"
        Me.CcVLNum_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcVLNum_CmbBox.TabIndex = 212
        Me.CcVLNum_CmbBox.TabStop = False
        Me.CcVLNum_CmbBox.Text = "OFF"
        '
        'CcOLVOn_CmbBox
        '
        Me.CcOLVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcOLVOn_CmbBox.DropDownHeight = 155
        Me.CcOLVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcOLVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcOLVOn_CmbBox.FormattingEnabled = True
        Me.CcOLVOn_CmbBox.IntegralHeight = False
        Me.CcOLVOn_CmbBox.ItemHeight = 17
        Me.CcOLVOn_CmbBox.Location = New System.Drawing.Point(185, 343)
        Me.CcOLVOn_CmbBox.Name = "CcOLVOn_CmbBox"
        Me.CcOLVOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcOLVOn_CmbBox.TabIndex = 228
        Me.CcOLVOn_CmbBox.TabStop = False
        Me.CcOLVOn_CmbBox.Text = "127"
        '
        'CcVLVOn_CmbBox
        '
        Me.CcVLVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcVLVOn_CmbBox.DropDownHeight = 155
        Me.CcVLVOn_CmbBox.DropDownWidth = 50
        Me.CcVLVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcVLVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcVLVOn_CmbBox.FormattingEnabled = True
        Me.CcVLVOn_CmbBox.IntegralHeight = False
        Me.CcVLVOn_CmbBox.ItemHeight = 17
        Me.CcVLVOn_CmbBox.Location = New System.Drawing.Point(185, 299)
        Me.CcVLVOn_CmbBox.Name = "CcVLVOn_CmbBox"
        Me.CcVLVOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcVLVOn_CmbBox.TabIndex = 213
        Me.CcVLVOn_CmbBox.TabStop = False
        Me.CcVLVOn_CmbBox.Text = "127"
        '
        'CcOLNum_CmbBox
        '
        Me.CcOLNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcOLNum_CmbBox.DropDownHeight = 155
        Me.CcOLNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcOLNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcOLNum_CmbBox.FormattingEnabled = True
        Me.CcOLNum_CmbBox.IntegralHeight = False
        Me.CcOLNum_CmbBox.ItemHeight = 17
        Me.CcOLNum_CmbBox.Location = New System.Drawing.Point(129, 343)
        Me.CcOLNum_CmbBox.Name = "CcOLNum_CmbBox"
        Me.CcOLNum_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcOLNum_CmbBox.TabIndex = 227
        Me.CcOLNum_CmbBox.TabStop = False
        Me.CcOLNum_CmbBox.Text = "OFF"
        '
        'CcVLVOff_CmbBox
        '
        Me.CcVLVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcVLVOff_CmbBox.DropDownHeight = 155
        Me.CcVLVOff_CmbBox.DropDownWidth = 50
        Me.CcVLVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcVLVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcVLVOff_CmbBox.FormattingEnabled = True
        Me.CcVLVOff_CmbBox.IntegralHeight = False
        Me.CcVLVOff_CmbBox.ItemHeight = 17
        Me.CcVLVOff_CmbBox.Location = New System.Drawing.Point(241, 299)
        Me.CcVLVOff_CmbBox.Name = "CcVLVOff_CmbBox"
        Me.CcVLVOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcVLVOff_CmbBox.TabIndex = 214
        Me.CcVLVOff_CmbBox.TabStop = False
        Me.CcVLVOff_CmbBox.Text = "0"
        '
        'CcF1Num_CmbBox
        '
        Me.CcF1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1Num_CmbBox.DropDownHeight = 155
        Me.CcF1Num_CmbBox.DropDownWidth = 50
        Me.CcF1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1Num_CmbBox.FormattingEnabled = True
        Me.CcF1Num_CmbBox.IntegralHeight = False
        Me.CcF1Num_CmbBox.ItemHeight = 17
        Me.CcF1Num_CmbBox.Location = New System.Drawing.Point(129, 432)
        Me.CcF1Num_CmbBox.Name = "CcF1Num_CmbBox"
        Me.CcF1Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF1Num_CmbBox.TabIndex = 215
        Me.CcF1Num_CmbBox.TabStop = False
        Me.CcF1Num_CmbBox.Text = "OFF"
        '
        'CcF1VOn_CmbBox
        '
        Me.CcF1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1VOn_CmbBox.DropDownHeight = 155
        Me.CcF1VOn_CmbBox.DropDownWidth = 50
        Me.CcF1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1VOn_CmbBox.FormattingEnabled = True
        Me.CcF1VOn_CmbBox.IntegralHeight = False
        Me.CcF1VOn_CmbBox.ItemHeight = 17
        Me.CcF1VOn_CmbBox.Location = New System.Drawing.Point(185, 432)
        Me.CcF1VOn_CmbBox.Name = "CcF1VOn_CmbBox"
        Me.CcF1VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF1VOn_CmbBox.TabIndex = 216
        Me.CcF1VOn_CmbBox.TabStop = False
        Me.CcF1VOn_CmbBox.Text = "127"
        '
        'CcF1VOff_CmbBox
        '
        Me.CcF1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1VOff_CmbBox.DropDownHeight = 155
        Me.CcF1VOff_CmbBox.DropDownWidth = 50
        Me.CcF1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1VOff_CmbBox.FormattingEnabled = True
        Me.CcF1VOff_CmbBox.IntegralHeight = False
        Me.CcF1VOff_CmbBox.ItemHeight = 17
        Me.CcF1VOff_CmbBox.Location = New System.Drawing.Point(241, 432)
        Me.CcF1VOff_CmbBox.Name = "CcF1VOff_CmbBox"
        Me.CcF1VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF1VOff_CmbBox.TabIndex = 217
        Me.CcF1VOff_CmbBox.TabStop = False
        Me.CcF1VOff_CmbBox.Text = "0"
        '
        'CcF2Num_CmbBox
        '
        Me.CcF2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2Num_CmbBox.DropDownHeight = 155
        Me.CcF2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2Num_CmbBox.FormattingEnabled = True
        Me.CcF2Num_CmbBox.IntegralHeight = False
        Me.CcF2Num_CmbBox.ItemHeight = 17
        Me.CcF2Num_CmbBox.Location = New System.Drawing.Point(129, 477)
        Me.CcF2Num_CmbBox.Name = "CcF2Num_CmbBox"
        Me.CcF2Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF2Num_CmbBox.TabIndex = 218
        Me.CcF2Num_CmbBox.TabStop = False
        Me.CcF2Num_CmbBox.Text = "OFF"
        '
        'CcF2VOn_CmbBox
        '
        Me.CcF2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2VOn_CmbBox.DropDownHeight = 155
        Me.CcF2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2VOn_CmbBox.FormattingEnabled = True
        Me.CcF2VOn_CmbBox.IntegralHeight = False
        Me.CcF2VOn_CmbBox.ItemHeight = 17
        Me.CcF2VOn_CmbBox.Location = New System.Drawing.Point(185, 477)
        Me.CcF2VOn_CmbBox.Name = "CcF2VOn_CmbBox"
        Me.CcF2VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF2VOn_CmbBox.TabIndex = 219
        Me.CcF2VOn_CmbBox.TabStop = False
        Me.CcF2VOn_CmbBox.Text = "127"
        '
        'CcF2VOff_CmbBox
        '
        Me.CcF2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2VOff_CmbBox.DropDownHeight = 155
        Me.CcF2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2VOff_CmbBox.FormattingEnabled = True
        Me.CcF2VOff_CmbBox.IntegralHeight = False
        Me.CcF2VOff_CmbBox.ItemHeight = 17
        Me.CcF2VOff_CmbBox.Location = New System.Drawing.Point(241, 477)
        Me.CcF2VOff_CmbBox.Name = "CcF2VOff_CmbBox"
        Me.CcF2VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF2VOff_CmbBox.TabIndex = 220
        Me.CcF2VOff_CmbBox.TabStop = False
        Me.CcF2VOff_CmbBox.Text = "0"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(18, 349)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(54, 17)
        Me.Label85.TabIndex = 208
        Me.Label85.Text = " CC.OL "
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(18, 482)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(52, 17)
        Me.Label88.TabIndex = 205
        Me.Label88.Text = " CC.F2 "
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(18, 438)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(52, 17)
        Me.Label89.TabIndex = 204
        Me.Label89.Text = " CC.F1 "
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(18, 304)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(53, 17)
        Me.Label90.TabIndex = 203
        Me.Label90.Text = " CC.VL "
        '
        'CcVLCh_CmbBox
        '
        Me.CcVLCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcVLCh_CmbBox.DropDownHeight = 155
        Me.CcVLCh_CmbBox.DropDownWidth = 50
        Me.CcVLCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcVLCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcVLCh_CmbBox.FormattingEnabled = True
        Me.CcVLCh_CmbBox.IntegralHeight = False
        Me.CcVLCh_CmbBox.ItemHeight = 17
        Me.CcVLCh_CmbBox.Location = New System.Drawing.Point(74, 299)
        Me.CcVLCh_CmbBox.Name = "CcVLCh_CmbBox"
        Me.CcVLCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcVLCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcVLCh_CmbBox.TabIndex = 196
        Me.CcVLCh_CmbBox.TabStop = False
        Me.CcVLCh_CmbBox.Text = "1"
        '
        'CcOLCh_CmbBox
        '
        Me.CcOLCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcOLCh_CmbBox.DropDownHeight = 155
        Me.CcOLCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcOLCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcOLCh_CmbBox.FormattingEnabled = True
        Me.CcOLCh_CmbBox.IntegralHeight = False
        Me.CcOLCh_CmbBox.ItemHeight = 17
        Me.CcOLCh_CmbBox.Location = New System.Drawing.Point(74, 343)
        Me.CcOLCh_CmbBox.Name = "CcOLCh_CmbBox"
        Me.CcOLCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcOLCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcOLCh_CmbBox.TabIndex = 201
        Me.CcOLCh_CmbBox.TabStop = False
        Me.CcOLCh_CmbBox.Text = "1"
        '
        'CcF1Ch_CmbBox
        '
        Me.CcF1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1Ch_CmbBox.DropDownHeight = 155
        Me.CcF1Ch_CmbBox.DropDownWidth = 50
        Me.CcF1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1Ch_CmbBox.FormattingEnabled = True
        Me.CcF1Ch_CmbBox.IntegralHeight = False
        Me.CcF1Ch_CmbBox.ItemHeight = 17
        Me.CcF1Ch_CmbBox.Location = New System.Drawing.Point(74, 432)
        Me.CcF1Ch_CmbBox.Name = "CcF1Ch_CmbBox"
        Me.CcF1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcF1Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF1Ch_CmbBox.TabIndex = 197
        Me.CcF1Ch_CmbBox.TabStop = False
        Me.CcF1Ch_CmbBox.Text = "1"
        '
        'CcF2Ch_CmbBox
        '
        Me.CcF2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2Ch_CmbBox.DropDownHeight = 155
        Me.CcF2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2Ch_CmbBox.FormattingEnabled = True
        Me.CcF2Ch_CmbBox.IntegralHeight = False
        Me.CcF2Ch_CmbBox.ItemHeight = 17
        Me.CcF2Ch_CmbBox.Location = New System.Drawing.Point(74, 477)
        Me.CcF2Ch_CmbBox.Name = "CcF2Ch_CmbBox"
        Me.CcF2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcF2Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcF2Ch_CmbBox.TabIndex = 198
        Me.CcF2Ch_CmbBox.TabStop = False
        Me.CcF2Ch_CmbBox.Text = "1"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(316, 260)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 17)
        Me.Label73.TabIndex = 194
        Me.Label73.Text = " CC.C4 "
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(316, 216)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(53, 17)
        Me.Label74.TabIndex = 193
        Me.Label74.Text = " CC.C3 "
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(316, 171)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 17)
        Me.Label75.TabIndex = 192
        Me.Label75.Text = " CC.C2 "
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(316, 127)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(53, 17)
        Me.Label76.TabIndex = 191
        Me.Label76.Text = " CC.C1 "
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(316, 82)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 17)
        Me.Label78.TabIndex = 189
        Me.Label78.Text = " CC.BM"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(316, 38)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 17)
        Me.Label79.TabIndex = 188
        Me.Label79.Text = " CC.BI "
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(18, 393)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(56, 17)
        Me.Label80.TabIndex = 187
        Me.Label80.Text = " CC.OR "
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(485, 13)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(40, 17)
        Me.Label81.TabIndex = 186
        Me.Label81.Text = "V.ON"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(425, 13)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(49, 17)
        Me.Label82.TabIndex = 185
        Me.Label82.Text = "#NUM"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(539, 13)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(44, 17)
        Me.Label83.TabIndex = 184
        Me.Label83.Text = "V.OFF"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(377, 13)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(26, 17)
        Me.Label84.TabIndex = 183
        Me.Label84.Text = "CH"
        '
        'CcORCh_CmbBox
        '
        Me.CcORCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcORCh_CmbBox.DropDownHeight = 155
        Me.CcORCh_CmbBox.DropDownWidth = 50
        Me.CcORCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcORCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcORCh_CmbBox.FormattingEnabled = True
        Me.CcORCh_CmbBox.IntegralHeight = False
        Me.CcORCh_CmbBox.ItemHeight = 17
        Me.CcORCh_CmbBox.Location = New System.Drawing.Point(74, 388)
        Me.CcORCh_CmbBox.Name = "CcORCh_CmbBox"
        Me.CcORCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcORCh_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcORCh_CmbBox.TabIndex = 151
        Me.CcORCh_CmbBox.TabStop = False
        Me.CcORCh_CmbBox.Text = "1"
        '
        'CcC4VOff_CmbBox
        '
        Me.CcC4VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC4VOff_CmbBox.DropDownHeight = 155
        Me.CcC4VOff_CmbBox.DropDownWidth = 50
        Me.CcC4VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC4VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC4VOff_CmbBox.FormattingEnabled = True
        Me.CcC4VOff_CmbBox.IntegralHeight = False
        Me.CcC4VOff_CmbBox.ItemHeight = 17
        Me.CcC4VOff_CmbBox.Location = New System.Drawing.Point(539, 255)
        Me.CcC4VOff_CmbBox.Name = "CcC4VOff_CmbBox"
        Me.CcC4VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC4VOff_CmbBox.TabIndex = 182
        Me.CcC4VOff_CmbBox.TabStop = False
        Me.CcC4VOff_CmbBox.Text = "0"
        '
        'CcORNum_CmbBox
        '
        Me.CcORNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcORNum_CmbBox.DropDownHeight = 155
        Me.CcORNum_CmbBox.DropDownWidth = 50
        Me.CcORNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcORNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcORNum_CmbBox.FormattingEnabled = True
        Me.CcORNum_CmbBox.IntegralHeight = False
        Me.CcORNum_CmbBox.ItemHeight = 17
        Me.CcORNum_CmbBox.Location = New System.Drawing.Point(129, 388)
        Me.CcORNum_CmbBox.Name = "CcORNum_CmbBox"
        Me.CcORNum_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcORNum_CmbBox.TabIndex = 152
        Me.CcORNum_CmbBox.TabStop = False
        Me.CcORNum_CmbBox.Text = "OFF"
        '
        'CcC4VOn_CmbBox
        '
        Me.CcC4VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC4VOn_CmbBox.DropDownHeight = 155
        Me.CcC4VOn_CmbBox.DropDownWidth = 50
        Me.CcC4VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC4VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC4VOn_CmbBox.FormattingEnabled = True
        Me.CcC4VOn_CmbBox.IntegralHeight = False
        Me.CcC4VOn_CmbBox.ItemHeight = 17
        Me.CcC4VOn_CmbBox.Location = New System.Drawing.Point(483, 255)
        Me.CcC4VOn_CmbBox.Name = "CcC4VOn_CmbBox"
        Me.CcC4VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC4VOn_CmbBox.TabIndex = 181
        Me.CcC4VOn_CmbBox.TabStop = False
        Me.CcC4VOn_CmbBox.Text = "127"
        '
        'CcORVOn_CmbBox
        '
        Me.CcORVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcORVOn_CmbBox.DropDownHeight = 155
        Me.CcORVOn_CmbBox.DropDownWidth = 50
        Me.CcORVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcORVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcORVOn_CmbBox.FormattingEnabled = True
        Me.CcORVOn_CmbBox.IntegralHeight = False
        Me.CcORVOn_CmbBox.ItemHeight = 17
        Me.CcORVOn_CmbBox.Location = New System.Drawing.Point(185, 388)
        Me.CcORVOn_CmbBox.Name = "CcORVOn_CmbBox"
        Me.CcORVOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcORVOn_CmbBox.TabIndex = 153
        Me.CcORVOn_CmbBox.TabStop = False
        Me.CcORVOn_CmbBox.Text = "127"
        '
        'CcC4Num_CmbBox
        '
        Me.CcC4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC4Num_CmbBox.DropDownHeight = 155
        Me.CcC4Num_CmbBox.DropDownWidth = 50
        Me.CcC4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC4Num_CmbBox.FormattingEnabled = True
        Me.CcC4Num_CmbBox.IntegralHeight = False
        Me.CcC4Num_CmbBox.ItemHeight = 17
        Me.CcC4Num_CmbBox.Location = New System.Drawing.Point(428, 255)
        Me.CcC4Num_CmbBox.Name = "CcC4Num_CmbBox"
        Me.CcC4Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC4Num_CmbBox.TabIndex = 180
        Me.CcC4Num_CmbBox.TabStop = False
        Me.CcC4Num_CmbBox.Text = "OFF"
        '
        'CcORVOff_CmbBox
        '
        Me.CcORVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcORVOff_CmbBox.DropDownHeight = 155
        Me.CcORVOff_CmbBox.DropDownWidth = 50
        Me.CcORVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcORVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcORVOff_CmbBox.FormattingEnabled = True
        Me.CcORVOff_CmbBox.IntegralHeight = False
        Me.CcORVOff_CmbBox.ItemHeight = 17
        Me.CcORVOff_CmbBox.Location = New System.Drawing.Point(241, 388)
        Me.CcORVOff_CmbBox.Name = "CcORVOff_CmbBox"
        Me.CcORVOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcORVOff_CmbBox.TabIndex = 154
        Me.CcORVOff_CmbBox.TabStop = False
        Me.CcORVOff_CmbBox.Text = "0"
        '
        'CcC4Ch_CmbBox
        '
        Me.CcC4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC4Ch_CmbBox.DropDownHeight = 155
    End Sub

End Class
