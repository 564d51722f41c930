<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.DumpProgressBar = New System.Windows.Forms.ProgressBar()
        Me.DumpCancel_Btn = New System.Windows.Forms.Button()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("맑은 고딕", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label175.Location = New System.Drawing.Point(74, 63)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(225, 23)
        Me.Label175.TabIndex = 3
        Me.Label175.Text = "Data is being transmitted."
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label174.Location = New System.Drawing.Point(109, 23)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(164, 30)
        Me.Label174.TabIndex = 2
        Me.Label174.Text = "Please, Wait !!!"
        '
        'DumpProgressBar
        '
        Me.DumpProgressBar.Location = New System.Drawing.Point(28, 117)
        Me.DumpProgressBar.Name = "DumpProgressBar"
        Me.DumpProgressBar.Size = New System.Drawing.Size(234, 23)
        Me.DumpProgressBar.TabIndex = 4
        '
        'DumpCancel_Btn
        '
        Me.DumpCancel_Btn.BackColor = System.Drawing.Color.Silver
        Me.DumpCancel_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DumpCancel_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DumpCancel_Btn.ForeColor = System.Drawing.Color.Black
        Me.DumpCancel_Btn.Location = New System.Drawing.Point(288, 116)
        Me.DumpCancel_Btn.Name = "DumpCancel_Btn"
        Me.DumpCancel_Btn.Size = New System.Drawing.Size(64, 26)
        Me.DumpCancel_Btn.TabIndex = 101
        Me.DumpCancel_Btn.Text = "CANCEL"
        Me.DumpCancel_Btn.UseVisualStyleBackColor = False
        '
        'Timer6
        '
        Me.Timer6.Interval = 500
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(384, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.DumpCancel_Btn)
        Me.Controls.Add(Me.DumpProgressBar)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label174)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 230)
        Me.MinimumSize = New System.Drawing.Size(400, 230)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATA Dump ..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents DumpProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents DumpCancel_Btn As System.Windows.Forms.Button
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
End Class
