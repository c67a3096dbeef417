''' <summary>
''' NumericUpDown whose value the mouse wheel does not change, so scrolling a panel over it
''' cannot alter a setting by accident.
''' </summary>
Public Class NoWheelNumericUpDown
    Inherits NumericUpDown

    Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
        ' The base call is what changes the value, so it is skipped.
        Dim he As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If he IsNot Nothing Then he.Handled = True
    End Sub
End Class
