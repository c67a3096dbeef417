''' <summary>
''' Text box for the text of an SMS. The designers set MaxLength, Multiline and ScrollBars.
''' </summary>
Public Class SmsTextbox
    Inherits TextBox
End Class
