<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.LoadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.LoadCancel_Btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label176.Location = New System.Drawing.Point(109, 23)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(164, 30)
        Me.Label176.TabIndex = 3
        Me.Label176.Text = "Please, Wait !!!"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("맑은 고딕", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label177.Location = New System.Drawing.Point(89, 63)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(196, 23)
        Me.Label177.TabIndex = 4
        Me.Label177.Text = "Data is being received."
        '
        'LoadProgressBar
        '
        Me.LoadProgressBar.Location = New System.Drawing.Point(28, 117)
        Me.LoadProgressBar.Name = "LoadProgressBar"
        Me.LoadProgressBar.Size = New System.Drawing.Size(234, 23)
        Me.LoadProgressBar.TabIndex = 5
        '
        'LoadCancel_Btn
        '
        Me.LoadCancel_Btn.BackColor = System.Drawing.Color.Silver
        Me.LoadCancel_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LoadCancel_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LoadCancel_Btn.ForeColor = System.Drawing.Color.Black
        Me.LoadCancel_Btn.Location = New System.Drawing.Point(288, 116)
        Me.LoadCancel_Btn.Name = "LoadCancel_Btn"
        Me.LoadCancel_Btn.Size = New System.Drawing.Size(64, 26)
        Me.LoadCancel_Btn.TabIndex = 102
        Me.LoadCancel_Btn.Text = "CANCEL"
        Me.LoadCancel_Btn.UseVisualStyleBackColor = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(384, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.LoadCancel_Btn)
        Me.Controls.Add(Me.LoadProgressBar)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label176)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 230)
        Me.MinimumSize = New System.Drawing.Size(400, 230)
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATA Load ..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents LoadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents LoadCancel_Btn As System.Windows.Forms.Button
End Class
