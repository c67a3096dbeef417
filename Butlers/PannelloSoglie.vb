''' <summary>
''' Provides a panel for two temperature alarms. Each alarm has an enable checkbox, a threshold
''' field, a hysteresis field and two SMS text boxes, one for rising above the band and one for
''' falling below it. Any user edit raises Modified so the host can react. Numeric changes first
''' pass through calcolosoglie, which writes the upper (threshold + hysteresis) and lower (threshold
''' − hysteresis) trip temperatures into the labels. The host should call _Setlanguages so the text
''' templates and captions come from resources. Thresholds and hystereses are exchanged with the
''' host in tenths of a degree.
''' </summary>
Public Class PannelloSoglie
    'Controllo per settare le soglie degli alarm in grafico.
    'allarm 1, allarm 2
    Public Event Modified(ByVal sender As Object, ByVal e As System.EventArgs) 'l'utente ha inserito un valore 

    Private Lng As System.Resources.ResourceManager

    ''' <summary>
    ''' Fills the trip labels once at load, from the values set in the designer, so they show
    ''' numbers before the user changes anything.
    ''' </summary>
    Private Sub PannelloSoglie_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        calcolosoglie()
    End Sub

    ''' <summary>
    ''' Enables the alarm 1 panels and numeric fields only while the box is checked, then raises
    ''' Modified. The handler also runs when _AbilitaSoglia1 changes Checked in code, because
    ''' CheckedChanged fires on any change of the value.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            PanelAdvanced3.Enabled = True
            PanelAdvanced4.Enabled = True
            NumericThreshold1.Enabled = True
            NumericHyst1.Enabled = True
        Else
            PanelAdvanced3.Enabled = False
            PanelAdvanced4.Enabled = False
            NumericThreshold1.Enabled = False
            NumericHyst1.Enabled = False
        End If
        RaiseEvent Modified(sender, e)
    End Sub

    ''' <summary>
    ''' Mirrors the alarm 1 handler for alarm 2's panels and fields.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            PanelAdvanced5.Enabled = True
            PanelAdvanced6.Enabled = True
            NumericThreshold2.Enabled = True
            NumericHyst2.Enabled = True
        Else
            PanelAdvanced5.Enabled = False
            PanelAdvanced6.Enabled = False
            NumericThreshold2.Enabled = False
            NumericHyst2.Enabled = False
        End If
        RaiseEvent Modified(sender, e)
    End Sub

    ''' <summary>
    ''' Computes each alarm's band from the current values. For example, threshold 25 and hysteresis
    ''' 2 give "exceeds 27" and "below 23". The Decimal results are converted to Single before
    ''' formatting.
    ''' </summary>
    Private Sub calcolosoglie()
        Try
            Dim maxT1 As Single = Convert.ToSingle(NumericThreshold1.Value + NumericHyst1.Value)
            Dim minT1 As Single = Convert.ToSingle(NumericThreshold1.Value - NumericHyst1.Value)
            Dim maxT2 As Single = Convert.ToSingle(NumericThreshold2.Value + NumericHyst2.Value)
            Dim minT2 As Single = Convert.ToSingle(NumericThreshold2.Value - NumericHyst2.Value)

            ' TextAbove and TextBelow must contain a {0} placeholder. Until _Setlanguages replaces
            ' them, the English defaults below are used.
            LabelAlarmT1_max.Text = String.Format(TextAbove, maxT1)
            LabelAlarmT1_min.Text = String.Format(TextBelow, minT1)
            LabelAlarmT2_max.Text = String.Format(TextAbove, maxT2)
            LabelAlarmT2_min.Text = String.Format(TextBelow, minT2)
            ' Until _Setlanguages sets TextHysteresis, it is Nothing and the text starts at "±". With 2 the
            ' result is "±2°C = +2°C ; -2°C".
            LabelDesc1.Text = TextHysteresis + "±" & NumericHyst1.Value & "°C" + " = " + "+" & NumericHyst1.Value & "°C" + " ; " & (-1 * NumericHyst1.Value) & "°C"
            LabelDesc2.Text = TextHysteresis + "±" & NumericHyst2.Value & "°C" + " = " + "+" & NumericHyst2.Value & "°C" + " ; " & (-1 * NumericHyst2.Value) & "°C"
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Whenever any of the four numeric fields gets focus, focus moves straight to PictureBox3, so
    ''' those fields never keep keyboard focus.
    ''' </summary>
    Private Sub NumericHyst1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericHyst1.GotFocus, NumericThreshold1.GotFocus, NumericHyst2.GotFocus, NumericThreshold2.GotFocus
        PictureBox3.Focus()
    End Sub

    ''' <summary>
    ''' Shared by all four numeric fields. The labels are recomputed before Modified is raised, so
    ''' the host already sees the updated texts when it handles the event.
    ''' </summary>
    Private Sub NumericThreshold1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericThreshold1.ValueChanged, NumericHyst1.ValueChanged, NumericThreshold2.ValueChanged, NumericHyst2.ValueChanged
        calcolosoglie()
        RaiseEvent Modified(sender, e)
    End Sub

    ''' <summary>
    ''' Edits to any SMS text only raise Modified; they do not affect the computed labels.
    ''' </summary>
    Private Sub SmsTextboxT1_max_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmsTextboxT1_max.TextChanged, SmsTextboxT1_min.TextChanged, SmsTextboxT2_max.TextChanged, SmsTextboxT2_min.TextChanged
        RaiseEvent Modified(sender, e)
    End Sub

    ''' <summary>
    ''' Each alarm label first receives the raw template, and calcolosoglie at the end then
    ''' overwrites it with the formatted value. Threshold captions get " T1 (°C)" or " T2 (°C)"
    ''' appended. Titles get the alarm number appended before being uppercased.
    ''' </summary>
    Public Sub _Setlanguages(ByVal mana As System.Resources.ResourceManager)
        LabelAlarmT1_max.Text = mana.GetString("String701")
        LabelAlarmT2_max.Text = mana.GetString("String701")
        TextAbove = mana.GetString("String701")
        LabelAlarmT1_min.Text = mana.GetString("String702")
        LabelAlarmT2_min.Text = mana.GetString("String702")
        TextBelow = mana.GetString("String702")
        LabelHyst1.Text = mana.GetString("String703")
        LabelHyst2.Text = mana.GetString("String703")
        TextHysteresis = mana.GetString("String704")
        LabelThreshold1.Text = mana.GetString("String705") + " T1 (°C)"
        LabelThreshold2.Text = mana.GetString("String705") + " T2 (°C)"
        LabelTitle1.Text = UCase(mana.GetString("String706") + " 1")
        LabelTitle2.Text = UCase(mana.GetString("String706") + " 2")
        CheckBox1.Text = mana.GetString("String707")
        CheckBox2.Text = mana.GetString("String708")
        calcolosoglie()
    End Sub


    ''' <summary>
    ''' Defaults used until _Setlanguages runs; {0} receives the Single trip temperature.
    ''' </summary>
    Private TextAbove As String = "Send this SMS when temperature exceeds {0}°C."
    Private TextBelow As String = "Send this SMS when temperature drop below {0}°C"
    Private TextHysteresis As String
    ''' <summary>
    ''' The four SMS properties pass straight through to the text boxes. Setting one to a different
    ''' text raises Modified through TextChanged.
    ''' </summary>
    Public Property _SmsAlarmT1Max() As String
        Get
            Return SmsTextboxT1_max.Text
        End Get
        Set(ByVal value As String)
            SmsTextboxT1_max.Text = value
        End Set
    End Property
    Public Property _SmsAlarmT1Min() As String
        Get
            Return SmsTextboxT1_min.Text
        End Get
        Set(ByVal value As String)
            SmsTextboxT1_min.Text = value
        End Set
    End Property
    Public Property _SmsAlarmT2Max() As String
        Get
            Return SmsTextboxT2_max.Text
        End Get
        Set(ByVal value As String)
            SmsTextboxT2_max.Text = value
        End Set
    End Property
    Public Property _SmsAlarmT2Min() As String
        Get
            Return SmsTextboxT2_min.Text
        End Get
        Set(ByVal value As String)
            SmsTextboxT2_min.Text = value
        End Set
    End Property
    ''' <summary>
    ''' After InitializeComponent, applies the same enable rule as the checkbox handlers, so the
    ''' fields match the checkboxes from the start.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        'CheckBox setting
        If CheckBox1.Checked Then
            PanelAdvanced3.Enabled = True
            PanelAdvanced4.Enabled = True
            NumericThreshold1.Enabled = True
            NumericHyst1.Enabled = True
        Else
            PanelAdvanced3.Enabled = False
            PanelAdvanced4.Enabled = False
            NumericThreshold1.Enabled = False
            NumericHyst1.Enabled = False
        End If
        If CheckBox2.Checked Then
            PanelAdvanced5.Enabled = True
            PanelAdvanced6.Enabled = True
            NumericThreshold2.Enabled = True
            NumericHyst2.Enabled = True
        Else
            PanelAdvanced5.Enabled = False
            PanelAdvanced6.Enabled = False
            NumericThreshold2.Enabled = False
            NumericHyst2.Enabled = False
        End If
    End Sub


    'Soglia sms allarm 1 
    'scala 1:10
    Public Property _SogliaSmsAlarm1() As Integer
        Get
            ' Scale is 1:10, so a threshold of 23.5 °C returns 235. Convert.ToInt32 rounds any
            ' finer fraction to the nearest integer.
            Return Convert.ToInt32(NumericThreshold1.Value * 10)
        End Get
        Set(ByVal value As Integer)
            ' The range check is done in tenths. For example, with Minimum -20 and Maximum 80 only
            ' -200 to 800 is accepted. Values outside the range are ignored and the old value
            ' stays.
            If value < NumericThreshold1.Minimum * 10 Or value > NumericThreshold1.Maximum * 10 Then
                Exit Property
            Else
                ' Division by 10 turns 235 into 23.5 before it is stored. This raises
                ' ValueChanged, which refreshes the labels and raises Modified.
                NumericThreshold1.Value = CDec(value / 10)
            End If
        End Set
    End Property
    'Soglia sms allarm 2
    Public Property _SogliaSmsAlarm2() As Integer
        Get
            Return Convert.ToInt32(NumericThreshold2.Value * 10)
        End Get
        Set(ByVal value As Integer)
            ' Same tenths check and conversion for alarm 2.
            If value < NumericThreshold2.Minimum * 10 Or value > NumericThreshold2.Maximum * 10 Then
                Exit Property
            Else
                NumericThreshold2.Value = CDec(value / 10)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hysteresis is also in tenths but typed as Single: 1.5 °C reads back as 15.
    ''' </summary>
    Public Property _IsteresiSmsAlarm1() As Single
        Get
            Return Convert.ToSingle(NumericHyst1.Value * 10)
        End Get
        Set(ByVal value As Single)
            If value < Convert.ToSingle(NumericHyst1.Minimum * 10) Or value > Convert.ToSingle(NumericHyst1.Maximum * 10) Then
                Exit Property
            Else
                ' A value of 15 becomes 1.5 and is converted implicitly to the control's Decimal
                ' Value.
                NumericHyst1.Value = value / 10
            End If
        End Set
    End Property
    Public Property _IsteresiSmsAlarm2() As Single
        Get
            Return Convert.ToSingle(NumericHyst2.Value * 10)
        End Get
        Set(ByVal value As Single)
            If value < Convert.ToSingle(NumericHyst2.Minimum * 10) Or value > Convert.ToSingle(NumericHyst2.Maximum * 10) Then
                Exit Property
            Else
                NumericHyst2.Value = value / 10
            End If
        End Set
    End Property
    ''' <summary>
    ''' Setting a new value raises CheckedChanged, which updates the enabled state of the alarm's
    ''' controls and raises Modified.
    ''' </summary>
    Public Property _AbilitaSoglia1() As Boolean
        Get
            Return Me.CheckBox1.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.CheckBox1.Checked = value
        End Set
    End Property
    Public Property _AbilitaSoglia2() As Boolean
        Get
            Return Me.CheckBox2.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.CheckBox2.Checked = value
        End Set
    End Property
End Class
