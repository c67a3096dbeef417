''' <summary>
''' Check box shown as a button (the designers set Appearance.Button and FlatStyle.Flat), used
''' for the side menu and for the read and write buttons.
''' </summary>
Public Class ImageButton
    Inherits CheckBox
End Class
