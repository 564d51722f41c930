''' <summary>
''' The check box of the 18 IA switches on the PRESET SETTING tab.
''' </summary>
Public Class newCheckBox
    Inherits CheckBox

End Class
