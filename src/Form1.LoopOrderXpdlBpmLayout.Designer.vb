Partial Class Form1

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Signal0802_PB
        '
        Me.Signal0802_PB.Location = New System.Drawing.Point(500, 25)
        Me.Signal0802_PB.Name = "Signal0802_PB"
        Me.Signal0802_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0802_PB.TabIndex = 78
        Me.Signal0802_PB.TabStop = False
        '
        'Signal0801_PB
        '
        Me.Signal0801_PB.Location = New System.Drawing.Point(500, 75)
        Me.Signal0801_PB.Name = "Signal0801_PB"
        Me.Signal0801_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0801_PB.TabIndex = 76
        Me.Signal0801_PB.TabStop = False
        '
        'Signal0800_PB
        '
        Me.Signal0800_PB.Location = New System.Drawing.Point(500, 125)
        Me.Signal0800_PB.Name = "Signal0800_PB"
        Me.Signal0800_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0800_PB.TabIndex = 74
        Me.Signal0800_PB.TabStop = False
        '
        'Order0702_PB
        '
        Me.Order0702_PB.Location = New System.Drawing.Point(468, 25)
        Me.Order0702_PB.Name = "Order0702_PB"
        Me.Order0702_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0702_PB.TabIndex = 73
        Me.Order0702_PB.TabStop = False
        '
        'Signal0702_PB
        '
        Me.Signal0702_PB.Location = New System.Drawing.Point(450, 25)
        Me.Signal0702_PB.Name = "Signal0702_PB"
        Me.Signal0702_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0702_PB.TabIndex = 72
        Me.Signal0702_PB.TabStop = False
        '
        'Order0701_PB
        '
        Me.Order0701_PB.Location = New System.Drawing.Point(468, 75)
        Me.Order0701_PB.Name = "Order0701_PB"
        Me.Order0701_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0701_PB.TabIndex = 71
        Me.Order0701_PB.TabStop = False
        '
        'Signal0701_PB
        '
        Me.Signal0701_PB.Location = New System.Drawing.Point(450, 75)
        Me.Signal0701_PB.Name = "Signal0701_PB"
        Me.Signal0701_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0701_PB.TabIndex = 70
        Me.Signal0701_PB.TabStop = False
        '
        'Order0700_PB
        '
        Me.Order0700_PB.Location = New System.Drawing.Point(468, 125)
        Me.Order0700_PB.Name = "Order0700_PB"
        Me.Order0700_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0700_PB.TabIndex = 69
        Me.Order0700_PB.TabStop = False
        '
        'Signal0700_PB
        '
        Me.Signal0700_PB.Location = New System.Drawing.Point(450, 125)
        Me.Signal0700_PB.Name = "Signal0700_PB"
        Me.Signal0700_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0700_PB.TabIndex = 68
        Me.Signal0700_PB.TabStop = False
        '
        'Order0602_PB
        '
        Me.Order0602_PB.Location = New System.Drawing.Point(418, 25)
        Me.Order0602_PB.Name = "Order0602_PB"
        Me.Order0602_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0602_PB.TabIndex = 67
        Me.Order0602_PB.TabStop = False
        '
        'Signal0602_PB
        '
        Me.Signal0602_PB.Location = New System.Drawing.Point(400, 25)
        Me.Signal0602_PB.Name = "Signal0602_PB"
        Me.Signal0602_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0602_PB.TabIndex = 66
        Me.Signal0602_PB.TabStop = False
        '
        'Order0601_PB
        '
        Me.Order0601_PB.Location = New System.Drawing.Point(418, 75)
        Me.Order0601_PB.Name = "Order0601_PB"
        Me.Order0601_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0601_PB.TabIndex = 65
        Me.Order0601_PB.TabStop = False
        '
        'Signal0601_PB
        '
        Me.Signal0601_PB.Location = New System.Drawing.Point(400, 75)
        Me.Signal0601_PB.Name = "Signal0601_PB"
        Me.Signal0601_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0601_PB.TabIndex = 64
        Me.Signal0601_PB.TabStop = False
        '
        'Order0600_PB
        '
        Me.Order0600_PB.Location = New System.Drawing.Point(418, 125)
        Me.Order0600_PB.Name = "Order0600_PB"
        Me.Order0600_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0600_PB.TabIndex = 63
        Me.Order0600_PB.TabStop = False
        '
        'Signal0600_PB
        '
        Me.Signal0600_PB.Location = New System.Drawing.Point(400, 125)
        Me.Signal0600_PB.Name = "Signal0600_PB"
        Me.Signal0600_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0600_PB.TabIndex = 62
        Me.Signal0600_PB.TabStop = False
        '
        'Order0502_PB
        '
        Me.Order0502_PB.Location = New System.Drawing.Point(368, 25)
        Me.Order0502_PB.Name = "Order0502_PB"
        Me.Order0502_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0502_PB.TabIndex = 61
        Me.Order0502_PB.TabStop = False
        '
        'Signal0502_PB
        '
        Me.Signal0502_PB.Location = New System.Drawing.Point(350, 25)
        Me.Signal0502_PB.Name = "Signal0502_PB"
        Me.Signal0502_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0502_PB.TabIndex = 60
        Me.Signal0502_PB.TabStop = False
        '
        'Order0501_PB
        '
        Me.Order0501_PB.Location = New System.Drawing.Point(368, 75)
        Me.Order0501_PB.Name = "Order0501_PB"
        Me.Order0501_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0501_PB.TabIndex = 59
        Me.Order0501_PB.TabStop = False
        '
        'Signal0501_PB
        '
        Me.Signal0501_PB.Location = New System.Drawing.Point(350, 75)
        Me.Signal0501_PB.Name = "Signal0501_PB"
        Me.Signal0501_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0501_PB.TabIndex = 58
        Me.Signal0501_PB.TabStop = False
        '
        'Order0500_PB
        '
        Me.Order0500_PB.Location = New System.Drawing.Point(368, 125)
        Me.Order0500_PB.Name = "Order0500_PB"
        Me.Order0500_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0500_PB.TabIndex = 57
        Me.Order0500_PB.TabStop = False
        '
        'Signal0500_PB
        '
        Me.Signal0500_PB.Location = New System.Drawing.Point(350, 125)
        Me.Signal0500_PB.Name = "Signal0500_PB"
        Me.Signal0500_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0500_PB.TabIndex = 56
        Me.Signal0500_PB.TabStop = False
        '
        'Order0402_PB
        '
        Me.Order0402_PB.Location = New System.Drawing.Point(318, 25)
        Me.Order0402_PB.Name = "Order0402_PB"
        Me.Order0402_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0402_PB.TabIndex = 55
        Me.Order0402_PB.TabStop = False
        '
        'Signal0402_PB
        '
        Me.Signal0402_PB.Location = New System.Drawing.Point(300, 25)
        Me.Signal0402_PB.Name = "Signal0402_PB"
        Me.Signal0402_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0402_PB.TabIndex = 54
        Me.Signal0402_PB.TabStop = False
        '
        'Order0401_PB
        '
        Me.Order0401_PB.Location = New System.Drawing.Point(318, 75)
        Me.Order0401_PB.Name = "Order0401_PB"
        Me.Order0401_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0401_PB.TabIndex = 53
        Me.Order0401_PB.TabStop = False
        '
        'Signal0401_PB
        '
        Me.Signal0401_PB.Location = New System.Drawing.Point(300, 75)
        Me.Signal0401_PB.Name = "Signal0401_PB"
        Me.Signal0401_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0401_PB.TabIndex = 52
        Me.Signal0401_PB.TabStop = False
        '
        'Order0400_PB
        '
        Me.Order0400_PB.Location = New System.Drawing.Point(318, 125)
        Me.Order0400_PB.Name = "Order0400_PB"
        Me.Order0400_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0400_PB.TabIndex = 51
        Me.Order0400_PB.TabStop = False
        '
        'Signal0400_PB
        '
        Me.Signal0400_PB.Location = New System.Drawing.Point(300, 125)
        Me.Signal0400_PB.Name = "Signal0400_PB"
        Me.Signal0400_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0400_PB.TabIndex = 50
        Me.Signal0400_PB.TabStop = False
        '
        'Order0302_PB
        '
        Me.Order0302_PB.Location = New System.Drawing.Point(268, 25)
        Me.Order0302_PB.Name = "Order0302_PB"
        Me.Order0302_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0302_PB.TabIndex = 49
        Me.Order0302_PB.TabStop = False
        '
        'Signal0302_PB
        '
        Me.Signal0302_PB.Location = New System.Drawing.Point(250, 25)
        Me.Signal0302_PB.Name = "Signal0302_PB"
        Me.Signal0302_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0302_PB.TabIndex = 48
        Me.Signal0302_PB.TabStop = False
        '
        'Order0301_PB
        '
        Me.Order0301_PB.Location = New System.Drawing.Point(268, 75)
        Me.Order0301_PB.Name = "Order0301_PB"
        Me.Order0301_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0301_PB.TabIndex = 47
        Me.Order0301_PB.TabStop = False
        '
        'Signal0301_PB
        '
        Me.Signal0301_PB.Location = New System.Drawing.Point(250, 75)
        Me.Signal0301_PB.Name = "Signal0301_PB"
        Me.Signal0301_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0301_PB.TabIndex = 46
        Me.Signal0301_PB.TabStop = False
        '
        'Order0300_PB
        '
        Me.Order0300_PB.Location = New System.Drawing.Point(268, 125)
        Me.Order0300_PB.Name = "Order0300_PB"
        Me.Order0300_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0300_PB.TabIndex = 45
        Me.Order0300_PB.TabStop = False
        '
        'Signal0300_PB
        '
        Me.Signal0300_PB.Location = New System.Drawing.Point(250, 125)
        Me.Signal0300_PB.Name = "Signal0300_PB"
        Me.Signal0300_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0300_PB.TabIndex = 44
        Me.Signal0300_PB.TabStop = False
        '
        'Order0202_PB
        '
        Me.Order0202_PB.Location = New System.Drawing.Point(218, 25)
        Me.Order0202_PB.Name = "Order0202_PB"
        Me.Order0202_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0202_PB.TabIndex = 43
        Me.Order0202_PB.TabStop = False
        '
        'Signal0202_PB
        '
        Me.Signal0202_PB.Location = New System.Drawing.Point(200, 25)
        Me.Signal0202_PB.Name = "Signal0202_PB"
        Me.Signal0202_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0202_PB.TabIndex = 42
        Me.Signal0202_PB.TabStop = False
        '
        'Order0201_PB
        '
        Me.Order0201_PB.Location = New System.Drawing.Point(218, 75)
        Me.Order0201_PB.Name = "Order0201_PB"
        Me.Order0201_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0201_PB.TabIndex = 41
        Me.Order0201_PB.TabStop = False
        '
        'Signal0201_PB
        '
        Me.Signal0201_PB.Location = New System.Drawing.Point(200, 75)
        Me.Signal0201_PB.Name = "Signal0201_PB"
        Me.Signal0201_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0201_PB.TabIndex = 40
        Me.Signal0201_PB.TabStop = False
        '
        'Order0200_PB
        '
        Me.Order0200_PB.Location = New System.Drawing.Point(218, 125)
        Me.Order0200_PB.Name = "Order0200_PB"
        Me.Order0200_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0200_PB.TabIndex = 39
        Me.Order0200_PB.TabStop = False
        '
        'Signal0200_PB
        '
        Me.Signal0200_PB.Location = New System.Drawing.Point(200, 125)
        Me.Signal0200_PB.Name = "Signal0200_PB"
        Me.Signal0200_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0200_PB.TabIndex = 38
        Me.Signal0200_PB.TabStop = False
        '
        'Order0102_PB
        '
        Me.Order0102_PB.Location = New System.Drawing.Point(168, 25)
        Me.Order0102_PB.Name = "Order0102_PB"
        Me.Order0102_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0102_PB.TabIndex = 37
        Me.Order0102_PB.TabStop = False
        '
        'Signal0102_PB
        '
        Me.Signal0102_PB.Location = New System.Drawing.Point(150, 25)
        Me.Signal0102_PB.Name = "Signal0102_PB"
        Me.Signal0102_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0102_PB.TabIndex = 36
        Me.Signal0102_PB.TabStop = False
        '
        'Order0101_PB
        '
        Me.Order0101_PB.Location = New System.Drawing.Point(168, 75)
        Me.Order0101_PB.Name = "Order0101_PB"
        Me.Order0101_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0101_PB.TabIndex = 35
        Me.Order0101_PB.TabStop = False
        '
        'Signal0101_PB
        '
        Me.Signal0101_PB.Location = New System.Drawing.Point(150, 75)
        Me.Signal0101_PB.Name = "Signal0101_PB"
        Me.Signal0101_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0101_PB.TabIndex = 34
        Me.Signal0101_PB.TabStop = False
        '
        'Order0100_PB
        '
        Me.Order0100_PB.Location = New System.Drawing.Point(168, 125)
        Me.Order0100_PB.Name = "Order0100_PB"
        Me.Order0100_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0100_PB.TabIndex = 33
        Me.Order0100_PB.TabStop = False
        '
        'Signal0100_PB
        '
        Me.Signal0100_PB.Location = New System.Drawing.Point(150, 125)
        Me.Signal0100_PB.Name = "Signal0100_PB"
        Me.Signal0100_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0100_PB.TabIndex = 32
        Me.Signal0100_PB.TabStop = False
        '
        'Order0002_PB
        '
        Me.Order0002_PB.Location = New System.Drawing.Point(118, 25)
        Me.Order0002_PB.Name = "Order0002_PB"
        Me.Order0002_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0002_PB.TabIndex = 31
        Me.Order0002_PB.TabStop = False
        '
        'Signal0002_PB
        '
        Me.Signal0002_PB.Location = New System.Drawing.Point(100, 25)
        Me.Signal0002_PB.Name = "Signal0002_PB"
        Me.Signal0002_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0002_PB.TabIndex = 25
        Me.Signal0002_PB.TabStop = False
        '
        'Order0001_PB
        '
        Me.Order0001_PB.Location = New System.Drawing.Point(118, 75)
        Me.Order0001_PB.Name = "Order0001_PB"
        Me.Order0001_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0001_PB.TabIndex = 24
        Me.Order0001_PB.TabStop = False
        '
        'Signal0001_PB
        '
        Me.Signal0001_PB.Location = New System.Drawing.Point(100, 75)
        Me.Signal0001_PB.Name = "Signal0001_PB"
        Me.Signal0001_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0001_PB.TabIndex = 23
        Me.Signal0001_PB.TabStop = False
        '
        'Order0000_PB
        '
        Me.Order0000_PB.Location = New System.Drawing.Point(118, 125)
        Me.Order0000_PB.Name = "Order0000_PB"
        Me.Order0000_PB.Size = New System.Drawing.Size(32, 46)
        Me.Order0000_PB.TabIndex = 1
        Me.Order0000_PB.TabStop = False
        '
        'Signal0000_PB
        '
        Me.Signal0000_PB.Location = New System.Drawing.Point(100, 125)
        Me.Signal0000_PB.Name = "Signal0000_PB"
        Me.Signal0000_PB.Size = New System.Drawing.Size(18, 46)
        Me.Signal0000_PB.TabIndex = 0
        Me.Signal0000_PB.TabStop = False
        '
        'PresetXpdlPanel
        '
        Me.PresetXpdlPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetXpdlPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetXpdlPanel.Controls.Add(Me.Label65)
        Me.PresetXpdlPanel.Controls.Add(Me.Label64)
        Me.PresetXpdlPanel.Controls.Add(Me.Label63)
        Me.PresetXpdlPanel.Controls.Add(Me.Label62)
        Me.PresetXpdlPanel.Controls.Add(Me.Label61)
        Me.PresetXpdlPanel.Controls.Add(Me.Label60)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPBeg_CmbBox)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPMin_CmbBox)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPNum_CmbBox)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPMax_CmbBox)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPSel_CmbBox)
        Me.PresetXpdlPanel.Controls.Add(Me.XpdlPCh_CmbBox)
        Me.PresetXpdlPanel.Location = New System.Drawing.Point(220, 280)
        Me.PresetXpdlPanel.Name = "PresetXpdlPanel"
        Me.PresetXpdlPanel.Size = New System.Drawing.Size(313, 75)
        Me.PresetXpdlPanel.TabIndex = 100
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(206, 46)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 15)
        Me.Label65.TabIndex = 111
        Me.Label65.Text = "V.BEG :"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(102, 46)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(51, 15)
        Me.Label64.TabIndex = 110
        Me.Label64.Text = "V.MIN :"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(2, 46)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 15)
        Me.Label63.TabIndex = 109
        Me.Label63.Text = "V.MAX :"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(202, 10)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 15)
        Me.Label62.TabIndex = 108
        Me.Label62.Text = "#NUM :"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(120, 10)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 15)
        Me.Label61.TabIndex = 107
        Me.Label61.Text = "CH :"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(20, 10)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 15)
        Me.Label60.TabIndex = 105
        Me.Label60.Text = "SEL :"
        '
        'XpdlPBeg_CmbBox
        '
        Me.XpdlPBeg_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPBeg_CmbBox.DropDownHeight = 155
        Me.XpdlPBeg_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPBeg_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPBeg_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPBeg_CmbBox.FormattingEnabled = True
        Me.XpdlPBeg_CmbBox.IntegralHeight = False
        Me.XpdlPBeg_CmbBox.Location = New System.Drawing.Point(257, 40)
        Me.XpdlPBeg_CmbBox.Name = "XpdlPBeg_CmbBox"
        Me.XpdlPBeg_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPBeg_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPBeg_CmbBox.TabIndex = 106
        Me.XpdlPBeg_CmbBox.TabStop = False
        Me.XpdlPBeg_CmbBox.Text = "OFF"
        '
        'XpdlPMin_CmbBox
        '
        Me.XpdlPMin_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPMin_CmbBox.DropDownHeight = 155
        Me.XpdlPMin_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPMin_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPMin_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPMin_CmbBox.FormattingEnabled = True
        Me.XpdlPMin_CmbBox.IntegralHeight = False
        Me.XpdlPMin_CmbBox.Location = New System.Drawing.Point(153, 40)
        Me.XpdlPMin_CmbBox.Name = "XpdlPMin_CmbBox"
        Me.XpdlPMin_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPMin_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPMin_CmbBox.TabIndex = 105
        Me.XpdlPMin_CmbBox.TabStop = False
        Me.XpdlPMin_CmbBox.Text = "0"
        '
        'XpdlPNum_CmbBox
        '
        Me.XpdlPNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPNum_CmbBox.DropDownHeight = 155
        Me.XpdlPNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPNum_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPNum_CmbBox.FormattingEnabled = True
        Me.XpdlPNum_CmbBox.IntegralHeight = False
        Me.XpdlPNum_CmbBox.Location = New System.Drawing.Point(257, 7)
        Me.XpdlPNum_CmbBox.Name = "XpdlPNum_CmbBox"
        Me.XpdlPNum_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPNum_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPNum_CmbBox.TabIndex = 99
        Me.XpdlPNum_CmbBox.TabStop = False
        Me.XpdlPNum_CmbBox.Text = "OFF"
        '
        'XpdlPMax_CmbBox
        '
        Me.XpdlPMax_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPMax_CmbBox.DropDownHeight = 155
        Me.XpdlPMax_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPMax_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPMax_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPMax_CmbBox.FormattingEnabled = True
        Me.XpdlPMax_CmbBox.IntegralHeight = False
        Me.XpdlPMax_CmbBox.Location = New System.Drawing.Point(55, 40)
        Me.XpdlPMax_CmbBox.Name = "XpdlPMax_CmbBox"
        Me.XpdlPMax_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPMax_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPMax_CmbBox.TabIndex = 99
        Me.XpdlPMax_CmbBox.TabStop = False
        Me.XpdlPMax_CmbBox.Text = "127"
        '
        'XpdlPSel_CmbBox
        '
        Me.XpdlPSel_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPSel_CmbBox.DropDownHeight = 155
        Me.XpdlPSel_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPSel_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPSel_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPSel_CmbBox.FormattingEnabled = True
        Me.XpdlPSel_CmbBox.IntegralHeight = False
        Me.XpdlPSel_CmbBox.Location = New System.Drawing.Point(55, 7)
        Me.XpdlPSel_CmbBox.Name = "XpdlPSel_CmbBox"
        Me.XpdlPSel_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPSel_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPSel_CmbBox.TabIndex = 98
        Me.XpdlPSel_CmbBox.TabStop = False
        Me.XpdlPSel_CmbBox.Text = "GLB"
        '
        'XpdlPCh_CmbBox
        '
        Me.XpdlPCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.XpdlPCh_CmbBox.DropDownHeight = 155
        Me.XpdlPCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XpdlPCh_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.XpdlPCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.XpdlPCh_CmbBox.FormattingEnabled = True
        Me.XpdlPCh_CmbBox.IntegralHeight = False
        Me.XpdlPCh_CmbBox.Location = New System.Drawing.Point(153, 7)
        Me.XpdlPCh_CmbBox.Name = "XpdlPCh_CmbBox"
        Me.XpdlPCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XpdlPCh_CmbBox.Size = New System.Drawing.Size(45, 23)
        Me.XpdlPCh_CmbBox.TabIndex = 97
        Me.XpdlPCh_CmbBox.TabStop = False
        Me.XpdlPCh_CmbBox.Text = "1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label53.Location = New System.Drawing.Point(410, 11)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(99, 20)
        Me.Label53.TabIndex = 98
        Me.Label53.Text = "PRESET BPM"
        '
        'PresetBpmPanel
        '
        Me.PresetBpmPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetBpmPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetBpmPanel.Controls.Add(Me.Label52)
        Me.PresetBpmPanel.Controls.Add(Me.Label51)
        Me.PresetBpmPanel.Controls.Add(Me.BpmPSel_CmbBox)
        Me.PresetBpmPanel.Controls.Add(Me.BpmPBpm_CmbBox)
        Me.PresetBpmPanel.Location = New System.Drawing.Point(405, 33)
        Me.PresetBpmPanel.Name = "PresetBpmPanel"
        Me.PresetBpmPanel.Size = New System.Drawing.Size(128, 74)
        Me.PresetBpmPanel.TabIndex = 97
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(12, 42)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 17)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "BPM :"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(19, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 17)
        Me.Label51.TabIndex = 101
        Me.Label51.Text = "SEL :"
        '
        'BpmPSel_CmbBox
        '
        Me.BpmPSel_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.BpmPSel_CmbBox.DropDownHeight = 155
        Me.BpmPSel_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmPSel_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmPSel_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmPSel_CmbBox.FormattingEnabled = True
        Me.BpmPSel_CmbBox.IntegralHeight = False
        Me.BpmPSel_CmbBox.Location = New System.Drawing.Point(59, 7)
        Me.BpmPSel_CmbBox.Name = "BpmPSel_CmbBox"
        Me.BpmPSel_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmPSel_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.BpmPSel_CmbBox.TabIndex = 100
        Me.BpmPSel_CmbBox.TabStop = False
        Me.BpmPSel_CmbBox.Text = "GLB"
        '
        'BpmPBpm_CmbBox
        '
        Me.BpmPBpm_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.BpmPBpm_CmbBox.DropDownHeight = 155
        Me.BpmPBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmPBpm_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmPBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmPBpm_CmbBox.FormattingEnabled = True
        Me.BpmPBpm_CmbBox.IntegralHeight = False
        Me.BpmPBpm_CmbBox.Location = New System.Drawing.Point(59, 40)
        Me.BpmPBpm_CmbBox.Name = "BpmPBpm_CmbBox"
        Me.BpmPBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmPBpm_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.BpmPBpm_CmbBox.TabIndex = 99
        Me.BpmPBpm_CmbBox.TabStop = False
        Me.BpmPBpm_CmbBox.Text = "120"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label49.Location = New System.Drawing.Point(231, 257)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(104, 20)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "PRESET XPDL"
        '
        'PCcTabControl
        '
        Me.PCcTabControl.Controls.Add(Me.PcTabPage)
        Me.PCcTabControl.Controls.Add(Me.CcTabPage)
        Me.PCcTabControl.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PCcTabControl.Location = New System.Drawing.Point(550, 20)
        Me.PCcTabControl.Margin = New System.Windows.Forms.Padding(1)
        Me.PCcTabControl.Name = "PCcTabControl"
        Me.PCcTabControl.SelectedIndex = 0
        Me.PCcTabControl.Size = New System.Drawing.Size(369, 335)
        Me.PCcTabControl.TabIndex = 94
        '
        'PcTabPage
        '
        Me.PcTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PcTabPage.Controls.Add(Me.Label37)
        Me.PcTabPage.Controls.Add(Me.Label36)
        Me.PcTabPage.Controls.Add(Me.Label35)
        Me.PcTabPage.Controls.Add(Me.Label34)
        Me.PcTabPage.Controls.Add(Me.Label33)
        Me.PcTabPage.Controls.Add(Me.Label32)
        Me.PcTabPage.Controls.Add(Me.Label31)
        Me.PcTabPage.Controls.Add(Me.Label30)
        Me.PcTabPage.Controls.Add(Me.Label29)
        Me.PcTabPage.Controls.Add(Me.Label28)
        Me.PcTabPage.Controls.Add(Me.Label19)
        Me.PcTabPage.Controls.Add(Me.PCCHLabel)
        Me.PcTabPage.Controls.Add(Me.Pc1Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc8Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc8Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc8Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc8Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc7Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc7Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc7Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc7Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc6Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc6Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc6Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc6Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc5Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc5Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc5Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc5Ch_CmbBox)
        Me.PcTabPage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PcTabPage.Location = New System.Drawing.Point(4, 26)
        Me.PcTabPage.Name = "PcTabPage"
        Me.PcTabPage.Padding = New System.Windows.Forms.Padding(1)
        Me.PcTabPage.Size = New System.Drawing.Size(361, 305)
        Me.PcTabPage.TabIndex = 0
        Me.PcTabPage.Text = " PROGRAM CHANGE "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(29, 274)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 15)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "  PC8  "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(29, 239)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 15)
        Me.Label36.TabIndex = 105
        Me.Label36.Text = "  PC7  "
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(29, 205)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 15)
        Me.Label35.TabIndex = 104
        Me.Label35.Text = "  PC6  "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(29, 170)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 15)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "  PC5  "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(29, 135)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 15)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "  PC4  "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(29, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 15)
        Me.Label32.TabIndex = 101
        Me.Label32.Text = "  PC3  "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(29, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "  PC2  "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(29, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 15)
        Me.Label30.TabIndex = 99
        Me.Label30.Text = "  PC1 "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(300, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 17)
        Me.Label29.TabIndex = 98
        Me.Label29.Text = "LSB"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(230, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 17)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "MSB"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(151, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 17)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = " #NUM"
        '
        'PCCHLabel
        '
        Me.PCCHLabel.AutoSize = True
        Me.PCCHLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PCCHLabel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PCCHLabel.ForeColor = System.Drawing.Color.White
        Me.PCCHLabel.Location = New System.Drawing.Point(96, 7)
        Me.PCCHLabel.Name = "PCCHLabel"
        Me.PCCHLabel.Size = New System.Drawing.Size(26, 17)
        Me.PCCHLabel.TabIndex = 95
        Me.PCCHLabel.Text = "CH"
        '
        'Pc1Ch_CmbBox
        '
        Me.Pc1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Ch_CmbBox.DropDownHeight = 155
        Me.Pc1Ch_CmbBox.DropDownWidth = 60
        Me.Pc1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Ch_CmbBox.FormattingEnabled = True
        Me.Pc1Ch_CmbBox.IntegralHeight = False
        Me.Pc1Ch_CmbBox.ItemHeight = 15
        Me.Pc1Ch_CmbBox.Location = New System.Drawing.Point(85, 26)
        Me.Pc1Ch_CmbBox.Name = "Pc1Ch_CmbBox"
        Me.Pc1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc1Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc1Ch_CmbBox.TabIndex = 62
        Me.Pc1Ch_CmbBox.TabStop = False
        Me.Pc1Ch_CmbBox.Text = "1"
        '
        'Pc8Num_CmbBox
        '
        Me.Pc8Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc8Num_CmbBox.DropDownHeight = 155
        Me.Pc8Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc8Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc8Num_CmbBox.FormattingEnabled = True
        Me.Pc8Num_CmbBox.IntegralHeight = False
        Me.Pc8Num_CmbBox.ItemHeight = 15
        Me.Pc8Num_CmbBox.Location = New System.Drawing.Point(153, 269)
        Me.Pc8Num_CmbBox.Name = "Pc8Num_CmbBox"
        Me.Pc8Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc8Num_CmbBox.TabIndex = 93
        Me.Pc8Num_CmbBox.TabStop = False
        Me.Pc8Num_CmbBox.Text = "OFF"
        '
        'Pc1Msb_CmbBox
        '
        Me.Pc1Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Msb_CmbBox.DropDownHeight = 155
        Me.Pc1Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Msb_CmbBox.FormattingEnabled = True
        Me.Pc1Msb_CmbBox.IntegralHeight = False
        Me.Pc1Msb_CmbBox.ItemHeight = 15
        Me.Pc1Msb_CmbBox.Location = New System.Drawing.Point(222, 26)
        Me.Pc1Msb_CmbBox.Name = "Pc1Msb_CmbBox"
        Me.Pc1Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc1Msb_CmbBox.TabIndex = 63
        Me.Pc1Msb_CmbBox.TabStop = False
        Me.Pc1Msb_CmbBox.Text = "OFF"
        '
        'Pc8Lsb_CmbBox
        '
        Me.Pc8Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc8Lsb_CmbBox.DropDownHeight = 155
        Me.Pc8Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc8Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc8Lsb_CmbBox.FormattingEnabled = True
        Me.Pc8Lsb_CmbBox.IntegralHeight = False
        Me.Pc8Lsb_CmbBox.ItemHeight = 15
        Me.Pc8Lsb_CmbBox.Location = New System.Drawing.Point(291, 269)
        Me.Pc8Lsb_CmbBox.Name = "Pc8Lsb_CmbBox"
        Me.Pc8Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc8Lsb_CmbBox.TabIndex = 92
        Me.Pc8Lsb_CmbBox.TabStop = False
        Me.Pc8Lsb_CmbBox.Text = "OFF"
        '
        'Pc1Lsb_CmbBox
        '
        Me.Pc1Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Lsb_CmbBox.DropDownHeight = 155
        Me.Pc1Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Lsb_CmbBox.FormattingEnabled = True
        Me.Pc1Lsb_CmbBox.IntegralHeight = False
        Me.Pc1Lsb_CmbBox.ItemHeight = 15
        Me.Pc1Lsb_CmbBox.Location = New System.Drawing.Point(291, 26)
        Me.Pc1Lsb_CmbBox.Name = "Pc1Lsb_CmbBox"
        Me.Pc1Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc1Lsb_CmbBox.TabIndex = 64
        Me.Pc1Lsb_CmbBox.TabStop = False
        Me.Pc1Lsb_CmbBox.Text = "OFF"
        '
        'Pc8Msb_CmbBox
        '
        Me.Pc8Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc8Msb_CmbBox.DropDownHeight = 155
        Me.Pc8Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc8Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc8Msb_CmbBox.FormattingEnabled = True
        Me.Pc8Msb_CmbBox.IntegralHeight = False
        Me.Pc8Msb_CmbBox.ItemHeight = 15
        Me.Pc8Msb_CmbBox.Location = New System.Drawing.Point(222, 269)
        Me.Pc8Msb_CmbBox.Name = "Pc8Msb_CmbBox"
        Me.Pc8Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc8Msb_CmbBox.TabIndex = 91
        Me.Pc8Msb_CmbBox.TabStop = False
        Me.Pc8Msb_CmbBox.Text = "OFF"
        '
        'Pc1Num_CmbBox
        '
        Me.Pc1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Num_CmbBox.DropDownHeight = 155
        Me.Pc1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Num_CmbBox.FormattingEnabled = True
        Me.Pc1Num_CmbBox.IntegralHeight = False
        Me.Pc1Num_CmbBox.ItemHeight = 15
        Me.Pc1Num_CmbBox.Location = New System.Drawing.Point(153, 26)
        Me.Pc1Num_CmbBox.Name = "Pc1Num_CmbBox"
        Me.Pc1Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc1Num_CmbBox.TabIndex = 65
        Me.Pc1Num_CmbBox.TabStop = False
        Me.Pc1Num_CmbBox.Text = "1"
        '
        'Pc8Ch_CmbBox
        '
        Me.Pc8Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc8Ch_CmbBox.DropDownHeight = 155
        Me.Pc8Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc8Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc8Ch_CmbBox.FormattingEnabled = True
        Me.Pc8Ch_CmbBox.IntegralHeight = False
        Me.Pc8Ch_CmbBox.ItemHeight = 15
        Me.Pc8Ch_CmbBox.Location = New System.Drawing.Point(85, 269)
        Me.Pc8Ch_CmbBox.Name = "Pc8Ch_CmbBox"
        Me.Pc8Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc8Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc8Ch_CmbBox.TabIndex = 90
        Me.Pc8Ch_CmbBox.TabStop = False
        Me.Pc8Ch_CmbBox.Text = "8"
        '
        'Pc2Ch_CmbBox
        '
        Me.Pc2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Ch_CmbBox.DropDownHeight = 155
        Me.Pc2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Ch_CmbBox.FormattingEnabled = True
        Me.Pc2Ch_CmbBox.IntegralHeight = False
        Me.Pc2Ch_CmbBox.ItemHeight = 15
        Me.Pc2Ch_CmbBox.Location = New System.Drawing.Point(85, 61)
        Me.Pc2Ch_CmbBox.Name = "Pc2Ch_CmbBox"
        Me.Pc2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc2Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc2Ch_CmbBox.TabIndex = 66
    End Sub

End Class
