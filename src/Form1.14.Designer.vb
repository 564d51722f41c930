Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateFirmwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents UtilFs3_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Order0800_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0801_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0802_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As Label
    Friend WithEvents CcMTCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents UtilGroupSelect_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
