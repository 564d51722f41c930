Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CcL2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents MidiOutThru_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents CcC5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1Num_CmbBox As System.Windows.Forms.ComboBox
End Class
