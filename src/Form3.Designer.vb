<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.UpdateProgressBar = New System.Windows.Forms.ProgressBar()
        Me.UpdateDump_Btn = New System.Windows.Forms.Button()
        Me.UpdateCancel_Btn = New System.Windows.Forms.Button()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Percent_Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label170.Location = New System.Drawing.Point(195, 40)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(219, 30)
        Me.Label170.TabIndex = 1
        Me.Label170.Text = "Firmware  Update !!!"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label172.Location = New System.Drawing.Point(29, 133)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(528, 20)
        Me.Label172.TabIndex = 104
        Me.Label172.Text = "2. Plug in power while holding the BANK▼ and BANK▲ switches down. "
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label171.Location = New System.Drawing.Point(29, 99)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(520, 20)
        Me.Label171.TabIndex = 103
        Me.Label171.Text = "1. Connect the output of your MIDI interface to MIDI IN on the SELVONEX-LE."
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Black
        Me.Label173.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Silver
        Me.Label173.Location = New System.Drawing.Point(106, 229)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(259, 15)
        Me.Label173.TabIndex = 105
        Me.Label173.Text = "The firmware has been successfully loaded."
        '
        'UpdateProgressBar
        '
        Me.UpdateProgressBar.Location = New System.Drawing.Point(33, 189)
        Me.UpdateProgressBar.Name = "UpdateProgressBar"
        Me.UpdateProgressBar.Size = New System.Drawing.Size(374, 25)
        Me.UpdateProgressBar.TabIndex = 106
        '
        'UpdateDump_Btn
        '
        Me.UpdateDump_Btn.BackColor = System.Drawing.Color.Silver
        Me.UpdateDump_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.UpdateDump_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UpdateDump_Btn.ForeColor = System.Drawing.Color.Black
        Me.UpdateDump_Btn.Location = New System.Drawing.Point(429, 187)
        Me.UpdateDump_Btn.Name = "UpdateDump_Btn"
        Me.UpdateDump_Btn.Size = New System.Drawing.Size(55, 28)
        Me.UpdateDump_Btn.TabIndex = 107
        Me.UpdateDump_Btn.Text = "UPDATE"
        Me.UpdateDump_Btn.UseVisualStyleBackColor = False
        '
        'UpdateCancel_Btn
        '
        Me.UpdateCancel_Btn.BackColor = System.Drawing.Color.Silver
        Me.UpdateCancel_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.UpdateCancel_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UpdateCancel_Btn.ForeColor = System.Drawing.Color.Black
        Me.UpdateCancel_Btn.Location = New System.Drawing.Point(497, 187)
        Me.UpdateCancel_Btn.Name = "UpdateCancel_Btn"
        Me.UpdateCancel_Btn.Size = New System.Drawing.Size(55, 28)
        Me.UpdateCancel_Btn.TabIndex = 108
        Me.UpdateCancel_Btn.Text = "CANCEL"
        Me.UpdateCancel_Btn.UseVisualStyleBackColor = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'Percent_Label
        '
        Me.Percent_Label.AutoSize = True
        Me.Percent_Label.BackColor = System.Drawing.Color.Black
        Me.Percent_Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Percent_Label.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Percent_Label.Location = New System.Drawing.Point(373, 228)
        Me.Percent_Label.Name = "Percent_Label"
        Me.Percent_Label.Size = New System.Drawing.Size(0, 15)
        Me.Percent_Label.TabIndex = 109
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(586, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.Percent_Label)
        Me.Controls.Add(Me.UpdateCancel_Btn)
        Me.Controls.Add(Me.UpdateDump_Btn)
        Me.Controls.Add(Me.UpdateProgressBar)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label170)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(602, 322)
        Me.MinimumSize = New System.Drawing.Size(602, 322)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Firmware ..."
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents UpdateProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents UpdateDump_Btn As System.Windows.Forms.Button
    Friend WithEvents UpdateCancel_Btn As System.Windows.Forms.Button
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Percent_Label As System.Windows.Forms.Label
End Class
