Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        'CcC4Ch_CmbBox
        Me.CcC4Ch_CmbBox.DropDownWidth = 50
        Me.CcC4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC4Ch_CmbBox.FormattingEnabled = True
        Me.CcC4Ch_CmbBox.IntegralHeight = False
        Me.CcC4Ch_CmbBox.ItemHeight = 17
        Me.CcC4Ch_CmbBox.Location = New System.Drawing.Point(372, 255)
        Me.CcC4Ch_CmbBox.Name = "CcC4Ch_CmbBox"
        Me.CcC4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC4Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC4Ch_CmbBox.TabIndex = 179
        Me.CcC4Ch_CmbBox.TabStop = False
        Me.CcC4Ch_CmbBox.Text = "1"
        'CcB1Ch_CmbBox
        Me.CcB1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB1Ch_CmbBox.DropDownHeight = 155
        Me.CcB1Ch_CmbBox.DropDownWidth = 50
        Me.CcB1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB1Ch_CmbBox.FormattingEnabled = True
        Me.CcB1Ch_CmbBox.IntegralHeight = False
        Me.CcB1Ch_CmbBox.ItemHeight = 17
        Me.CcB1Ch_CmbBox.Location = New System.Drawing.Point(372, 33)
        Me.CcB1Ch_CmbBox.Name = "CcB1Ch_CmbBox"
        Me.CcB1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcB1Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB1Ch_CmbBox.TabIndex = 155
        Me.CcB1Ch_CmbBox.TabStop = False
        Me.CcB1Ch_CmbBox.Text = "1"
        'CcC3VOff_CmbBox
        Me.CcC3VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3VOff_CmbBox.DropDownHeight = 155
        Me.CcC3VOff_CmbBox.DropDownWidth = 50
        Me.CcC3VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3VOff_CmbBox.FormattingEnabled = True
        Me.CcC3VOff_CmbBox.IntegralHeight = False
        Me.CcC3VOff_CmbBox.ItemHeight = 17
        Me.CcC3VOff_CmbBox.Location = New System.Drawing.Point(539, 210)
        Me.CcC3VOff_CmbBox.Name = "CcC3VOff_CmbBox"
        Me.CcC3VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC3VOff_CmbBox.TabIndex = 178
        Me.CcC3VOff_CmbBox.TabStop = False
        Me.CcC3VOff_CmbBox.Text = "0"
        'CcB1Num_CmbBox
        Me.CcB1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB1Num_CmbBox.DropDownHeight = 155
        Me.CcB1Num_CmbBox.DropDownWidth = 50
        Me.CcB1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB1Num_CmbBox.FormattingEnabled = True
        Me.CcB1Num_CmbBox.IntegralHeight = False
        Me.CcB1Num_CmbBox.ItemHeight = 17
        Me.CcB1Num_CmbBox.Location = New System.Drawing.Point(428, 33)
        Me.CcB1Num_CmbBox.Name = "CcB1Num_CmbBox"
        Me.CcB1Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB1Num_CmbBox.TabIndex = 156
        Me.CcB1Num_CmbBox.TabStop = False
        Me.CcB1Num_CmbBox.Text = "OFF"
        'CcC3VOn_CmbBox
        Me.CcC3VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3VOn_CmbBox.DropDownHeight = 155
        Me.CcC3VOn_CmbBox.DropDownWidth = 50
        Me.CcC3VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3VOn_CmbBox.FormattingEnabled = True
        Me.CcC3VOn_CmbBox.IntegralHeight = False
        Me.CcC3VOn_CmbBox.ItemHeight = 17
        Me.CcC3VOn_CmbBox.Location = New System.Drawing.Point(483, 210)
        Me.CcC3VOn_CmbBox.Name = "CcC3VOn_CmbBox"
        Me.CcC3VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC3VOn_CmbBox.TabIndex = 177
        Me.CcC3VOn_CmbBox.TabStop = False
        Me.CcC3VOn_CmbBox.Text = "127"
        'CcB1VOn_CmbBox
        Me.CcB1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB1VOn_CmbBox.DropDownHeight = 155
        Me.CcB1VOn_CmbBox.DropDownWidth = 50
        Me.CcB1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB1VOn_CmbBox.FormattingEnabled = True
        Me.CcB1VOn_CmbBox.IntegralHeight = False
        Me.CcB1VOn_CmbBox.ItemHeight = 17
        Me.CcB1VOn_CmbBox.Location = New System.Drawing.Point(483, 33)
        Me.CcB1VOn_CmbBox.Name = "CcB1VOn_CmbBox"
        Me.CcB1VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB1VOn_CmbBox.TabIndex = 157
        Me.CcB1VOn_CmbBox.TabStop = False
        Me.CcB1VOn_CmbBox.Text = "127"
        'CcC3Num_CmbBox
        Me.CcC3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3Num_CmbBox.DropDownHeight = 155
        Me.CcC3Num_CmbBox.DropDownWidth = 50
        Me.CcC3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3Num_CmbBox.FormattingEnabled = True
        Me.CcC3Num_CmbBox.IntegralHeight = False
        Me.CcC3Num_CmbBox.ItemHeight = 17
        Me.CcC3Num_CmbBox.Location = New System.Drawing.Point(428, 210)
        Me.CcC3Num_CmbBox.Name = "CcC3Num_CmbBox"
        Me.CcC3Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC3Num_CmbBox.TabIndex = 176
        Me.CcC3Num_CmbBox.TabStop = False
        Me.CcC3Num_CmbBox.Text = "OFF"
        'CcB1VOff_CmbBox
        Me.CcB1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB1VOff_CmbBox.DropDownHeight = 155
        Me.CcB1VOff_CmbBox.DropDownWidth = 50
        Me.CcB1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB1VOff_CmbBox.FormattingEnabled = True
        Me.CcB1VOff_CmbBox.IntegralHeight = False
        Me.CcB1VOff_CmbBox.ItemHeight = 17
        Me.CcB1VOff_CmbBox.Location = New System.Drawing.Point(539, 33)
        Me.CcB1VOff_CmbBox.Name = "CcB1VOff_CmbBox"
        Me.CcB1VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB1VOff_CmbBox.TabIndex = 158
        Me.CcB1VOff_CmbBox.TabStop = False
        Me.CcB1VOff_CmbBox.Text = "0"
        'CcC3Ch_CmbBox
        Me.CcC3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3Ch_CmbBox.DropDownHeight = 155
        Me.CcC3Ch_CmbBox.DropDownWidth = 50
        Me.CcC3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3Ch_CmbBox.FormattingEnabled = True
        Me.CcC3Ch_CmbBox.IntegralHeight = False
        Me.CcC3Ch_CmbBox.ItemHeight = 17
        Me.CcC3Ch_CmbBox.Location = New System.Drawing.Point(372, 210)
        Me.CcC3Ch_CmbBox.Name = "CcC3Ch_CmbBox"
        Me.CcC3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC3Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC3Ch_CmbBox.TabIndex = 175
        Me.CcC3Ch_CmbBox.TabStop = False
        Me.CcC3Ch_CmbBox.Text = "1"
        'CcB2Ch_CmbBox
        Me.CcB2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB2Ch_CmbBox.DropDownHeight = 155
        Me.CcB2Ch_CmbBox.DropDownWidth = 50
        Me.CcB2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB2Ch_CmbBox.FormattingEnabled = True
        Me.CcB2Ch_CmbBox.IntegralHeight = False
        Me.CcB2Ch_CmbBox.ItemHeight = 17
        Me.CcB2Ch_CmbBox.Location = New System.Drawing.Point(372, 77)
        Me.CcB2Ch_CmbBox.Name = "CcB2Ch_CmbBox"
        Me.CcB2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcB2Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB2Ch_CmbBox.TabIndex = 159
        Me.CcB2Ch_CmbBox.TabStop = False
        Me.CcB2Ch_CmbBox.Text = "1"
        'CcC2VOff_CmbBox
        Me.CcC2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2VOff_CmbBox.DropDownHeight = 155
        Me.CcC2VOff_CmbBox.DropDownWidth = 50
        Me.CcC2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2VOff_CmbBox.FormattingEnabled = True
        Me.CcC2VOff_CmbBox.IntegralHeight = False
        Me.CcC2VOff_CmbBox.ItemHeight = 17
        Me.CcC2VOff_CmbBox.Location = New System.Drawing.Point(539, 166)
        Me.CcC2VOff_CmbBox.Name = "CcC2VOff_CmbBox"
        Me.CcC2VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC2VOff_CmbBox.TabIndex = 174
        Me.CcC2VOff_CmbBox.TabStop = False
        Me.CcC2VOff_CmbBox.Text = "0"
        'CcB2Num_CmbBox
        Me.CcB2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB2Num_CmbBox.DropDownHeight = 155
        Me.CcB2Num_CmbBox.DropDownWidth = 50
        Me.CcB2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB2Num_CmbBox.FormattingEnabled = True
        Me.CcB2Num_CmbBox.IntegralHeight = False
        Me.CcB2Num_CmbBox.ItemHeight = 17
        Me.CcB2Num_CmbBox.Location = New System.Drawing.Point(428, 77)
        Me.CcB2Num_CmbBox.Name = "CcB2Num_CmbBox"
        Me.CcB2Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB2Num_CmbBox.TabIndex = 160
        Me.CcB2Num_CmbBox.TabStop = False
        Me.CcB2Num_CmbBox.Text = "OFF"
        'CcC2VOn_CmbBox
        Me.CcC2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2VOn_CmbBox.DropDownHeight = 155
        Me.CcC2VOn_CmbBox.DropDownWidth = 50
        Me.CcC2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2VOn_CmbBox.FormattingEnabled = True
        Me.CcC2VOn_CmbBox.IntegralHeight = False
        Me.CcC2VOn_CmbBox.ItemHeight = 17
        Me.CcC2VOn_CmbBox.Location = New System.Drawing.Point(483, 166)
        Me.CcC2VOn_CmbBox.Name = "CcC2VOn_CmbBox"
        Me.CcC2VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC2VOn_CmbBox.TabIndex = 173
        Me.CcC2VOn_CmbBox.TabStop = False
        Me.CcC2VOn_CmbBox.Text = "127"
        'CcB2VOn_CmbBox
        Me.CcB2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB2VOn_CmbBox.DropDownHeight = 155
        Me.CcB2VOn_CmbBox.DropDownWidth = 50
        Me.CcB2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB2VOn_CmbBox.FormattingEnabled = True
        Me.CcB2VOn_CmbBox.IntegralHeight = False
        Me.CcB2VOn_CmbBox.ItemHeight = 17
        Me.CcB2VOn_CmbBox.Location = New System.Drawing.Point(483, 77)
        Me.CcB2VOn_CmbBox.Name = "CcB2VOn_CmbBox"
        Me.CcB2VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB2VOn_CmbBox.TabIndex = 161
        Me.CcB2VOn_CmbBox.TabStop = False
        Me.CcB2VOn_CmbBox.Text = "127"
        'CcC2Num_CmbBox
        Me.CcC2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2Num_CmbBox.DropDownHeight = 155
        Me.CcC2Num_CmbBox.DropDownWidth = 50
        Me.CcC2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2Num_CmbBox.FormattingEnabled = True
        Me.CcC2Num_CmbBox.IntegralHeight = False
        Me.CcC2Num_CmbBox.ItemHeight = 17
        Me.CcC2Num_CmbBox.Location = New System.Drawing.Point(428, 166)
        Me.CcC2Num_CmbBox.Name = "CcC2Num_CmbBox"
        Me.CcC2Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC2Num_CmbBox.TabIndex = 172
        Me.CcC2Num_CmbBox.TabStop = False
        Me.CcC2Num_CmbBox.Text = "OFF"
        'CcB2VOff_CmbBox
        Me.CcB2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcB2VOff_CmbBox.DropDownHeight = 155
        Me.CcB2VOff_CmbBox.DropDownWidth = 50
        Me.CcB2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcB2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcB2VOff_CmbBox.FormattingEnabled = True
        Me.CcB2VOff_CmbBox.IntegralHeight = False
        Me.CcB2VOff_CmbBox.ItemHeight = 17
        Me.CcB2VOff_CmbBox.Location = New System.Drawing.Point(539, 77)
        Me.CcB2VOff_CmbBox.Name = "CcB2VOff_CmbBox"
        Me.CcB2VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcB2VOff_CmbBox.TabIndex = 162
        Me.CcB2VOff_CmbBox.TabStop = False
        Me.CcB2VOff_CmbBox.Text = "0"
        'CcC2Ch_CmbBox
        Me.CcC2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2Ch_CmbBox.DropDownHeight = 155
        Me.CcC2Ch_CmbBox.DropDownWidth = 50
        Me.CcC2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2Ch_CmbBox.FormattingEnabled = True
        Me.CcC2Ch_CmbBox.IntegralHeight = False
        Me.CcC2Ch_CmbBox.ItemHeight = 17
        Me.CcC2Ch_CmbBox.Location = New System.Drawing.Point(372, 166)
        Me.CcC2Ch_CmbBox.Name = "CcC2Ch_CmbBox"
        Me.CcC2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC2Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC2Ch_CmbBox.TabIndex = 171
        Me.CcC2Ch_CmbBox.TabStop = False
        Me.CcC2Ch_CmbBox.Text = "1"
        'CcC1VOff_CmbBox
        Me.CcC1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1VOff_CmbBox.DropDownHeight = 155
        Me.CcC1VOff_CmbBox.DropDownWidth = 50
        Me.CcC1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1VOff_CmbBox.FormattingEnabled = True
        Me.CcC1VOff_CmbBox.IntegralHeight = False
        Me.CcC1VOff_CmbBox.ItemHeight = 17
        Me.CcC1VOff_CmbBox.Location = New System.Drawing.Point(539, 121)
        Me.CcC1VOff_CmbBox.Name = "CcC1VOff_CmbBox"
        Me.CcC1VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC1VOff_CmbBox.TabIndex = 170
        Me.CcC1VOff_CmbBox.TabStop = False
        Me.CcC1VOff_CmbBox.Text = "0"
        'CcC1VOn_CmbBox
        Me.CcC1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1VOn_CmbBox.DropDownHeight = 155
        Me.CcC1VOn_CmbBox.DropDownWidth = 50
        Me.CcC1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1VOn_CmbBox.FormattingEnabled = True
        Me.CcC1VOn_CmbBox.IntegralHeight = False
        Me.CcC1VOn_CmbBox.ItemHeight = 17
        Me.CcC1VOn_CmbBox.Location = New System.Drawing.Point(483, 121)
        Me.CcC1VOn_CmbBox.Name = "CcC1VOn_CmbBox"
        Me.CcC1VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC1VOn_CmbBox.TabIndex = 169
        Me.CcC1VOn_CmbBox.TabStop = False
        Me.CcC1VOn_CmbBox.Text = "127"
        'CcC1Num_CmbBox
        Me.CcC1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1Num_CmbBox.DropDownHeight = 155
        Me.CcC1Num_CmbBox.DropDownWidth = 50
        Me.CcC1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1Num_CmbBox.FormattingEnabled = True
        Me.CcC1Num_CmbBox.IntegralHeight = False
        Me.CcC1Num_CmbBox.ItemHeight = 17
        Me.CcC1Num_CmbBox.Location = New System.Drawing.Point(428, 121)
        Me.CcC1Num_CmbBox.Name = "CcC1Num_CmbBox"
        Me.CcC1Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC1Num_CmbBox.TabIndex = 168
        Me.CcC1Num_CmbBox.TabStop = False
        Me.CcC1Num_CmbBox.Text = "OFF"
        'CcC1Ch_CmbBox
        Me.CcC1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1Ch_CmbBox.DropDownHeight = 155
        Me.CcC1Ch_CmbBox.DropDownWidth = 50
        Me.CcC1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1Ch_CmbBox.FormattingEnabled = True
        Me.CcC1Ch_CmbBox.IntegralHeight = False
        Me.CcC1Ch_CmbBox.ItemHeight = 17
        Me.CcC1Ch_CmbBox.Location = New System.Drawing.Point(372, 121)
        Me.CcC1Ch_CmbBox.Name = "CcC1Ch_CmbBox"
        Me.CcC1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC1Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcC1Ch_CmbBox.TabIndex = 167
        Me.CcC1Ch_CmbBox.TabStop = False
        Me.CcC1Ch_CmbBox.Text = "1"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(18, 260)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 17)
        Me.Label57.TabIndex = 148
        Me.Label57.Text = " CC.L6 "
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(18, 216)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(52, 17)
        Me.Label58.TabIndex = 147
        Me.Label58.Text = " CC.L5 "
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(18, 171)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(52, 17)
        Me.Label59.TabIndex = 146
        Me.Label59.Text = " CC.L4 "
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(18, 127)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(52, 17)
        Me.Label66.TabIndex = 145
        Me.Label66.Text = " CC.L3 "
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(18, 82)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(52, 17)
        Me.Label67.TabIndex = 144
        Me.Label67.Text = " CC.L2 "
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(18, 38)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(52, 17)
        Me.Label68.TabIndex = 143
        Me.Label68.Text = " CC.L1 "
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(187, 13)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 17)
        Me.Label69.TabIndex = 142
        Me.Label69.Text = "V.ON"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(129, 13)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 17)
        Me.Label70.TabIndex = 141
        Me.Label70.Text = "#NUM"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(240, 13)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 17)
        Me.Label71.TabIndex = 140
        Me.Label71.Text = "V.OFF"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(81, 13)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 17)
        Me.Label72.TabIndex = 139
        Me.Label72.Text = "CH"
        'CcL1Ch_CmbBox
        Me.CcL1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1Ch_CmbBox.DropDownHeight = 155
        Me.CcL1Ch_CmbBox.DropDownWidth = 50
        Me.CcL1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1Ch_CmbBox.FormattingEnabled = True
        Me.CcL1Ch_CmbBox.IntegralHeight = False
        Me.CcL1Ch_CmbBox.ItemHeight = 17
        Me.CcL1Ch_CmbBox.Location = New System.Drawing.Point(74, 33)
        Me.CcL1Ch_CmbBox.Name = "CcL1Ch_CmbBox"
        Me.CcL1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL1Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL1Ch_CmbBox.TabIndex = 107
        Me.CcL1Ch_CmbBox.TabStop = False
        Me.CcL1Ch_CmbBox.Text = "1"
        'CcL1Num_CmbBox
        Me.CcL1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1Num_CmbBox.DropDownHeight = 155
        Me.CcL1Num_CmbBox.DropDownWidth = 50
        Me.CcL1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1Num_CmbBox.FormattingEnabled = True
        Me.CcL1Num_CmbBox.IntegralHeight = False
        Me.CcL1Num_CmbBox.ItemHeight = 17
        Me.CcL1Num_CmbBox.Location = New System.Drawing.Point(129, 33)
        Me.CcL1Num_CmbBox.Name = "CcL1Num_CmbBox"
        Me.CcL1Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL1Num_CmbBox.TabIndex = 108
        Me.CcL1Num_CmbBox.TabStop = False
        Me.CcL1Num_CmbBox.Text = "OFF"
        'CcL1VOn_CmbBox
        Me.CcL1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1VOn_CmbBox.DropDownHeight = 155
        Me.CcL1VOn_CmbBox.DropDownWidth = 50
        Me.CcL1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1VOn_CmbBox.FormattingEnabled = True
        Me.CcL1VOn_CmbBox.IntegralHeight = False
        Me.CcL1VOn_CmbBox.ItemHeight = 17
        Me.CcL1VOn_CmbBox.Location = New System.Drawing.Point(185, 33)
        Me.CcL1VOn_CmbBox.Name = "CcL1VOn_CmbBox"
        Me.CcL1VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL1VOn_CmbBox.TabIndex = 109
        Me.CcL1VOn_CmbBox.TabStop = False
        Me.CcL1VOn_CmbBox.Text = "127"
        'CcL1VOff_CmbBox
        Me.CcL1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1VOff_CmbBox.DropDownHeight = 155
        Me.CcL1VOff_CmbBox.DropDownWidth = 50
        Me.CcL1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1VOff_CmbBox.FormattingEnabled = True
        Me.CcL1VOff_CmbBox.IntegralHeight = False
        Me.CcL1VOff_CmbBox.ItemHeight = 17
        Me.CcL1VOff_CmbBox.Location = New System.Drawing.Point(241, 33)
        Me.CcL1VOff_CmbBox.Name = "CcL1VOff_CmbBox"
        Me.CcL1VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL1VOff_CmbBox.TabIndex = 110
        Me.CcL1VOff_CmbBox.TabStop = False
        Me.CcL1VOff_CmbBox.Text = "0"
        'CcL2Ch_CmbBox
        Me.CcL2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2Ch_CmbBox.DropDownHeight = 155
        Me.CcL2Ch_CmbBox.DropDownWidth = 50
        Me.CcL2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2Ch_CmbBox.FormattingEnabled = True
        Me.CcL2Ch_CmbBox.IntegralHeight = False
        Me.CcL2Ch_CmbBox.ItemHeight = 17
        Me.CcL2Ch_CmbBox.Location = New System.Drawing.Point(74, 77)
        Me.CcL2Ch_CmbBox.Name = "CcL2Ch_CmbBox"
        Me.CcL2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL2Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL2Ch_CmbBox.TabIndex = 111
        Me.CcL2Ch_CmbBox.TabStop = False
        Me.CcL2Ch_CmbBox.Text = "1"
        'CcL2Num_CmbBox
        Me.CcL2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2Num_CmbBox.DropDownHeight = 155
        Me.CcL2Num_CmbBox.DropDownWidth = 50
        Me.CcL2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2Num_CmbBox.FormattingEnabled = True
        Me.CcL2Num_CmbBox.IntegralHeight = False
        Me.CcL2Num_CmbBox.ItemHeight = 17
        Me.CcL2Num_CmbBox.Location = New System.Drawing.Point(129, 77)
        Me.CcL2Num_CmbBox.Name = "CcL2Num_CmbBox"
        Me.CcL2Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL2Num_CmbBox.TabIndex = 112
        Me.CcL2Num_CmbBox.TabStop = False
        Me.CcL2Num_CmbBox.Text = "OFF"
        'CcL2VOn_CmbBox
        Me.CcL2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2VOn_CmbBox.DropDownHeight = 155
        Me.CcL2VOn_CmbBox.DropDownWidth = 50
        Me.CcL2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2VOn_CmbBox.FormattingEnabled = True
        Me.CcL2VOn_CmbBox.IntegralHeight = False
        Me.CcL2VOn_CmbBox.ItemHeight = 17
        Me.CcL2VOn_CmbBox.Location = New System.Drawing.Point(185, 77)
        Me.CcL2VOn_CmbBox.Name = "CcL2VOn_CmbBox"
        Me.CcL2VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL2VOn_CmbBox.TabIndex = 113
        Me.CcL2VOn_CmbBox.TabStop = False
        Me.CcL2VOn_CmbBox.Text = "127"
        'CcL2VOff_CmbBox
        Me.CcL2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2VOff_CmbBox.DropDownHeight = 155
        Me.CcL2VOff_CmbBox.DropDownWidth = 50
        Me.CcL2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2VOff_CmbBox.FormattingEnabled = True
        Me.CcL2VOff_CmbBox.IntegralHeight = False
        Me.CcL2VOff_CmbBox.ItemHeight = 17
        Me.CcL2VOff_CmbBox.Location = New System.Drawing.Point(241, 77)
        Me.CcL2VOff_CmbBox.Name = "CcL2VOff_CmbBox"
        Me.CcL2VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL2VOff_CmbBox.TabIndex = 114
        Me.CcL2VOff_CmbBox.TabStop = False
        Me.CcL2VOff_CmbBox.Text = "0"
        'CcL3Ch_CmbBox
        Me.CcL3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3Ch_CmbBox.DropDownHeight = 155
        Me.CcL3Ch_CmbBox.DropDownWidth = 50
        Me.CcL3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3Ch_CmbBox.FormattingEnabled = True
        Me.CcL3Ch_CmbBox.IntegralHeight = False
        Me.CcL3Ch_CmbBox.ItemHeight = 17
        Me.CcL3Ch_CmbBox.Location = New System.Drawing.Point(74, 121)
        Me.CcL3Ch_CmbBox.Name = "CcL3Ch_CmbBox"
        Me.CcL3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL3Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL3Ch_CmbBox.TabIndex = 115
        Me.CcL3Ch_CmbBox.TabStop = False
        Me.CcL3Ch_CmbBox.Text = "1"
        'CcL6VOff_CmbBox
        Me.CcL6VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL6VOff_CmbBox.DropDownHeight = 155
        Me.CcL6VOff_CmbBox.DropDownWidth = 50
        Me.CcL6VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL6VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL6VOff_CmbBox.FormattingEnabled = True
        Me.CcL6VOff_CmbBox.IntegralHeight = False
        Me.CcL6VOff_CmbBox.ItemHeight = 17
        Me.CcL6VOff_CmbBox.Location = New System.Drawing.Point(241, 255)
        Me.CcL6VOff_CmbBox.Name = "CcL6VOff_CmbBox"
        Me.CcL6VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL6VOff_CmbBox.TabIndex = 130
        Me.CcL6VOff_CmbBox.TabStop = False
        Me.CcL6VOff_CmbBox.Text = "0"
        'CcL3Num_CmbBox
        Me.CcL3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3Num_CmbBox.DropDownHeight = 155
        Me.CcL3Num_CmbBox.DropDownWidth = 50
        Me.CcL3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3Num_CmbBox.FormattingEnabled = True
        Me.CcL3Num_CmbBox.IntegralHeight = False
        Me.CcL3Num_CmbBox.ItemHeight = 17
        Me.CcL3Num_CmbBox.Location = New System.Drawing.Point(129, 121)
        Me.CcL3Num_CmbBox.Name = "CcL3Num_CmbBox"
        Me.CcL3Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL3Num_CmbBox.TabIndex = 116
        Me.CcL3Num_CmbBox.TabStop = False
        Me.CcL3Num_CmbBox.Text = "OFF"
        'CcL6VOn_CmbBox
        Me.CcL6VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL6VOn_CmbBox.DropDownHeight = 155
        Me.CcL6VOn_CmbBox.DropDownWidth = 50
        Me.CcL6VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL6VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL6VOn_CmbBox.FormattingEnabled = True
        Me.CcL6VOn_CmbBox.IntegralHeight = False
        Me.CcL6VOn_CmbBox.ItemHeight = 17
        Me.CcL6VOn_CmbBox.Location = New System.Drawing.Point(185, 255)
        Me.CcL6VOn_CmbBox.Name = "CcL6VOn_CmbBox"
        Me.CcL6VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL6VOn_CmbBox.TabIndex = 129
        Me.CcL6VOn_CmbBox.TabStop = False
        Me.CcL6VOn_CmbBox.Text = "127"
        'CcL3VOn_CmbBox
        Me.CcL3VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3VOn_CmbBox.DropDownHeight = 155
        Me.CcL3VOn_CmbBox.DropDownWidth = 50
        Me.CcL3VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3VOn_CmbBox.FormattingEnabled = True
        Me.CcL3VOn_CmbBox.IntegralHeight = False
        Me.CcL3VOn_CmbBox.ItemHeight = 17
        Me.CcL3VOn_CmbBox.Location = New System.Drawing.Point(185, 121)
        Me.CcL3VOn_CmbBox.Name = "CcL3VOn_CmbBox"
        Me.CcL3VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL3VOn_CmbBox.TabIndex = 117
        Me.CcL3VOn_CmbBox.TabStop = False
        Me.CcL3VOn_CmbBox.Text = "127"
        'CcL6Num_CmbBox
        Me.CcL6Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL6Num_CmbBox.DropDownHeight = 155
        Me.CcL6Num_CmbBox.DropDownWidth = 50
        Me.CcL6Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL6Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL6Num_CmbBox.FormattingEnabled = True
        Me.CcL6Num_CmbBox.IntegralHeight = False
        Me.CcL6Num_CmbBox.ItemHeight = 17
        Me.CcL6Num_CmbBox.Location = New System.Drawing.Point(129, 255)
        Me.CcL6Num_CmbBox.Name = "CcL6Num_CmbBox"
        Me.CcL6Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL6Num_CmbBox.TabIndex = 128
        Me.CcL6Num_CmbBox.TabStop = False
        Me.CcL6Num_CmbBox.Text = "OFF"
        'CcL3VOff_CmbBox
        Me.CcL3VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3VOff_CmbBox.DropDownHeight = 155
        Me.CcL3VOff_CmbBox.DropDownWidth = 50
        Me.CcL3VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3VOff_CmbBox.FormattingEnabled = True
        Me.CcL3VOff_CmbBox.IntegralHeight = False
        Me.CcL3VOff_CmbBox.ItemHeight = 17
        Me.CcL3VOff_CmbBox.Location = New System.Drawing.Point(241, 121)
        Me.CcL3VOff_CmbBox.Name = "CcL3VOff_CmbBox"
        Me.CcL3VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL3VOff_CmbBox.TabIndex = 118
        Me.CcL3VOff_CmbBox.TabStop = False
        Me.CcL3VOff_CmbBox.Text = "0"
        'CcL6Ch_CmbBox
        Me.CcL6Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL6Ch_CmbBox.DropDownHeight = 155
        Me.CcL6Ch_CmbBox.DropDownWidth = 50
        Me.CcL6Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL6Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL6Ch_CmbBox.FormattingEnabled = True
        Me.CcL6Ch_CmbBox.IntegralHeight = False
        Me.CcL6Ch_CmbBox.ItemHeight = 17
        Me.CcL6Ch_CmbBox.Location = New System.Drawing.Point(74, 255)
        Me.CcL6Ch_CmbBox.Name = "CcL6Ch_CmbBox"
        Me.CcL6Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL6Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL6Ch_CmbBox.TabIndex = 127
        Me.CcL6Ch_CmbBox.TabStop = False
        Me.CcL6Ch_CmbBox.Text = "1"
        'CcL4Ch_CmbBox
        Me.CcL4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4Ch_CmbBox.DropDownHeight = 155
        Me.CcL4Ch_CmbBox.DropDownWidth = 50
        Me.CcL4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4Ch_CmbBox.FormattingEnabled = True
        Me.CcL4Ch_CmbBox.IntegralHeight = False
        Me.CcL4Ch_CmbBox.ItemHeight = 17
        Me.CcL4Ch_CmbBox.Location = New System.Drawing.Point(74, 166)
        Me.CcL4Ch_CmbBox.Name = "CcL4Ch_CmbBox"
        Me.CcL4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL4Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL4Ch_CmbBox.TabIndex = 119
        Me.CcL4Ch_CmbBox.TabStop = False
        Me.CcL4Ch_CmbBox.Text = "1"
        'CcL5VOff_CmbBox
        Me.CcL5VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5VOff_CmbBox.DropDownHeight = 155
        Me.CcL5VOff_CmbBox.DropDownWidth = 50
        Me.CcL5VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5VOff_CmbBox.FormattingEnabled = True
        Me.CcL5VOff_CmbBox.IntegralHeight = False
        Me.CcL5VOff_CmbBox.ItemHeight = 17
        Me.CcL5VOff_CmbBox.Location = New System.Drawing.Point(241, 210)
        Me.CcL5VOff_CmbBox.Name = "CcL5VOff_CmbBox"
        Me.CcL5VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL5VOff_CmbBox.TabIndex = 126
        Me.CcL5VOff_CmbBox.TabStop = False
        Me.CcL5VOff_CmbBox.Text = "0"
        'CcL4Num_CmbBox
        Me.CcL4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4Num_CmbBox.DropDownHeight = 155
        Me.CcL4Num_CmbBox.DropDownWidth = 50
        Me.CcL4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4Num_CmbBox.FormattingEnabled = True
        Me.CcL4Num_CmbBox.IntegralHeight = False
        Me.CcL4Num_CmbBox.ItemHeight = 17
        Me.CcL4Num_CmbBox.Location = New System.Drawing.Point(129, 166)
        Me.CcL4Num_CmbBox.Name = "CcL4Num_CmbBox"
        Me.CcL4Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL4Num_CmbBox.TabIndex = 120
        Me.CcL4Num_CmbBox.TabStop = False
        Me.CcL4Num_CmbBox.Text = "OFF"
        'CcL5VOn_CmbBox
        Me.CcL5VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5VOn_CmbBox.DropDownHeight = 155
        Me.CcL5VOn_CmbBox.DropDownWidth = 50
        Me.CcL5VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5VOn_CmbBox.FormattingEnabled = True
        Me.CcL5VOn_CmbBox.IntegralHeight = False
        Me.CcL5VOn_CmbBox.ItemHeight = 17
        Me.CcL5VOn_CmbBox.Location = New System.Drawing.Point(185, 210)
        Me.CcL5VOn_CmbBox.Name = "CcL5VOn_CmbBox"
        Me.CcL5VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL5VOn_CmbBox.TabIndex = 125
        Me.CcL5VOn_CmbBox.TabStop = False
        Me.CcL5VOn_CmbBox.Text = "127"
        'CcL4VOn_CmbBox
        Me.CcL4VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4VOn_CmbBox.DropDownHeight = 155
        Me.CcL4VOn_CmbBox.DropDownWidth = 50
        Me.CcL4VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4VOn_CmbBox.FormattingEnabled = True
        Me.CcL4VOn_CmbBox.IntegralHeight = False
        Me.CcL4VOn_CmbBox.ItemHeight = 17
        Me.CcL4VOn_CmbBox.Location = New System.Drawing.Point(185, 166)
        Me.CcL4VOn_CmbBox.Name = "CcL4VOn_CmbBox"
        Me.CcL4VOn_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL4VOn_CmbBox.TabIndex = 121
        Me.CcL4VOn_CmbBox.TabStop = False
        Me.CcL4VOn_CmbBox.Text = "127"
        'CcL5Num_CmbBox
        Me.CcL5Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5Num_CmbBox.DropDownHeight = 155
        Me.CcL5Num_CmbBox.DropDownWidth = 50
        Me.CcL5Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5Num_CmbBox.FormattingEnabled = True
        Me.CcL5Num_CmbBox.IntegralHeight = False
        Me.CcL5Num_CmbBox.ItemHeight = 17
        Me.CcL5Num_CmbBox.Location = New System.Drawing.Point(129, 210)
        Me.CcL5Num_CmbBox.Name = "CcL5Num_CmbBox"
        Me.CcL5Num_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL5Num_CmbBox.TabIndex = 124
        Me.CcL5Num_CmbBox.TabStop = False
        Me.CcL5Num_CmbBox.Text = "OFF"
        'CcL4VOff_CmbBox
        Me.CcL4VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4VOff_CmbBox.DropDownHeight = 155
        Me.CcL4VOff_CmbBox.DropDownWidth = 50
        Me.CcL4VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4VOff_CmbBox.FormattingEnabled = True
        Me.CcL4VOff_CmbBox.IntegralHeight = False
        Me.CcL4VOff_CmbBox.ItemHeight = 17
        Me.CcL4VOff_CmbBox.Location = New System.Drawing.Point(241, 166)
        Me.CcL4VOff_CmbBox.Name = "CcL4VOff_CmbBox"
        Me.CcL4VOff_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL4VOff_CmbBox.TabIndex = 122
        Me.CcL4VOff_CmbBox.TabStop = False
        Me.CcL4VOff_CmbBox.Text = "0"
        'CcL5Ch_CmbBox
        Me.CcL5Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5Ch_CmbBox.DropDownHeight = 155
        Me.CcL5Ch_CmbBox.DropDownWidth = 50
        Me.CcL5Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5Ch_CmbBox.FormattingEnabled = True
        Me.CcL5Ch_CmbBox.IntegralHeight = False
        Me.CcL5Ch_CmbBox.ItemHeight = 17
        Me.CcL5Ch_CmbBox.Location = New System.Drawing.Point(74, 210)
        Me.CcL5Ch_CmbBox.Name = "CcL5Ch_CmbBox"
        Me.CcL5Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL5Ch_CmbBox.Size = New System.Drawing.Size(47, 25)
        Me.CcL5Ch_CmbBox.TabIndex = 123
        Me.CcL5Ch_CmbBox.TabStop = False
        Me.CcL5Ch_CmbBox.Text = "1"
        'UtilityPanel
        Me.UtilityPanel.AutoSize = True
        Me.UtilityPanel.BackColor = System.Drawing.Color.Black
        Me.UtilityPanel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UtilityPanel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.UtilityPanel.Location = New System.Drawing.Point(656, 20)
        Me.UtilityPanel.Name = "UtilityPanel"
        Me.UtilityPanel.Size = New System.Drawing.Size(65, 20)
        Me.UtilityPanel.TabIndex = 58
        Me.UtilityPanel.Text = "UTILITY"
        'GlobalMidiPanel
        Me.GlobalMidiPanel.AutoSize = True
        Me.GlobalMidiPanel.BackColor = System.Drawing.Color.Black
        Me.GlobalMidiPanel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GlobalMidiPanel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.GlobalMidiPanel.Location = New System.Drawing.Point(37, 20)
        Me.GlobalMidiPanel.Name = "GlobalMidiPanel"
        Me.GlobalMidiPanel.Size = New System.Drawing.Size(109, 20)
        Me.GlobalMidiPanel.TabIndex = 57
        Me.GlobalMidiPanel.Text = "GLOBAL MIDI"
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Controls.Add(Me.Label136)
        Me.TabPage3.Controls.Add(Me.Label119)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(946, 589)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " SONG / SET "
        'Panel9
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.Label133)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Controls.Add(Me.Label130)
        Me.Panel9.Controls.Add(Me.Label131)
        Me.Panel9.Controls.Add(Me.List_AvSong)
        Me.Panel9.Controls.Add(Me.List_SongInSet)
        Me.Panel9.Controls.Add(Me.Label135)
        Me.Panel9.Controls.Add(Me.List_Set)
        Me.Panel9.Location = New System.Drawing.Point(31, 395)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(885, 180)
        Me.Panel9.TabIndex = 103
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label133.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(715, 11)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(79, 20)
        Me.Label133.TabIndex = 108
        Me.Label133.Text = "SET COPY"
        'Panel12
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.SetCopy_Btn)
        Me.Panel12.Controls.Add(Me.Label134)
        Me.Panel12.Controls.Add(Me.SetCopy_CmbBox)
        Me.Panel12.Location = New System.Drawing.Point(709, 35)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(149, 71)
        Me.Panel12.TabIndex = 107
        'SetCopy_Btn
        Me.SetCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.SetCopy_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SetCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.SetCopy_Btn.Location = New System.Drawing.Point(94, 26)
        Me.SetCopy_Btn.Name = "SetCopy_Btn"
        Me.SetCopy_Btn.Size = New System.Drawing.Size(43, 30)
        Me.SetCopy_Btn.TabIndex = 102
        Me.SetCopy_Btn.Text = "COPY"
        Me.SetCopy_Btn.UseVisualStyleBackColor = False
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Black
        Me.Label134.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(22, 5)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(65, 17)
        Me.Label134.TabIndex = 101
        Me.Label134.Text = "COPY TO"
        'SetCopy_CmbBox
        Me.SetCopy_CmbBox.BackColor = System.Drawing.Color.Black
        Me.SetCopy_CmbBox.DropDownHeight = 155
        Me.SetCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SetCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.SetCopy_CmbBox.FormattingEnabled = True
        Me.SetCopy_CmbBox.IntegralHeight = False
        Me.SetCopy_CmbBox.ItemHeight = 15
        Me.SetCopy_CmbBox.Location = New System.Drawing.Point(9, 29)
        Me.SetCopy_CmbBox.Name = "SetCopy_CmbBox"
        Me.SetCopy_CmbBox.Size = New System.Drawing.Size(80, 23)
        Me.SetCopy_CmbBox.TabIndex = 94
        Me.SetCopy_CmbBox.TabStop = False
        Me.SetCopy_CmbBox.Text = " SET01"
        'Label130
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(487, 11)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(147, 20)
        Me.Label130.TabIndex = 61
        Me.Label130.Text = "AVAILABLE SONGS"
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label131.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(257, 11)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(134, 20)
        Me.Label131.TabIndex = 101
        Me.Label131.Text = "SONG IN SETLIST"
        'List_AvSong
        Me.List_AvSong.BackColor = System.Drawing.Color.Black
        Me.List_AvSong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_AvSong.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_AvSong.ForeColor = System.Drawing.Color.White
        Me.List_AvSong.FormattingEnabled = True
        Me.List_AvSong.Location = New System.Drawing.Point(483, 36)
        Me.List_AvSong.Name = "List_AvSong"
        Me.List_AvSong.Size = New System.Drawing.Size(197, 106)
        Me.List_AvSong.TabIndex = 100
        'List_SongInSet
        Me.List_SongInSet.BackColor = System.Drawing.Color.Black
        Me.List_SongInSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_SongInSet.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_SongInSet.ForeColor = System.Drawing.Color.White
        Me.List_SongInSet.FormattingEnabled = True
        Me.List_SongInSet.Location = New System.Drawing.Point(254, 36)
        Me.List_SongInSet.Name = "List_SongInSet"
    End Sub
End Class
