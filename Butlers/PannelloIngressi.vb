''' <summary>
''' Exposes the settings of two inputs (SMS delay and open/close message texts) as properties that
''' read and write the panel's own controls. The indexed _Language setter records the model number
''' in Modello, which _TMODE then reads, so _Language should be set before _TMODE. Model 0 shows
''' Panel3 and lets _TMODE enable or disable Panel1. Model 1 hides Panel1 outright.
''' </summary>
Public Class PannelloIngressi

    Private Modello As Integer

    Default Public WriteOnly Property _Language(ByVal model As Integer) As System.Resources.ResourceManager
        Set(ByVal value As System.Resources.ResourceManager)
            ' Modello is stored even when value is Nothing, so _TMODE still sees the model when no
            ' labels are applied.
            Modello = model
            If value IsNot Nothing Then
                If model = 0 Then
                    Me.Panel3.Visible = True
                Else
                    Me.Panel3.Visible = False
                End If
                ' Each input's title is the shared resource string with the input number appended,
                ' then upper-cased.
                Me.boxInput1.Text = UCase(value.GetString("String501") + "1")
                Me.boxInput2.Text = UCase(value.GetString("String501") + "2")
                Me.In1closed.Text = value.GetString("String502")
                Me.In2closed.Text = value.GetString("String502")
                Me.In1opened.Text = value.GetString("String503")
                Me.In2opened.Text = value.GetString("String503")
                Me.In1delay.Text = value.GetString("String504")
                Me.In2delay.Text = value.GetString("String504")
            End If
        End Set
    End Property


    Public WriteOnly Property _TMODE() As Integer
        Set(ByVal value As Integer)
            If Modello = 0 Then
                Select Case value
                    ' Modes 0 and 1 enable Panel1. Any other mode disables it and empties input
                    ' 1's texts, so _INPUT1_TEXT_OPEN and _INPUT1_TEXT_CLOSE then return empty
                    ' strings.
                    Case 0, 1
                        Me.Panel1.Enabled = True
                    Case Else
                        Me.Panel1.Enabled = False
                        Me.Sms1close.Clear()
                        Me.Sms1open.Clear()
                End Select
            Else
                ' Models other than 0 and 1 leave Panel1 unchanged.
                If Modello = 1 Then
                    Me.Panel1.Visible = False
                    Me.Sms1close.Clear()
                    Me.Sms1open.Clear()
                End If
            End If
        End Set
    End Property

    Public Property _INPUT1_SMS_DELAY() As Single
        Get
            Return Me.NumericIn1delay.Value
        End Get
        Set(ByVal value As Single)
            ' NumericUpDown throws when Value leaves Minimum..Maximum, so an out-of-range delay is
            ' replaced by 2 instead. The getter converts the Decimal value back to Single.
            If value <= Me.NumericIn1delay.Maximum And value >= Me.NumericIn1delay.Minimum Then
                Me.NumericIn1delay.Value = value

            Else
                Me.NumericIn1delay.Value = 2

            End If
        End Set
    End Property

    Public Property _INPUT2_SMS_DELAY() As Single
        Get
            Return Me.NumericIn2delay.Value
        End Get
        Set(ByVal value As Single)
            ' Same range rule as input 1: an out-of-range delay falls back to 2.
            If value <= Me.NumericIn2delay.Maximum And value >= Me.NumericIn2delay.Minimum Then
                Me.NumericIn2delay.Value = value

            Else
                Me.NumericIn2delay.Value = 2

            End If
        End Set
    End Property
    ''' <summary>
    ''' The four text properties pass straight through to the text boxes, with no validation or
    ''' trimming.
    ''' </summary>
    Public Property _INPUT1_TEXT_OPEN() As String
        Get
            Return Me.Sms1open.Text
        End Get
        Set(ByVal value As String)
            Me.Sms1open.Text = value
        End Set
    End Property
    Public Property _INPUT1_TEXT_CLOSE() As String
        Get
            Return Me.Sms1close.Text
        End Get
        Set(ByVal value As String)
            Me.Sms1close.Text = value
        End Set
    End Property
    Public Property _INPUT2_TEXT_OPEN() As String
        Get
            Return Me.Sms2open.Text
        End Get
        Set(ByVal value As String)
            Me.Sms2open.Text = value
        End Set
    End Property
    Public Property _INPUT2_TEXT_CLOSE() As String
        Get
            Return Me.Sms2close.Text
        End Get
        Set(ByVal value As String)
            Me.Sms2close.Text = value
        End Set
    End Property
End Class
