Partial Class Form1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Pc2Ch_CmbBox
        '
        Me.Pc2Ch_CmbBox.TabStop = False
        Me.Pc2Ch_CmbBox.Text = "2"
        '
        'Pc7Num_CmbBox
        '
        Me.Pc7Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc7Num_CmbBox.DropDownHeight = 155
        Me.Pc7Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc7Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc7Num_CmbBox.FormattingEnabled = True
        Me.Pc7Num_CmbBox.IntegralHeight = False
        Me.Pc7Num_CmbBox.ItemHeight = 15
        Me.Pc7Num_CmbBox.Location = New System.Drawing.Point(153, 234)
        Me.Pc7Num_CmbBox.Name = "Pc7Num_CmbBox"
        Me.Pc7Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc7Num_CmbBox.TabIndex = 89
        Me.Pc7Num_CmbBox.TabStop = False
        Me.Pc7Num_CmbBox.Text = "OFF"
        '
        'Pc2Msb_CmbBox
        '
        Me.Pc2Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Msb_CmbBox.DropDownHeight = 155
        Me.Pc2Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Msb_CmbBox.FormattingEnabled = True
        Me.Pc2Msb_CmbBox.IntegralHeight = False
        Me.Pc2Msb_CmbBox.ItemHeight = 15
        Me.Pc2Msb_CmbBox.Location = New System.Drawing.Point(222, 61)
        Me.Pc2Msb_CmbBox.Name = "Pc2Msb_CmbBox"
        Me.Pc2Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc2Msb_CmbBox.TabIndex = 67
        Me.Pc2Msb_CmbBox.TabStop = False
        Me.Pc2Msb_CmbBox.Text = "OFF"
        '
        'Pc7Lsb_CmbBox
        '
        Me.Pc7Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc7Lsb_CmbBox.DropDownHeight = 155
        Me.Pc7Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc7Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc7Lsb_CmbBox.FormattingEnabled = True
        Me.Pc7Lsb_CmbBox.IntegralHeight = False
        Me.Pc7Lsb_CmbBox.ItemHeight = 15
        Me.Pc7Lsb_CmbBox.Location = New System.Drawing.Point(291, 234)
        Me.Pc7Lsb_CmbBox.Name = "Pc7Lsb_CmbBox"
        Me.Pc7Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc7Lsb_CmbBox.TabIndex = 88
        Me.Pc7Lsb_CmbBox.TabStop = False
        Me.Pc7Lsb_CmbBox.Text = "OFF"
        '
        'Pc2Lsb_CmbBox
        '
        Me.Pc2Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Lsb_CmbBox.DropDownHeight = 155
        Me.Pc2Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Lsb_CmbBox.FormattingEnabled = True
        Me.Pc2Lsb_CmbBox.IntegralHeight = False
        Me.Pc2Lsb_CmbBox.ItemHeight = 15
        Me.Pc2Lsb_CmbBox.Location = New System.Drawing.Point(291, 61)
        Me.Pc2Lsb_CmbBox.Name = "Pc2Lsb_CmbBox"
        Me.Pc2Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc2Lsb_CmbBox.TabIndex = 68
        Me.Pc2Lsb_CmbBox.TabStop = False
        Me.Pc2Lsb_CmbBox.Text = "OFF"
        '
        'Pc7Msb_CmbBox
        '
        Me.Pc7Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc7Msb_CmbBox.DropDownHeight = 155
        Me.Pc7Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc7Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc7Msb_CmbBox.FormattingEnabled = True
        Me.Pc7Msb_CmbBox.IntegralHeight = False
        Me.Pc7Msb_CmbBox.ItemHeight = 15
        Me.Pc7Msb_CmbBox.Location = New System.Drawing.Point(222, 234)
        Me.Pc7Msb_CmbBox.Name = "Pc7Msb_CmbBox"
        Me.Pc7Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc7Msb_CmbBox.TabIndex = 87
        Me.Pc7Msb_CmbBox.TabStop = False
        Me.Pc7Msb_CmbBox.Text = "OFF"
        '
        'Pc2Num_CmbBox
        '
        Me.Pc2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Num_CmbBox.DropDownHeight = 155
        Me.Pc2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Num_CmbBox.FormattingEnabled = True
        Me.Pc2Num_CmbBox.IntegralHeight = False
        Me.Pc2Num_CmbBox.ItemHeight = 15
        Me.Pc2Num_CmbBox.Location = New System.Drawing.Point(153, 61)
        Me.Pc2Num_CmbBox.Name = "Pc2Num_CmbBox"
        Me.Pc2Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc2Num_CmbBox.TabIndex = 69
        Me.Pc2Num_CmbBox.TabStop = False
        Me.Pc2Num_CmbBox.Text = "OFF"
        '
        'Pc7Ch_CmbBox
        '
        Me.Pc7Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc7Ch_CmbBox.DropDownHeight = 155
        Me.Pc7Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc7Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc7Ch_CmbBox.FormattingEnabled = True
        Me.Pc7Ch_CmbBox.IntegralHeight = False
        Me.Pc7Ch_CmbBox.ItemHeight = 15
        Me.Pc7Ch_CmbBox.Location = New System.Drawing.Point(85, 234)
        Me.Pc7Ch_CmbBox.Name = "Pc7Ch_CmbBox"
        Me.Pc7Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc7Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc7Ch_CmbBox.TabIndex = 86
        Me.Pc7Ch_CmbBox.TabStop = False
        Me.Pc7Ch_CmbBox.Text = "7"
        '
        'Pc3Ch_CmbBox
        '
        Me.Pc3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Ch_CmbBox.DropDownHeight = 155
        Me.Pc3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Ch_CmbBox.FormattingEnabled = True
        Me.Pc3Ch_CmbBox.IntegralHeight = False
        Me.Pc3Ch_CmbBox.ItemHeight = 15
        Me.Pc3Ch_CmbBox.Location = New System.Drawing.Point(85, 95)
        Me.Pc3Ch_CmbBox.Name = "Pc3Ch_CmbBox"
        Me.Pc3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc3Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc3Ch_CmbBox.TabIndex = 70
        Me.Pc3Ch_CmbBox.TabStop = False
        Me.Pc3Ch_CmbBox.Text = "3"
        '
        'Pc6Num_CmbBox
        '
        Me.Pc6Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc6Num_CmbBox.DropDownHeight = 155
        Me.Pc6Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc6Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc6Num_CmbBox.FormattingEnabled = True
        Me.Pc6Num_CmbBox.IntegralHeight = False
        Me.Pc6Num_CmbBox.ItemHeight = 15
        Me.Pc6Num_CmbBox.Location = New System.Drawing.Point(153, 199)
        Me.Pc6Num_CmbBox.Name = "Pc6Num_CmbBox"
        Me.Pc6Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc6Num_CmbBox.TabIndex = 85
        Me.Pc6Num_CmbBox.TabStop = False
        Me.Pc6Num_CmbBox.Text = "OFF"
        '
        'Pc3Msb_CmbBox
        '
        Me.Pc3Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Msb_CmbBox.DropDownHeight = 155
        Me.Pc3Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Msb_CmbBox.FormattingEnabled = True
        Me.Pc3Msb_CmbBox.IntegralHeight = False
        Me.Pc3Msb_CmbBox.ItemHeight = 15
        Me.Pc3Msb_CmbBox.Location = New System.Drawing.Point(222, 95)
        Me.Pc3Msb_CmbBox.Name = "Pc3Msb_CmbBox"
        Me.Pc3Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc3Msb_CmbBox.TabIndex = 71
        Me.Pc3Msb_CmbBox.TabStop = False
        Me.Pc3Msb_CmbBox.Text = "OFF"
        '
        'Pc6Lsb_CmbBox
        '
        Me.Pc6Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc6Lsb_CmbBox.DropDownHeight = 155
        Me.Pc6Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc6Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc6Lsb_CmbBox.FormattingEnabled = True
        Me.Pc6Lsb_CmbBox.IntegralHeight = False
        Me.Pc6Lsb_CmbBox.ItemHeight = 15
        Me.Pc6Lsb_CmbBox.Location = New System.Drawing.Point(291, 199)
        Me.Pc6Lsb_CmbBox.Name = "Pc6Lsb_CmbBox"
        Me.Pc6Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc6Lsb_CmbBox.TabIndex = 84
        Me.Pc6Lsb_CmbBox.TabStop = False
        Me.Pc6Lsb_CmbBox.Text = "OFF"
        '
        'Pc3Lsb_CmbBox
        '
        Me.Pc3Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Lsb_CmbBox.DropDownHeight = 155
        Me.Pc3Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Lsb_CmbBox.FormattingEnabled = True
        Me.Pc3Lsb_CmbBox.IntegralHeight = False
        Me.Pc3Lsb_CmbBox.ItemHeight = 15
        Me.Pc3Lsb_CmbBox.Location = New System.Drawing.Point(291, 95)
        Me.Pc3Lsb_CmbBox.Name = "Pc3Lsb_CmbBox"
        Me.Pc3Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc3Lsb_CmbBox.TabIndex = 72
        Me.Pc3Lsb_CmbBox.TabStop = False
        Me.Pc3Lsb_CmbBox.Text = "OFF"
        '
        'Pc6Msb_CmbBox
        '
        Me.Pc6Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc6Msb_CmbBox.DropDownHeight = 155
        Me.Pc6Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc6Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc6Msb_CmbBox.FormattingEnabled = True
        Me.Pc6Msb_CmbBox.IntegralHeight = False
        Me.Pc6Msb_CmbBox.ItemHeight = 15
        Me.Pc6Msb_CmbBox.Location = New System.Drawing.Point(222, 199)
        Me.Pc6Msb_CmbBox.Name = "Pc6Msb_CmbBox"
        Me.Pc6Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc6Msb_CmbBox.TabIndex = 83
        Me.Pc6Msb_CmbBox.TabStop = False
        Me.Pc6Msb_CmbBox.Text = "OFF"
        '
        'Pc3Num_CmbBox
        '
        Me.Pc3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Num_CmbBox.DropDownHeight = 155
        Me.Pc3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Num_CmbBox.FormattingEnabled = True
        Me.Pc3Num_CmbBox.IntegralHeight = False
        Me.Pc3Num_CmbBox.ItemHeight = 15
        Me.Pc3Num_CmbBox.Location = New System.Drawing.Point(153, 95)
        Me.Pc3Num_CmbBox.Name = "Pc3Num_CmbBox"
        Me.Pc3Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc3Num_CmbBox.TabIndex = 73
        Me.Pc3Num_CmbBox.TabStop = False
        Me.Pc3Num_CmbBox.Text = "OFF"
        '
        'Pc6Ch_CmbBox
        '
        Me.Pc6Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc6Ch_CmbBox.DropDownHeight = 155
        Me.Pc6Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc6Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc6Ch_CmbBox.FormattingEnabled = True
        Me.Pc6Ch_CmbBox.IntegralHeight = False
        Me.Pc6Ch_CmbBox.ItemHeight = 15
        Me.Pc6Ch_CmbBox.Location = New System.Drawing.Point(85, 199)
        Me.Pc6Ch_CmbBox.Name = "Pc6Ch_CmbBox"
        Me.Pc6Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc6Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc6Ch_CmbBox.TabIndex = 82
        Me.Pc6Ch_CmbBox.TabStop = False
        Me.Pc6Ch_CmbBox.Text = "6"
        '
        'Pc4Ch_CmbBox
        '
        Me.Pc4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Ch_CmbBox.DropDownHeight = 155
        Me.Pc4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Ch_CmbBox.FormattingEnabled = True
        Me.Pc4Ch_CmbBox.IntegralHeight = False
        Me.Pc4Ch_CmbBox.ItemHeight = 15
        Me.Pc4Ch_CmbBox.Location = New System.Drawing.Point(85, 130)
        Me.Pc4Ch_CmbBox.Name = "Pc4Ch_CmbBox"
        Me.Pc4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc4Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc4Ch_CmbBox.TabIndex = 74
        Me.Pc4Ch_CmbBox.TabStop = False
        Me.Pc4Ch_CmbBox.Text = "4"
        '
        'Pc5Num_CmbBox
        '
        Me.Pc5Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc5Num_CmbBox.DropDownHeight = 155
        Me.Pc5Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc5Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc5Num_CmbBox.FormattingEnabled = True
        Me.Pc5Num_CmbBox.IntegralHeight = False
        Me.Pc5Num_CmbBox.ItemHeight = 15
        Me.Pc5Num_CmbBox.Location = New System.Drawing.Point(153, 165)
        Me.Pc5Num_CmbBox.Name = "Pc5Num_CmbBox"
        Me.Pc5Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc5Num_CmbBox.TabIndex = 81
        Me.Pc5Num_CmbBox.TabStop = False
        Me.Pc5Num_CmbBox.Text = "OFF"
        '
        'Pc4Msb_CmbBox
        '
        Me.Pc4Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Msb_CmbBox.DropDownHeight = 155
        Me.Pc4Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Msb_CmbBox.FormattingEnabled = True
        Me.Pc4Msb_CmbBox.IntegralHeight = False
        Me.Pc4Msb_CmbBox.ItemHeight = 15
        Me.Pc4Msb_CmbBox.Location = New System.Drawing.Point(222, 130)
        Me.Pc4Msb_CmbBox.Name = "Pc4Msb_CmbBox"
        Me.Pc4Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc4Msb_CmbBox.TabIndex = 75
        Me.Pc4Msb_CmbBox.TabStop = False
        Me.Pc4Msb_CmbBox.Text = "OFF"
        '
        'Pc5Lsb_CmbBox
        '
        Me.Pc5Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc5Lsb_CmbBox.DropDownHeight = 155
        Me.Pc5Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc5Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc5Lsb_CmbBox.FormattingEnabled = True
        Me.Pc5Lsb_CmbBox.IntegralHeight = False
        Me.Pc5Lsb_CmbBox.ItemHeight = 15
        Me.Pc5Lsb_CmbBox.Location = New System.Drawing.Point(291, 165)
        Me.Pc5Lsb_CmbBox.Name = "Pc5Lsb_CmbBox"
        Me.Pc5Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc5Lsb_CmbBox.TabIndex = 80
        Me.Pc5Lsb_CmbBox.TabStop = False
        Me.Pc5Lsb_CmbBox.Text = "OFF"
        '
        'Pc4Lsb_CmbBox
        '
        Me.Pc4Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Lsb_CmbBox.DropDownHeight = 155
        Me.Pc4Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Lsb_CmbBox.FormattingEnabled = True
        Me.Pc4Lsb_CmbBox.IntegralHeight = False
        Me.Pc4Lsb_CmbBox.ItemHeight = 15
        Me.Pc4Lsb_CmbBox.Location = New System.Drawing.Point(291, 130)
        Me.Pc4Lsb_CmbBox.Name = "Pc4Lsb_CmbBox"
        Me.Pc4Lsb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc4Lsb_CmbBox.TabIndex = 76
        Me.Pc4Lsb_CmbBox.TabStop = False
        Me.Pc4Lsb_CmbBox.Text = "OFF"
        '
        'Pc5Msb_CmbBox
        '
        Me.Pc5Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc5Msb_CmbBox.DropDownHeight = 155
        Me.Pc5Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc5Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc5Msb_CmbBox.FormattingEnabled = True
        Me.Pc5Msb_CmbBox.IntegralHeight = False
        Me.Pc5Msb_CmbBox.ItemHeight = 15
        Me.Pc5Msb_CmbBox.Location = New System.Drawing.Point(222, 165)
        Me.Pc5Msb_CmbBox.Name = "Pc5Msb_CmbBox"
        Me.Pc5Msb_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc5Msb_CmbBox.TabIndex = 79
        Me.Pc5Msb_CmbBox.TabStop = False
        Me.Pc5Msb_CmbBox.Text = "OFF"
        '
        'Pc4Num_CmbBox
        '
        Me.Pc4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Num_CmbBox.DropDownHeight = 155
        Me.Pc4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Num_CmbBox.FormattingEnabled = True
        Me.Pc4Num_CmbBox.IntegralHeight = False
        Me.Pc4Num_CmbBox.ItemHeight = 15
        Me.Pc4Num_CmbBox.Location = New System.Drawing.Point(153, 130)
        Me.Pc4Num_CmbBox.Name = "Pc4Num_CmbBox"
        Me.Pc4Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc4Num_CmbBox.TabIndex = 77
        Me.Pc4Num_CmbBox.TabStop = False
        Me.Pc4Num_CmbBox.Text = "OFF"
        '
        'Pc5Ch_CmbBox
        '
        Me.Pc5Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc5Ch_CmbBox.DropDownHeight = 155
        Me.Pc5Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc5Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc5Ch_CmbBox.FormattingEnabled = True
        Me.Pc5Ch_CmbBox.IntegralHeight = False
        Me.Pc5Ch_CmbBox.ItemHeight = 15
        Me.Pc5Ch_CmbBox.Location = New System.Drawing.Point(85, 165)
        Me.Pc5Ch_CmbBox.Name = "Pc5Ch_CmbBox"
        Me.Pc5Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc5Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Pc5Ch_CmbBox.TabIndex = 78
        Me.Pc5Ch_CmbBox.TabStop = False
        Me.Pc5Ch_CmbBox.Text = "5"
        '
        'CcTabPage
        '
        Me.CcTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcTabPage.Controls.Add(Me.Label48)
        Me.CcTabPage.Controls.Add(Me.Label47)
        Me.CcTabPage.Controls.Add(Me.Label46)
        Me.CcTabPage.Controls.Add(Me.Label45)
        Me.CcTabPage.Controls.Add(Me.Label44)
        Me.CcTabPage.Controls.Add(Me.Label43)
        Me.CcTabPage.Controls.Add(Me.Label42)
        Me.CcTabPage.Controls.Add(Me.Label41)
        Me.CcTabPage.Controls.Add(Me.Label40)
        Me.CcTabPage.Controls.Add(Me.Label39)
        Me.CcTabPage.Controls.Add(Me.Label38)
        Me.CcTabPage.Controls.Add(Me.Cc1Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc8Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc1Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc8Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc1Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc8Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc7Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc7Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc7Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc6Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc6Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc6Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc5Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc5Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc5Ch_CmbBox)
        Me.CcTabPage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CcTabPage.Location = New System.Drawing.Point(4, 26)
        Me.CcTabPage.Name = "CcTabPage"
        Me.CcTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CcTabPage.Size = New System.Drawing.Size(361, 305)
        Me.CcTabPage.TabIndex = 1
        Me.CcTabPage.Text = " CONTROL CHANGE "
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(275, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 17)
        Me.Label48.TabIndex = 136
        Me.Label48.Text = "VALUE"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(186, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 17)
        Me.Label47.TabIndex = 135
        Me.Label47.Text = "#NUM"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(107, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 17)
        Me.Label46.TabIndex = 134
        Me.Label46.Text = "CH"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(29, 274)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(46, 15)
        Me.Label45.TabIndex = 133
        Me.Label45.Text = "  CC8  "
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(29, 239)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 17)
        Me.Label44.TabIndex = 132
        Me.Label44.Text = "  CC7 "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(29, 205)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 15)
        Me.Label43.TabIndex = 131
        Me.Label43.Text = "  CC6  "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(29, 170)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 15)
        Me.Label42.TabIndex = 130
        Me.Label42.Text = "  CC5  "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(29, 135)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 15)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "  CC4  "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(29, 101)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 15)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "  CC3  "
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(29, 66)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 15)
        Me.Label39.TabIndex = 127
        Me.Label39.Text = "  CC2  "
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(29, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 15)
        Me.Label38.TabIndex = 126
        Me.Label38.Text = "  CC1  "
        '
        'Cc1Ch_CmbBox
        '
        Me.Cc1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Ch_CmbBox.DropDownHeight = 155
        Me.Cc1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Ch_CmbBox.FormattingEnabled = True
        Me.Cc1Ch_CmbBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cc1Ch_CmbBox.IntegralHeight = False
        Me.Cc1Ch_CmbBox.Location = New System.Drawing.Point(99, 26)
        Me.Cc1Ch_CmbBox.Name = "Cc1Ch_CmbBox"
        Me.Cc1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc1Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc1Ch_CmbBox.TabIndex = 94
        Me.Cc1Ch_CmbBox.TabStop = False
        Me.Cc1Ch_CmbBox.Text = "1"
        '
        'Cc8Val_CmbBox
        '
        Me.Cc8Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc8Val_CmbBox.DropDownHeight = 155
        Me.Cc8Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc8Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc8Val_CmbBox.FormattingEnabled = True
        Me.Cc8Val_CmbBox.IntegralHeight = False
        Me.Cc8Val_CmbBox.Location = New System.Drawing.Point(273, 269)
        Me.Cc8Val_CmbBox.Name = "Cc8Val_CmbBox"
        Me.Cc8Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc8Val_CmbBox.TabIndex = 125
        Me.Cc8Val_CmbBox.TabStop = False
        Me.Cc8Val_CmbBox.Text = "0"
        '
        'Cc1Num_CmbBox
        '
        Me.Cc1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Num_CmbBox.DropDownHeight = 155
        Me.Cc1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Num_CmbBox.FormattingEnabled = True
        Me.Cc1Num_CmbBox.IntegralHeight = False
        Me.Cc1Num_CmbBox.Location = New System.Drawing.Point(187, 26)
        Me.Cc1Num_CmbBox.Name = "Cc1Num_CmbBox"
        Me.Cc1Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc1Num_CmbBox.TabIndex = 95
        Me.Cc1Num_CmbBox.TabStop = False
        Me.Cc1Num_CmbBox.Text = "OFF"
        '
        'Cc8Num_CmbBox
        '
        Me.Cc8Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc8Num_CmbBox.DropDownHeight = 155
        Me.Cc8Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc8Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc8Num_CmbBox.FormattingEnabled = True
        Me.Cc8Num_CmbBox.IntegralHeight = False
        Me.Cc8Num_CmbBox.Location = New System.Drawing.Point(187, 269)
        Me.Cc8Num_CmbBox.Name = "Cc8Num_CmbBox"
        Me.Cc8Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc8Num_CmbBox.TabIndex = 123
        Me.Cc8Num_CmbBox.TabStop = False
        Me.Cc8Num_CmbBox.Text = "OFF"
        '
        'Cc1Val_CmbBox
        '
        Me.Cc1Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Val_CmbBox.DropDownHeight = 155
        Me.Cc1Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Val_CmbBox.FormattingEnabled = True
        Me.Cc1Val_CmbBox.IntegralHeight = False
        Me.Cc1Val_CmbBox.Location = New System.Drawing.Point(273, 26)
        Me.Cc1Val_CmbBox.Name = "Cc1Val_CmbBox"
        Me.Cc1Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc1Val_CmbBox.TabIndex = 97
        Me.Cc1Val_CmbBox.TabStop = False
        Me.Cc1Val_CmbBox.Text = "0"
        '
        'Cc8Ch_CmbBox
        '
        Me.Cc8Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc8Ch_CmbBox.DropDownHeight = 155
        Me.Cc8Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc8Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc8Ch_CmbBox.FormattingEnabled = True
        Me.Cc8Ch_CmbBox.IntegralHeight = False
        Me.Cc8Ch_CmbBox.Location = New System.Drawing.Point(99, 269)
        Me.Cc8Ch_CmbBox.Name = "Cc8Ch_CmbBox"
        Me.Cc8Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc8Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc8Ch_CmbBox.TabIndex = 122
        Me.Cc8Ch_CmbBox.TabStop = False
        Me.Cc8Ch_CmbBox.Text = "1"
        '
        'Cc2Ch_CmbBox
        '
        Me.Cc2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Ch_CmbBox.DropDownHeight = 155
        Me.Cc2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Ch_CmbBox.FormattingEnabled = True
        Me.Cc2Ch_CmbBox.IntegralHeight = False
        Me.Cc2Ch_CmbBox.Location = New System.Drawing.Point(99, 61)
        Me.Cc2Ch_CmbBox.Name = "Cc2Ch_CmbBox"
        Me.Cc2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc2Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc2Ch_CmbBox.TabIndex = 98
        Me.Cc2Ch_CmbBox.TabStop = False
        Me.Cc2Ch_CmbBox.Text = "1"
        '
        'Cc7Val_CmbBox
        '
        Me.Cc7Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc7Val_CmbBox.DropDownHeight = 155
        Me.Cc7Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc7Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc7Val_CmbBox.FormattingEnabled = True
        Me.Cc7Val_CmbBox.IntegralHeight = False
        Me.Cc7Val_CmbBox.Location = New System.Drawing.Point(273, 234)
        Me.Cc7Val_CmbBox.Name = "Cc7Val_CmbBox"
        Me.Cc7Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc7Val_CmbBox.TabIndex = 121
        Me.Cc7Val_CmbBox.TabStop = False
        Me.Cc7Val_CmbBox.Text = "0"
        '
        'Cc2Num_CmbBox
        '
        Me.Cc2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Num_CmbBox.DropDownHeight = 155
        Me.Cc2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Num_CmbBox.FormattingEnabled = True
        Me.Cc2Num_CmbBox.IntegralHeight = False
        Me.Cc2Num_CmbBox.Location = New System.Drawing.Point(187, 61)
        Me.Cc2Num_CmbBox.Name = "Cc2Num_CmbBox"
        Me.Cc2Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc2Num_CmbBox.TabIndex = 99
        Me.Cc2Num_CmbBox.TabStop = False
        Me.Cc2Num_CmbBox.Text = "OFF"
        '
        'Cc7Num_CmbBox
        '
        Me.Cc7Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc7Num_CmbBox.DropDownHeight = 155
        Me.Cc7Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc7Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc7Num_CmbBox.FormattingEnabled = True
        Me.Cc7Num_CmbBox.IntegralHeight = False
        Me.Cc7Num_CmbBox.Location = New System.Drawing.Point(187, 234)
        Me.Cc7Num_CmbBox.Name = "Cc7Num_CmbBox"
        Me.Cc7Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc7Num_CmbBox.TabIndex = 119
        Me.Cc7Num_CmbBox.TabStop = False
        Me.Cc7Num_CmbBox.Text = "OFF"
        '
        'Cc2Val_CmbBox
        '
        Me.Cc2Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Val_CmbBox.DropDownHeight = 155
        Me.Cc2Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Val_CmbBox.FormattingEnabled = True
        Me.Cc2Val_CmbBox.IntegralHeight = False
        Me.Cc2Val_CmbBox.Location = New System.Drawing.Point(273, 61)
        Me.Cc2Val_CmbBox.Name = "Cc2Val_CmbBox"
        Me.Cc2Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc2Val_CmbBox.TabIndex = 101
        Me.Cc2Val_CmbBox.TabStop = False
        Me.Cc2Val_CmbBox.Text = "0"
        '
        'Cc7Ch_CmbBox
        '
        Me.Cc7Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc7Ch_CmbBox.DropDownHeight = 155
        Me.Cc7Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc7Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc7Ch_CmbBox.FormattingEnabled = True
        Me.Cc7Ch_CmbBox.IntegralHeight = False
        Me.Cc7Ch_CmbBox.Location = New System.Drawing.Point(99, 234)
        Me.Cc7Ch_CmbBox.Name = "Cc7Ch_CmbBox"
        Me.Cc7Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc7Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc7Ch_CmbBox.TabIndex = 118
        Me.Cc7Ch_CmbBox.TabStop = False
        Me.Cc7Ch_CmbBox.Text = "1"
        '
        'Cc3Ch_CmbBox
        '
        Me.Cc3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Ch_CmbBox.DropDownHeight = 155
        Me.Cc3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Ch_CmbBox.FormattingEnabled = True
        Me.Cc3Ch_CmbBox.IntegralHeight = False
        Me.Cc3Ch_CmbBox.Location = New System.Drawing.Point(99, 95)
        Me.Cc3Ch_CmbBox.Name = "Cc3Ch_CmbBox"
        Me.Cc3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc3Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc3Ch_CmbBox.TabIndex = 102
        Me.Cc3Ch_CmbBox.TabStop = False
        Me.Cc3Ch_CmbBox.Text = "1"
        '
        'Cc6Val_CmbBox
        '
        Me.Cc6Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc6Val_CmbBox.DropDownHeight = 155
        Me.Cc6Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc6Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc6Val_CmbBox.FormattingEnabled = True
        Me.Cc6Val_CmbBox.IntegralHeight = False
        Me.Cc6Val_CmbBox.Location = New System.Drawing.Point(273, 199)
        Me.Cc6Val_CmbBox.Name = "Cc6Val_CmbBox"
        Me.Cc6Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc6Val_CmbBox.TabIndex = 117
        Me.Cc6Val_CmbBox.TabStop = False
        Me.Cc6Val_CmbBox.Text = "0"
        '
        'Cc3Num_CmbBox
        '
        Me.Cc3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Num_CmbBox.DropDownHeight = 155
        Me.Cc3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Num_CmbBox.FormattingEnabled = True
        Me.Cc3Num_CmbBox.IntegralHeight = False
        Me.Cc3Num_CmbBox.Location = New System.Drawing.Point(187, 95)
        Me.Cc3Num_CmbBox.Name = "Cc3Num_CmbBox"
        Me.Cc3Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc3Num_CmbBox.TabIndex = 103
        Me.Cc3Num_CmbBox.TabStop = False
        Me.Cc3Num_CmbBox.Text = "OFF"
        '
        'Cc6Num_CmbBox
        '
        Me.Cc6Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc6Num_CmbBox.DropDownHeight = 155
        Me.Cc6Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc6Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc6Num_CmbBox.FormattingEnabled = True
        Me.Cc6Num_CmbBox.IntegralHeight = False
        Me.Cc6Num_CmbBox.Location = New System.Drawing.Point(187, 199)
        Me.Cc6Num_CmbBox.Name = "Cc6Num_CmbBox"
        Me.Cc6Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc6Num_CmbBox.TabIndex = 115
        Me.Cc6Num_CmbBox.TabStop = False
        Me.Cc6Num_CmbBox.Text = "OFF"
        '
        'Cc3Val_CmbBox
        '
        Me.Cc3Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Val_CmbBox.DropDownHeight = 155
        Me.Cc3Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Val_CmbBox.FormattingEnabled = True
        Me.Cc3Val_CmbBox.IntegralHeight = False
        Me.Cc3Val_CmbBox.Location = New System.Drawing.Point(273, 95)
        Me.Cc3Val_CmbBox.Name = "Cc3Val_CmbBox"
        Me.Cc3Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc3Val_CmbBox.TabIndex = 105
        Me.Cc3Val_CmbBox.TabStop = False
        Me.Cc3Val_CmbBox.Text = "0"
        '
        'Cc6Ch_CmbBox
        '
        Me.Cc6Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc6Ch_CmbBox.DropDownHeight = 155
        Me.Cc6Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc6Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc6Ch_CmbBox.FormattingEnabled = True
        Me.Cc6Ch_CmbBox.IntegralHeight = False
        Me.Cc6Ch_CmbBox.Location = New System.Drawing.Point(99, 199)
        Me.Cc6Ch_CmbBox.Name = "Cc6Ch_CmbBox"
        Me.Cc6Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc6Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc6Ch_CmbBox.TabIndex = 114
        Me.Cc6Ch_CmbBox.TabStop = False
        Me.Cc6Ch_CmbBox.Text = "1"
        '
        'Cc4Ch_CmbBox
        '
        Me.Cc4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Ch_CmbBox.DropDownHeight = 155
        Me.Cc4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Ch_CmbBox.FormattingEnabled = True
        Me.Cc4Ch_CmbBox.IntegralHeight = False
        Me.Cc4Ch_CmbBox.Location = New System.Drawing.Point(99, 130)
        Me.Cc4Ch_CmbBox.Name = "Cc4Ch_CmbBox"
        Me.Cc4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc4Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc4Ch_CmbBox.TabIndex = 106
        Me.Cc4Ch_CmbBox.TabStop = False
        Me.Cc4Ch_CmbBox.Text = "1"
        '
        'Cc5Val_CmbBox
        '
        Me.Cc5Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc5Val_CmbBox.DropDownHeight = 155
        Me.Cc5Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc5Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc5Val_CmbBox.FormattingEnabled = True
        Me.Cc5Val_CmbBox.IntegralHeight = False
        Me.Cc5Val_CmbBox.Location = New System.Drawing.Point(273, 165)
        Me.Cc5Val_CmbBox.Name = "Cc5Val_CmbBox"
        Me.Cc5Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc5Val_CmbBox.TabIndex = 113
        Me.Cc5Val_CmbBox.TabStop = False
        Me.Cc5Val_CmbBox.Text = "0"
        '
        'Cc4Num_CmbBox
        '
        Me.Cc4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Num_CmbBox.DropDownHeight = 155
        Me.Cc4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Num_CmbBox.FormattingEnabled = True
        Me.Cc4Num_CmbBox.IntegralHeight = False
        Me.Cc4Num_CmbBox.Location = New System.Drawing.Point(187, 130)
        Me.Cc4Num_CmbBox.Name = "Cc4Num_CmbBox"
        Me.Cc4Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc4Num_CmbBox.TabIndex = 107
        Me.Cc4Num_CmbBox.TabStop = False
        Me.Cc4Num_CmbBox.Text = "OFF"
        '
        'Cc5Num_CmbBox
        '
        Me.Cc5Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc5Num_CmbBox.DropDownHeight = 155
        Me.Cc5Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc5Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc5Num_CmbBox.FormattingEnabled = True
        Me.Cc5Num_CmbBox.IntegralHeight = False
        Me.Cc5Num_CmbBox.Location = New System.Drawing.Point(187, 165)
        Me.Cc5Num_CmbBox.Name = "Cc5Num_CmbBox"
        Me.Cc5Num_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc5Num_CmbBox.TabIndex = 111
        Me.Cc5Num_CmbBox.TabStop = False
        Me.Cc5Num_CmbBox.Text = "OFF"
        '
        'Cc4Val_CmbBox
        '
        Me.Cc4Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Val_CmbBox.DropDownHeight = 155
        Me.Cc4Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Val_CmbBox.FormattingEnabled = True
        Me.Cc4Val_CmbBox.IntegralHeight = False
        Me.Cc4Val_CmbBox.Location = New System.Drawing.Point(273, 130)
        Me.Cc4Val_CmbBox.Name = "Cc4Val_CmbBox"
        Me.Cc4Val_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc4Val_CmbBox.TabIndex = 109
        Me.Cc4Val_CmbBox.TabStop = False
        Me.Cc4Val_CmbBox.Text = "0"
        '
        'Cc5Ch_CmbBox
        '
        Me.Cc5Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc5Ch_CmbBox.DropDownHeight = 155
        Me.Cc5Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc5Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc5Ch_CmbBox.FormattingEnabled = True
        Me.Cc5Ch_CmbBox.IntegralHeight = False
        Me.Cc5Ch_CmbBox.Location = New System.Drawing.Point(99, 165)
        Me.Cc5Ch_CmbBox.Name = "Cc5Ch_CmbBox"
        Me.Cc5Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc5Ch_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.Cc5Ch_CmbBox.TabIndex = 110
        Me.Cc5Ch_CmbBox.TabStop = False
        Me.Cc5Ch_CmbBox.Text = "1"
        '
        'PresetTitlePanel
        '
        Me.PresetTitlePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetTitlePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetTitlePanel.Controls.Add(Me.TxtPresetTitle)
        Me.PresetTitlePanel.Controls.Add(Me.TitleNumber)
        Me.PresetTitlePanel.Location = New System.Drawing.Point(220, 33)
        Me.PresetTitlePanel.Name = "PresetTitlePanel"
        Me.PresetTitlePanel.Size = New System.Drawing.Size(170, 74)
        Me.PresetTitlePanel.TabIndex = 61
        '
        'TxtPresetTitle
        '
        Me.TxtPresetTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TxtPresetTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPresetTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TxtPresetTitle.ForeColor = System.Drawing.Color.White
        Me.TxtPresetTitle.Location = New System.Drawing.Point(14, 16)
        Me.TxtPresetTitle.MaxLength = 12
        Me.TxtPresetTitle.Name = "TxtPresetTitle"
        Me.TxtPresetTitle.Size = New System.Drawing.Size(142, 25)
        Me.TxtPresetTitle.TabIndex = 0
        Me.TxtPresetTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TitleNumber
        '
        Me.TitleNumber.AutoSize = True
        Me.TitleNumber.ForeColor = System.Drawing.Color.White
        Me.TitleNumber.Location = New System.Drawing.Point(65, 49)
        Me.TitleNumber.Name = "TitleNumber"
        Me.TitleNumber.Size = New System.Drawing.Size(33, 15)
        Me.TitleNumber.TabIndex = 57
        Me.TitleNumber.Text = "0/16"
        '
        'ListPresetLabel
        '
        Me.ListPresetLabel.AutoSize = True
        Me.ListPresetLabel.BackColor = System.Drawing.Color.Black
        Me.ListPresetLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListPresetLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.ListPresetLabel.Location = New System.Drawing.Point(37, 11)
        Me.ListPresetLabel.Name = "ListPresetLabel"
        Me.ListPresetLabel.Size = New System.Drawing.Size(104, 20)
        Me.ListPresetLabel.TabIndex = 60
        Me.ListPresetLabel.Text = "PRESET LISTS"
        '
        'CombinationLabel
        '
        Me.CombinationLabel.AutoSize = True
        Me.CombinationLabel.BackColor = System.Drawing.Color.Black
        Me.CombinationLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CombinationLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.CombinationLabel.Location = New System.Drawing.Point(231, 114)
        Me.CombinationLabel.Name = "CombinationLabel"
        Me.CombinationLabel.Size = New System.Drawing.Size(121, 20)
        Me.CombinationLabel.TabIndex = 59
        Me.CombinationLabel.Text = "COMBINATION"
        '
        'PresetIaPanel
        '
        Me.PresetIaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetIaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetIaPanel.Controls.Add(Me.VLChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C5ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C4ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C3ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.F1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.B2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.B1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.ORChkBox)
        Me.PresetIaPanel.Controls.Add(Me.OLChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L6ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L5ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L4ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.F2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L3ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.IA3Label)
        Me.PresetIaPanel.Controls.Add(Me.IA2Label)
        Me.PresetIaPanel.Controls.Add(Me.IA1Label)
        Me.PresetIaPanel.Controls.Add(Me.Label20)
        Me.PresetIaPanel.Controls.Add(Me.Label23)
        Me.PresetIaPanel.Controls.Add(Me.Label24)
        Me.PresetIaPanel.Controls.Add(Me.Label1)
        Me.PresetIaPanel.Controls.Add(Me.Label25)
        Me.PresetIaPanel.Controls.Add(Me.Label2)
        Me.PresetIaPanel.Controls.Add(Me.Label26)
        Me.PresetIaPanel.Controls.Add(Me.Label3)
        Me.PresetIaPanel.Controls.Add(Me.Label27)
        Me.PresetIaPanel.Controls.Add(Me.Label4)
        Me.PresetIaPanel.Controls.Add(Me.Label5)
        Me.PresetIaPanel.Controls.Add(Me.Label6)
        Me.PresetIaPanel.Controls.Add(Me.Label11)
        Me.PresetIaPanel.Controls.Add(Me.Label12)
        Me.PresetIaPanel.Controls.Add(Me.Label13)
        Me.PresetIaPanel.Controls.Add(Me.Label14)
        Me.PresetIaPanel.Controls.Add(Me.Label18)
        Me.PresetIaPanel.Controls.Add(Me.Label17)
        Me.PresetIaPanel.Location = New System.Drawing.Point(220, 135)
        Me.PresetIaPanel.Name = "PresetIaPanel"
        Me.PresetIaPanel.Size = New System.Drawing.Size(313, 114)
        Me.PresetIaPanel.TabIndex = 58

    End Sub

End Class
