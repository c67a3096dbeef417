''' <summary>
''' Lets the user choose one of four credit modes with radio buttons and enter a number and a
''' message, exposing the mode and both texts as properties. Each button's CheckedChanged handler
''' shows or hides the number and text inputs for its mode and clears both boxes, so every mode
''' change discards typed values. LINGUA loads all captions from a resource manager and keeps the
''' two alternative number-label captions in fields for the handlers to reuse. Mode 0 hides all
''' input, modes 1 and 2 show only the number box, and mode 3 shows both boxes.
''' </summary>
Public Class PannelloCredito

    ''' <summary>
    ''' Number-label caption for mode 1; stays Nothing until LINGUA runs.
    ''' </summary>
    Private strcomando As String
    ''' <summary>
    ''' Number-label caption for modes 0, 2 and 3; stays Nothing until LINGUA runs.
    ''' </summary>
    Private strnumero As String

    ''' <summary>
    ''' Checking the first button here raises its handler if it was not already checked, so the
    ''' panel starts in mode 0 with its inputs hidden.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RadioButton1.Checked = True
    End Sub

    ''' <summary>
    ''' Any value outside 0–3 selects mode 0, and the getter also returns 0 if no button is checked;
    ''' changing the mode clears both text boxes through the handlers.
    ''' </summary>
    Public Property _CMODE As Int16
        Set(value As Int16)
            Select Case value
                Case 0
                    RadioButton1.Checked = True
                Case 1
                    RadioButton2.Checked = True
                Case 2
                    RadioButton3.Checked = True
                Case 3
                    RadioButton4.Checked = True
                Case Else
                    RadioButton1.Checked = True
            End Select
        End Set
        Get
            If RadioButton1.Checked Then Return 0
            If RadioButton2.Checked Then Return 1
            If RadioButton3.Checked Then Return 2
            If RadioButton4.Checked Then Return 3
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' A value set here is kept even while the box is hidden, but a later mode change clears it, so
    ''' set the mode first.
    ''' </summary>
    Public Property _TEXT_NUMBER As String
        Set(value As String)
            Me.TextBoxCreditNum.Text = value
        End Set
        Get
            Return Me.TextBoxCreditNum.Text
        End Get
    End Property

    ''' <summary>
    ''' The text box is visible only in mode 3.
    ''' </summary>
    Public Property _TEXT_SMS As String
        Set(value As String)
            Me.TextBoxCreditText.Text = value
        End Set
        Get
            Return Me.TextBoxCreditText.Text
        End Get
    End Property
    Public Sub LINGUA(value As Resources.ResourceManager)
        Me.LabelMain.Text = value.GetString("String401")
        Me.Label1.Text = value.GetString("String402")
        Me.RadioButton1.Text = value.GetString("String403")
        Me.RadioButton2.Text = value.GetString("String404")
        Me.RadioButton3.Text = value.GetString("String405")
        Me.RadioButton4.Text = value.GetString("String406")
        Me.labelcredit.Text = value.GetString("String407")
        ' The mode handlers copy strnumero or strcomando into Labelnumber; the caption of the mode
        ' shown is set here too.
        strnumero = value.GetString("String408")
        Me.labeltext.Text = value.GetString("String409")
        strcomando = value.GetString("String410")
        ' The handlers run only on a change, so the current mode's caption is set here; for
        ' example, with mode 1 checked the label shows strcomando.
        Me.Labelnumber.Text = If(RadioButton2.Checked, strcomando, strnumero)
    End Sub

    ''' <summary>
    ''' The handlers run on unchecking as well as checking and ignore Checked, so both boxes are
    ''' cleared either way.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Labelnumber.Visible = False
        Me.TextBoxCreditNum.Visible = False
        Me.labeltext.Visible = False
        Me.TextBoxCreditText.Visible = False
        Me.TextBoxCreditNum.Clear()
        Me.TextBoxCreditText.Clear()
        Me.Labelnumber.Text = strnumero
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Labelnumber.Visible = True
        Me.TextBoxCreditNum.Visible = True
        Me.labeltext.Visible = False
        Me.TextBoxCreditText.Visible = False
        Me.TextBoxCreditNum.Clear()
        Me.TextBoxCreditText.Clear()
        Me.Labelnumber.Text = strcomando
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Me.Labelnumber.Visible = True
        Me.TextBoxCreditNum.Visible = True
        Me.labeltext.Visible = False
        Me.TextBoxCreditText.Visible = False
        Me.TextBoxCreditNum.Clear()
        Me.TextBoxCreditText.Clear()
        Me.Labelnumber.Text = strnumero
    End Sub


    Private Sub RadioButton4_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Me.Labelnumber.Visible = True
        Me.TextBoxCreditNum.Visible = True
        Me.labeltext.Visible = True
        Me.TextBoxCreditText.Visible = True
        Me.TextBoxCreditNum.Clear()
        Me.TextBoxCreditText.Clear()
        Me.Labelnumber.Text = strnumero
    End Sub
End Class
