Imports Microsoft.VisualBasic.FileIO

Public Class PannelloSim

    Public Event PinChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

        Try
            ' Read the whole data-file.
            Dim parser As TextFieldParser

            ' The file is read as comma-separated rows: field 0 is the operator code, field 1 the
            ' country, field 2 the operator name. If the file cannot be opened, the outer Catch
            ' leaves the combo and grid empty.
            Dim filename As String = My.Application.Info.DirectoryPath + "\operators.ini"

            parser = My.Computer.FileSystem.OpenTextFieldParser(filename, ",")

            Dim currentrow As String()

            Dim F_name As String

            ComboBoxCountry.Items.Clear()

            Do Until parser.EndOfData
                Try
                    ' A malformed line, or a line with fewer than two fields, is skipped.
                    currentrow = parser.ReadFields

                    'Se la combobox non contiene un elemento lo aggiungo
                    If Not ComboBoxCountry.Items.Contains(currentrow(1)) Then
                        ComboBoxCountry.Items.Add(currentrow(1))
                    End If

                    Dim NewRow As New DataGridViewRow()
                    NewRow.Resizable = DataGridViewTriState.False
                    NewRow.CreateCells(DataGridView1, CType(currentrow, Object()))
                    NewRow.Height = 15
                    DataGridView1.Rows.Add(NewRow)

                Catch ex1 As MalformedLineException

                Catch ex2 As IndexOutOfRangeException

                End Try
            Loop
            parser.Close()

            DataGridView1.Sort(GSMOperator, System.ComponentModel.ListSortDirection.Ascending)

            ' LE COMBO DEVONO ESSERE ORDINATE
            ComboBoxCountry.Sorted = True

            ' Ottengo il nome della nazione
            F_name = Split(Split(My.Computer.Info.InstalledUICulture.EnglishName, "(")(1), ")")(0)

            ' Seleziono tramite il nome della nazione
            ComboBoxCountry.SelectedIndex = ComboBoxCountry.FindString(F_name)

            ' Load calls this again, so the enabled states are still set if loading stopped early.
            ControlloManAuto()

        Catch ex As Exception

        End Try

    End Sub

    Public Sub Lingua(ByVal value As Resources.ResourceManager)
        LabelMain.Text = value.GetString("String101")
        LabelTitle1.Text = value.GetString("String102")
        LabelPin.Text = value.GetString("String103")
        Label1.Text = value.GetString("String104")
        RadioButton1.Text = "Automatic"
        RadioButton2.Text = "Manual"
        LabelTitle2.Text = value.GetString("String105")
        LabelCountry.Text = value.GetString("String108")
        CheckBoxPin.Text = value.GetString("String109")

    End Sub

#Region "MODO OPERATORE"
    ' Operator Mode : 0 = Automatic, 1 = Manual
    Dim _modo_operatore As Short
    Public Property _OPERATOR_MODE() As Short
        Get
            Return _modo_operatore
        End Get
        Set(ByVal value As Short)
            Select Case value
                Case 0
                    'Automatic
                    RadioButton1.Checked = True
                    _modo_operatore = 0
                Case 1
                    'Manual
                    RadioButton2.Checked = True
                    _modo_operatore = 1
                Case Else
                    'Automatic
                    RadioButton1.Checked = True
                    _modo_operatore = 0
            End Select
            ' The radio buttons raise no event when the mode is already shown, so the rule of the
            ' mode (in automatic, no operator row is selected) is applied here, as Load applies it.
            ControlloManAuto()
        End Set
    End Property


#End Region

    Public Function GetOperatorName(ByVal op_code As String) As String
        ' Cerco il codice nella prima colonna e restituisco il nome dalla terza
        For Each _row As DataGridViewRow In DataGridView1.Rows
            If _row.Cells(0).Value = Val(op_code) Then
                'trovato 
                Return _row.Cells(2).Value
            End If
        Next
        Return ""
    End Function

#Region "Operator Code"
    Dim _codice_operatore As String
    Public Property _OPERATOR_CODE() As String
        Get
            Return _codice_operatore
        End Get
        Set(ByVal value As String)
            ' The stored code is not assigned here. It changes only through SelectionChanged when
            ' a matching row gets selected, so an unknown code leaves the previous value.
            SearchOperator(value)
        End Set
    End Property

    'Funzione che cerca una corrispondenza fra il codice passato e quelli nella tabella.
    Private Function SearchOperator(ByVal code As String) As Boolean
        ' Cerco il codice nella prima colonna
        Try

            DataGridView1.SuspendLayout()

            ' Under Mono the grid makes its first visible row the current one when its window is
            ' created, which would replace the row chosen here, so the window is created first.
            Dim gridWindow As IntPtr = DataGridView1.Handle

            For Each _row As DataGridViewRow In DataGridView1.Rows
                ' Cell text from the file and the argument both go through numeric conversion, so
                ' "0222" matches "222".
                If _row.Cells(0).Value = Val(code) Then

                    ' The row must be visible before it can become the first displayed row.
                    _row.Visible = True

                    DataGridView1.FirstDisplayedScrollingRowIndex = _row.Index

                    ' The row also becomes the current one, so hiding the other countries' rows
                    ' below does not move the current row, and with it the selection, elsewhere.
                    DataGridView1.CurrentCell = _row.Cells(0)

                    'La seleziono
                    _row.Selected = True

                    'Imposto la nazione                            
                    Dim Idx As Integer = ComboBoxCountry.FindStringExact(CType(_row.Cells(1).Value, String))

                    ' FindStringExact returns -1 when the country is absent, which also passes
                    ' this test and clears the country selection.
                    If Idx < ComboBoxCountry.Items.Count Then
                        ComboBoxCountry.SelectedIndex = Idx
                    End If


                End If
            Next

            DataGridView1.ResumeLayout()

            ' Returns True even when no row matched; False only when an exception was thrown.
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#Region "PIN"
    Public Property _PIN_CODE() As String
        Set(ByVal value As String)
            TextBoxPin.Text = value
        End Set
        Get
            Return TextBoxPin.Text
        End Get
    End Property

    Public Property _PIN_ENABLED() As Boolean
        Set(ByVal value As Boolean)
            CheckBoxPin.Checked = value
        End Set
        Get
            Return CheckBoxPin.Checked
        End Get
    End Property

#End Region

#Region "EVENTI"
    Private Sub ComboBoxCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCountry.SelectedIndexChanged

        For Each _row As DataGridViewRow In DataGridView1.Rows
            ' Filters the grid to the chosen country with an exact text comparison.
            If _row.Cells(1).Value <> ComboBoxCountry.Text Then
                _row.Visible = False
            Else
                _row.Visible = True
            End If
        Next

    End Sub

    Private Sub DataGridView1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.EnabledChanged

    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

        If DataGridView1.SelectedRows.Count > 0 Then
            _codice_operatore = DataGridView1.SelectedRows(0).Cells(0).Value
        Else
            _codice_operatore = ""
        End If

    End Sub

    Private Sub TextBoxPin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPin.KeyPress
        ' Control characters are let through so Backspace still works. Pasted text does not go
        ' through KeyPress and is checked in TextChanged.
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxPin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPin.Leave
        ConfirmText()
    End Sub

    Private Sub TextBoxPin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPin.TextChanged
        Dim currentchar As Char
        For Each currentchar In TextBoxPin.Text

            If Char.IsDigit(currentchar) = False Then
                ' One non-digit clears the whole PIN, not just that character.
                TextBoxPin.Clear()
            End If

        Next
    End Sub

    Private Sub ConfirmText()
        ' A PIN shorter than four digits, e.g. "123", is discarded and the PIN is disabled.
        If TextBoxPin.TextLength < 4 Then
            TextBoxPin.Clear()
            CheckBoxPin.Checked = False
        End If
    End Sub

    Private Sub CheckBoxPin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPin.CheckedChanged
        TextBoxPin.Enabled = CheckBoxPin.Checked
    End Sub

    ''' <summary>
    ''' Fires once for each radio button on every switch. The result depends only on RadioButton1,
    ''' so the second call changes nothing.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        ControlloManAuto()
    End Sub

    Private Sub PannelloSim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlloManAuto()
    End Sub
#End Region

#Region "Fuzioni"
    Private Sub ControlloManAuto()

        If RadioButton1.Checked Then
            'Automatico
            ComboBoxCountry.Enabled = False
            LabelCountry.Enabled = False
            PanelAdvanced2.Enabled = False
            DataGridView1.Enabled = False
            ' Deselecting raises SelectionChanged, which resets the stored operator code to "".
            For Each riga As DataGridViewRow In DataGridView1.SelectedRows
                riga.Selected = False
            Next
            _modo_operatore = 0
        Else
            'Manuale

            ComboBoxCountry.Enabled = True
            LabelCountry.Enabled = True
            PanelAdvanced2.Enabled = True
            _modo_operatore = 1
            DataGridView1.Enabled = True
        End If

    End Sub
#End Region


End Class
