''' <summary>
''' Ring control tab: relay mode, pulse length, confirmation SMS, pulse SMS text and the list of
''' numbers (with their SMS text) allowed to control the relay by calling.
''' </summary>
Public Class PannelloRing

    ''' <summary>
    ''' The EEPROM has 300 ring slots.
    ''' </summary>
    Private Const MaxNumeri As Integer = 300

    Private tmode As Integer
    Private strNumeriInLista As String = "Numeri in lista:"
    Private strListaPiena As String = "La lista è piena (300 numeri)"
    Private strAvviso As String = "Il relè è usato dal controllo chiamata: il termostato è disabilitato"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RadioButton1.Checked = True
        AggiornaConteggio()
    End Sub

    ''' <summary>
    ''' Numbers in grid order with their SMS text in Nome; rows with an empty number are skipped,
    ''' and at most 300 are returned.
    ''' </summary>
    Public ReadOnly Property _GET_UTENTI_RING As ButlerLibrary.ClassButlerSettings.Users
        Get
            Dim utenti As New ButlerLibrary.ClassButlerSettings.Users
            For Each r As DataGridViewRow In DataGridView1.Rows
                If r.IsNewRow Then Continue For
                Dim numero As String = If(r.Cells(0).Value Is Nothing, "", r.Cells(0).Value.ToString())
                Dim testo As String = If(r.Cells(1).Value Is Nothing, "", r.Cells(1).Value.ToString())
                If numero = "" Then Continue For
                utenti.Add(numero, testo)
                If utenti.Count = MaxNumeri Then Exit For
            Next
            Return utenti
        End Get
    End Property

    ''' <summary>
    ''' Replaces the grid contents with the list, at most 300 rows.
    ''' </summary>
    Public Sub _SET_UTENTI_RING(ByVal users As ButlerLibrary.ClassButlerSettings.Users)
        DataGridView1.Rows.Clear()
        If users IsNot Nothing Then
            For i = 0 To Math.Min(users.Count, MaxNumeri) - 1
                DataGridView1.Rows.Add(users(i).Numero, users(i).Nome)
            Next
        End If
        AggiornaConteggio()
    End Sub

    ''' <summary>
    ''' Length of the relay pulse in seconds, 1 to 255. A value outside that range is clamped, so
    ''' an unprogrammed EEPROM byte does not throw.
    ''' </summary>
    Public Property _PULSE_DELAY As Integer
        Get
            Return CInt(NumericPulseDelay.Value)
        End Get
        Set(value As Integer)
            NumericPulseDelay.Value = Math.Max(NumericPulseDelay.Minimum, Math.Min(NumericPulseDelay.Maximum, value))
        End Set
    End Property

    ''' <summary>
    ''' 0 = relay controlled by the thermostat; 1 = a call from an authorized number switches the
    ''' relay on or off; 2 = a call gives a pulse on the relay; 3 = thermostat and relay controlled
    ''' separately. Any value outside 0 to 3 selects 0.
    ''' </summary>
    Public Property _RMODE As Integer
        Get
            If RadioButton1.Checked Then Return 0
            If RadioButton2.Checked Then Return 1
            If RadioButton3.Checked Then Return 2
            If RadioButton4.Checked Then Return 3
            Return 0
        End Get
        Set(value As Integer)
            Select Case value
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
    End Property

    ''' <summary>
    ''' 1 = send a confirmation SMS; any other value turns it off.
    ''' </summary>
    Public Property _SMS_FEEDBACK As Integer
        Get
            Return If(CheckBoxFeedback.Checked, 1, 0)
        End Get
        Set(value As Integer)
            CheckBoxFeedback.Checked = (value = 1)
        End Set
    End Property

    Public Property _SMS_PULSE_TEXT As String
        Get
            Return SmsTextboxPulse.Text
        End Get
        Set(value As String)
            SmsTextboxPulse.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Thermostat mode of the temperature panel (0 = no thermostat), used only for the warning.
    ''' </summary>
    Public WriteOnly Property _TMODE As Integer
        Set(value As Integer)
            tmode = value
            AggiornaAvviso()
        End Set
    End Property

    Public WriteOnly Property _LINGUA As Resources.ResourceManager
        Set(value As Resources.ResourceManager)
            LabelMain.Text = value.GetString("String601")
            LabelTitle1.Text = value.GetString("String602")
            RadioButton1.Text = value.GetString("String603")
            RadioButton2.Text = value.GetString("String604")
            RadioButton3.Text = value.GetString("String605")
            RadioButton4.Text = value.GetString("String606")
            LabelPulseDelay.Text = value.GetString("String607")
            CheckBoxFeedback.Text = value.GetString("String608")
            LabelPulseText.Text = value.GetString("String609")
            LabelTitle2.Text = value.GetString("String610")
            ColumnNumero.HeaderText = value.GetString("String611")
            ColumnSms.HeaderText = value.GetString("String612")
            ButtonAdd.Text = value.GetString("String613")
            ButtonRemove.Text = value.GetString("String614")
            ButtonRemoveAll.Text = value.GetString("String615")
            strNumeriInLista = value.GetString("String616")
            strAvviso = value.GetString("String617")
            strListaPiena = value.GetString("String618")
            AggiornaConteggio()
            AggiornaAvviso()
        End Set
    End Property

    ''' <summary>
    ''' The warning shows when the thermostat is on and a ring mode (1 or 2) takes the relay; only
    ''' its text changes.
    ''' </summary>
    Private Sub AggiornaAvviso()
        LabelWarning.Text = If(tmode > 0 AndAlso (_RMODE = 1 OrElse _RMODE = 2), strAvviso, "")
    End Sub

    Private Sub AggiornaConteggio()
        LabelCount.Text = strNumeriInLista & " " & DataGridView1.Rows.Count
    End Sub

    Private Sub RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        AggiornaAvviso()
    End Sub

    Private Sub DataGridView1_RowsChanged(sender As Object, e As EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.RowsRemoved
        AggiornaConteggio()
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        If DataGridView1.Rows.Count >= MaxNumeri Then
            MsgBox(strListaPiena)
            Return
        End If
        Dim i As Integer = DataGridView1.Rows.Add()
        DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
    End Sub

    ''' <summary>
    ''' Removes every row that has a selected cell, so both selected rows and the row of the
    ''' current cell are taken.
    ''' </summary>
    Private Sub ButtonRemove_Click(sender As Object, e As EventArgs) Handles ButtonRemove.Click
        Dim righe As New List(Of DataGridViewRow)
        For Each c As DataGridViewCell In DataGridView1.SelectedCells
            If Not righe.Contains(c.OwningRow) Then righe.Add(c.OwningRow)
        Next
        For Each r As DataGridViewRow In DataGridView1.SelectedRows
            If Not righe.Contains(r) Then righe.Add(r)
        Next
        For Each r In righe
            DataGridView1.Rows.Remove(r)
        Next
    End Sub

    Private Sub ButtonRemoveAll_Click(sender As Object, e As EventArgs) Handles ButtonRemoveAll.Click
        DataGridView1.Rows.Clear()
        AggiornaConteggio()
    End Sub

End Class
