Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Bunch of CC Stuff"
    '======================================================================================
    'BEGIN CC STUFF
    '======================================================================================

    Friend WithEvents CcF1VOn_CmbBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause naming one binds to
    ''' whatever control the field currently holds. Assigning a different control moves those
    ''' handlers to it and detaches them from the old one. Until a control is assigned the field is
    ''' Nothing, so reading a property such as SelectedItem before then throws.
    ''' </summary>
    Friend WithEvents CcF1VOff_CmbBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Renaming one of these fields means renaming it in every Handles clause that names it, or the
    ''' build fails.
    ''' </summary>
    Friend WithEvents CcF2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these boxes, not just this
    ''' form.
    ''' </summary>
    Friend WithEvents CcVLCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents CcORCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2Num_CmbBox As System.Windows.Forms.ComboBox

    '======================================================================================
    'END CC STUFF
    '======================================================================================
#End Region

End Class
