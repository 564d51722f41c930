Partial Class Form1

    '참고: 다음 프로시저는 Windows 폼 디자이너에 필요합니다.
    '수정하려면 Windows 폼 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.List_SongInSet.Size = New System.Drawing.Size(197, 106)
        Me.List_SongInSet.TabIndex = 99
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label135.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(30, 11)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(72, 20)
        Me.Label135.TabIndex = 60
        Me.Label135.Text = "SETLISTS"
        '
        'List_Set
        '
        Me.List_Set.BackColor = System.Drawing.Color.Black
        Me.List_Set.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Set.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Set.ForeColor = System.Drawing.Color.White
        Me.List_Set.FormattingEnabled = True
        Me.List_Set.Location = New System.Drawing.Point(26, 36)
        Me.List_Set.Name = "List_Set"
        Me.List_Set.Size = New System.Drawing.Size(197, 106)
        Me.List_Set.TabIndex = 59
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label121)
        Me.Panel6.Controls.Add(Me.Panel11)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.Label124)
        Me.Panel6.Controls.Add(Me.List_PresetInSong)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.List_AvPreset)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Label120)
        Me.Panel6.Controls.Add(Me.List_Song)
        Me.Panel6.Location = New System.Drawing.Point(31, 46)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(885, 303)
        Me.Panel6.TabIndex = 60
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(715, 187)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(97, 20)
        Me.Label121.TabIndex = 106
        Me.Label121.Text = "SONG COPY"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.SongCopy_Btn)
        Me.Panel11.Controls.Add(Me.Label132)
        Me.Panel11.Controls.Add(Me.SongCopy_CmbBox)
        Me.Panel11.Location = New System.Drawing.Point(709, 210)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(149, 71)
        Me.Panel11.TabIndex = 105
        '
        'SongCopy_Btn
        '
        Me.SongCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.SongCopy_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SongCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SongCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.SongCopy_Btn.Location = New System.Drawing.Point(94, 26)
        Me.SongCopy_Btn.Name = "SongCopy_Btn"
        Me.SongCopy_Btn.Size = New System.Drawing.Size(43, 30)
        Me.SongCopy_Btn.TabIndex = 102
        Me.SongCopy_Btn.Text = "COPY"
        Me.SongCopy_Btn.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Black
        Me.Label132.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(22, 5)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(65, 17)
        Me.Label132.TabIndex = 101
        Me.Label132.Text = "COPY TO"
        '
        'SongCopy_CmbBox
        '
        Me.SongCopy_CmbBox.BackColor = System.Drawing.Color.Black
        Me.SongCopy_CmbBox.DropDownHeight = 155
        Me.SongCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SongCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SongCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.SongCopy_CmbBox.FormattingEnabled = True
        Me.SongCopy_CmbBox.IntegralHeight = False
        Me.SongCopy_CmbBox.ItemHeight = 15
        Me.SongCopy_CmbBox.Location = New System.Drawing.Point(9, 29)
        Me.SongCopy_CmbBox.Name = "SongCopy_CmbBox"
        Me.SongCopy_CmbBox.Size = New System.Drawing.Size(80, 23)
        Me.SongCopy_CmbBox.TabIndex = 94
        Me.SongCopy_CmbBox.TabStop = False
        Me.SongCopy_CmbBox.Text = " SONG01"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label127.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(709, 108)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(169, 20)
        Me.Label127.TabIndex = 63
        Me.Label127.Text = "PRESET BPM IN SONG"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label126.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(713, 11)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 20)
        Me.Label126.TabIndex = 62
        Me.Label126.Text = "SONG TITLE"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label125.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(487, 11)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(156, 20)
        Me.Label125.TabIndex = 61
        Me.Label125.Text = "AVAILABLE PRESETS"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label124.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(257, 11)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(131, 20)
        Me.Label124.TabIndex = 101
        Me.Label124.Text = "PRESET IN SONG"
        '
        'List_PresetInSong
        '
        Me.List_PresetInSong.BackColor = System.Drawing.Color.Black
        Me.List_PresetInSong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_PresetInSong.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_PresetInSong.ForeColor = System.Drawing.Color.White
        Me.List_PresetInSong.FormattingEnabled = True
        Me.List_PresetInSong.Location = New System.Drawing.Point(254, 36)
        Me.List_PresetInSong.Name = "List_PresetInSong"
        Me.List_PresetInSong.Size = New System.Drawing.Size(197, 236)
        Me.List_PresetInSong.TabIndex = 99
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label122)
        Me.Panel8.Controls.Add(Me.BpmSBpm_CmbBox)
        Me.Panel8.Location = New System.Drawing.Point(709, 133)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(149, 48)
        Me.Panel8.TabIndex = 98
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Black
        Me.Label122.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(22, 13)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(45, 17)
        Me.Label122.TabIndex = 102
        Me.Label122.Text = "BPM :"
        '
        'BpmSBpm_CmbBox
        '
        Me.BpmSBpm_CmbBox.BackColor = System.Drawing.Color.Black
        Me.BpmSBpm_CmbBox.DropDownHeight = 155
        Me.BpmSBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmSBpm_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmSBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmSBpm_CmbBox.FormattingEnabled = True
        Me.BpmSBpm_CmbBox.IntegralHeight = False
        Me.BpmSBpm_CmbBox.Location = New System.Drawing.Point(69, 11)
        Me.BpmSBpm_CmbBox.Name = "BpmSBpm_CmbBox"
        Me.BpmSBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmSBpm_CmbBox.Size = New System.Drawing.Size(52, 23)
        Me.BpmSBpm_CmbBox.TabIndex = 99
        Me.BpmSBpm_CmbBox.TabStop = False
        Me.BpmSBpm_CmbBox.Text = "120"
        '
        'List_AvPreset
        '
        Me.List_AvPreset.BackColor = System.Drawing.Color.Black
        Me.List_AvPreset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_AvPreset.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_AvPreset.ForeColor = System.Drawing.Color.White
        Me.List_AvPreset.FormattingEnabled = True
        Me.List_AvPreset.Location = New System.Drawing.Point(483, 36)
        Me.List_AvPreset.Name = "List_AvPreset"
        Me.List_AvPreset.Size = New System.Drawing.Size(197, 236)
        Me.List_AvPreset.TabIndex = 100
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.TxtSongTitle)
        Me.Panel7.Controls.Add(Me.SongTitleNumber)
        Me.Panel7.Location = New System.Drawing.Point(709, 36)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(149, 65)
        Me.Panel7.TabIndex = 62
        '
        'TxtSongTitle
        '
        Me.TxtSongTitle.BackColor = System.Drawing.Color.Black
        Me.TxtSongTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSongTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TxtSongTitle.ForeColor = System.Drawing.Color.White
        Me.TxtSongTitle.Location = New System.Drawing.Point(9, 11)
        Me.TxtSongTitle.MaxLength = 12
        Me.TxtSongTitle.Name = "TxtSongTitle"
        Me.TxtSongTitle.Size = New System.Drawing.Size(129, 25)
        Me.TxtSongTitle.TabIndex = 0
        Me.TxtSongTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SongTitleNumber
        '
        Me.SongTitleNumber.AutoSize = True
        Me.SongTitleNumber.BackColor = System.Drawing.Color.Black
        Me.SongTitleNumber.ForeColor = System.Drawing.Color.White
        Me.SongTitleNumber.Location = New System.Drawing.Point(56, 42)
        Me.SongTitleNumber.Name = "SongTitleNumber"
        Me.SongTitleNumber.Size = New System.Drawing.Size(38, 17)
        Me.SongTitleNumber.TabIndex = 57
        Me.SongTitleNumber.Text = "0/16"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(30, 11)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(95, 20)
        Me.Label120.TabIndex = 60
        Me.Label120.Text = "SONG LISTS"
        '
        'List_Song
        '
        Me.List_Song.BackColor = System.Drawing.Color.Black
        Me.List_Song.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Song.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Song.ForeColor = System.Drawing.Color.White
        Me.List_Song.FormattingEnabled = True
        Me.List_Song.Location = New System.Drawing.Point(26, 36)
        Me.List_Song.Name = "List_Song"
        Me.List_Song.Size = New System.Drawing.Size(197, 236)
        Me.List_Song.TabIndex = 59
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Black
        Me.Label136.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label136.Location = New System.Drawing.Point(37, 367)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(165, 20)
        Me.Label136.TabIndex = 102
        Me.Label136.Text = "CREATE/EDIT SETLIST"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Black
        Me.Label119.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label119.Location = New System.Drawing.Point(37, 20)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(153, 20)
        Me.Label119.TabIndex = 58
        Me.Label119.Text = "CREATE/EDIT SONG"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.Label147)
        Me.TabPage5.Controls.Add(Me.Label146)
        Me.TabPage5.Controls.Add(Me.RichTextBox4)
        Me.TabPage5.Controls.Add(Me.RichTextBox1)
        Me.TabPage5.Controls.Add(Me.RichTextBox3)
        Me.TabPage5.Controls.Add(Me.RichTextBox2)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(946, 589)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = " TEST MODE "
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(158, 459)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(49, 17)
        Me.Label147.TabIndex = 32
        Me.Label147.Text = "ROW="
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(87, 459)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(45, 17)
        Me.Label146.TabIndex = 31
        Me.Label146.Text = "LINE="
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.Black
        Me.RichTextBox4.ForeColor = System.Drawing.Color.White
        Me.RichTextBox4.Location = New System.Drawing.Point(75, 387)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(757, 39)
        Me.RichTextBox4.TabIndex = 30
        Me.RichTextBox4.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(75, 76)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(798, 162)
        Me.RichTextBox1.TabIndex = 29
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.Black
        Me.RichTextBox3.ForeColor = System.Drawing.Color.White
        Me.RichTextBox3.Location = New System.Drawing.Point(75, 319)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(757, 39)
        Me.RichTextBox3.TabIndex = 28
        Me.RichTextBox3.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Black
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(75, 263)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(757, 39)
        Me.RichTextBox2.TabIndex = 27
        Me.RichTextBox2.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(189, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 33)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "CHECK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(51, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(118, 25)
        Me.TextBox1.TabIndex = 0
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label137.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(524, 7)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 15)
        Me.Label137.TabIndex = 14
        Me.Label137.Text = " MIDI IN : "
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label138.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(740, 7)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(67, 15)
        Me.Label138.TabIndex = 15
        Me.Label138.Text = "MIDI OUT :"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(968, 509)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(429, 3)
        Me.ProgressBar4.TabIndex = 108
        '
        'UtilFs3_CmbBox
        '
        Me.UtilFs3_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs3_CmbBox.DropDownHeight = 155
        Me.UtilFs3_CmbBox.DropDownWidth = 120
        Me.UtilFs3_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs3_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs3_CmbBox.FormattingEnabled = True
        Me.UtilFs3_CmbBox.IntegralHeight = False
        Me.UtilFs3_CmbBox.ItemHeight = 13
        Me.UtilFs3_CmbBox.Location = New System.Drawing.Point(23, 374)
        Me.UtilFs3_CmbBox.Name = "UtilFs3_CmbBox"
        Me.UtilFs3_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs3_CmbBox.Size = New System.Drawing.Size(120, 21)
        Me.UtilFs3_CmbBox.TabIndex = 207
        Me.UtilFs3_CmbBox.TabStop = False
        Me.UtilFs3_CmbBox.Text = "LATCHED"
        '
        'Timer9
        '
        Me.Timer9.Interval = 300
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(968, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(700, 400)
        Me.PictureBox2.TabIndex = 105
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(500, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(455, 27)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(641, 125)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 28)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(590, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "DOUBLE-CLICK"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(590, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 109
        Me.Label10.Text = "DOUBLE-CLICK"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(972, 674)
        Me.Controls.Add(Me.ProgressBar4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MOUTComboBox)
        Me.Controls.Add(Me.MINComboBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(988, 712)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SELVONEX LE Editor V1.41"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.Order0800_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0801_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0802_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guitar_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0802_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0801_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0800_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0702_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0702_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0701_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0701_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0700_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0700_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0602_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0602_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0601_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0601_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0600_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0600_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0502_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0502_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0501_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0501_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0500_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0500_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0402_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0402_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0401_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0401_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0400_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0400_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0302_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0302_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0301_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0301_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0300_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0300_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0202_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0202_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0201_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0201_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0200_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0200_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0102_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0102_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0101_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0101_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0100_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0100_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0002_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0002_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0001_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0001_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order0000_PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Signal0000_PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PresetXpdlPanel.ResumeLayout(False)
        Me.PresetXpdlPanel.PerformLayout()
        Me.PresetBpmPanel.ResumeLayout(False)
        Me.PresetBpmPanel.PerformLayout()
        Me.PCcTabControl.ResumeLayout(False)
        Me.PcTabPage.ResumeLayout(False)
        Me.PcTabPage.PerformLayout()
        Me.CcTabPage.ResumeLayout(False)
        Me.CcTabPage.PerformLayout()
        Me.PresetTitlePanel.ResumeLayout(False)
        Me.PresetTitlePanel.PerformLayout()
        Me.PresetIaPanel.ResumeLayout(False)
        Me.PresetIaPanel.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
