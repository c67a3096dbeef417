Imports System.ComponentModel
Imports System.Threading


Public Class PannelloTemperatura
    Private GraficaRefreshThread1 As System.Threading.Thread
    Private GraficaRefreshThread2 As System.Threading.Thread
    '  Riaggiorna pannello dopo modifiche
    Private Riaggiorna As Boolean
    Public ReadOnly Property _RIAGGIORNA As Boolean
        Get
            Return Riaggiorna
        End Get
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' The panel always starts with no sensor selected and the thermostat section disabled,
        ' whatever the designer set.
        ResetPannello()
    End Sub
    ''' <summary>
    ''' Restituisce gli oggetti da visualizzare nella lingua selezionata
    ''' </summary>
    ''' <param name="value">Oggetto Resource della lingua selezionata</param>
    ''' <remarks></remarks>
    Public Sub Setlanguage(ByVal value As System.Resources.ResourceManager)

        Label1_temperatura.Text = value.GetString("String201")
        Label2_stato_temperatura.Text = value.GetString("String202")
        Label3_Taratura.Text = value.GetString("String203")
        Label4_sensore_int.Text = value.GetString("String204")
        Label5_sensore_est.Text = value.GetString("String205")
        Label6_termostato.Text = value.GetString("String206")
        Label7_termosensor.Text = value.GetString("String207")
        Label8_automatico.Text = value.GetString("String208")
        Label9_antigelo.Text = value.GetString("String209")
        LabelA_notifica.Text = value.GetString("String210")
        LabelB_termostato_stato.Text = value.GetString("String211")
        ' The automatic and antifreeze captions share the same resource key.
        LabelE_automatico.Text = value.GetString("String212")
        LabelF_antigelo.Text = value.GetString("String212")

        ' Reading labels start blank and are filled by the next _VISUALIZZA_TEMPERATURA_* call.
        LabelG_sens_int.Text = ""
        LabelH_sens_ext.Text = ""
        LabelI_testo_antigelo.Text = ""

        CheckBox1_sensoreint.Text = value.GetString("String213")
        CheckBox2_sensore_ext.Text = value.GetString("String214")
        CheckBox3_taratura.Text = value.GetString("String215")
        CheckBox4_automatico.Text = value.GetString("String216")
        CheckBox5_antigelo.Text = value.GetString("String217")
        CheckBox6_notifica.Text = value.GetString("String218")

        RadioButton1.Text = value.GetString("String219")
        RadioButton2.Text = value.GetString("String220")

        Label7.Text = value.GetString("String221")


    End Sub
    ''' <summary>
    ''' Shows the refresh icon on the internal reading for 250 ms, then removes any image on the
    ''' label.
    ''' </summary>
    Private Sub GraficRefresh1()
        Dim UpdateIcon As System.Drawing.Image = My.Resources.refresh16
        InvokeControl(Me.LabelG_sens_int, Sub(x) x.Image = UpdateIcon)
        Thread.Sleep(250)
        InvokeControl(Me.LabelG_sens_int, Sub(x) x.Image = Nothing)
    End Sub
    ''' <summary>
    ''' Shows the refresh icon on the external reading for 250 ms, then removes any image on the
    ''' label.
    ''' </summary>
    Private Sub GraficRefresh2()
        Dim UpdateIcon As System.Drawing.Image = My.Resources.refresh16
        InvokeControl(Me.LabelH_sens_ext, Sub(x) x.Image = UpdateIcon)
        Thread.Sleep(250)
        InvokeControl(Me.LabelH_sens_ext, Sub(x) x.Image = Nothing)
    End Sub

    Public Sub ResetPannello()
        'reset pannello

        Me.CheckBox1_sensoreint.Checked = False
        Me.CheckBox2_sensore_ext.Checked = False
        Me.CheckBox3_taratura.Checked = False
        Me.CheckBox4_automatico.Checked = False
        Me.CheckBox5_antigelo.Checked = False
        Me.CheckBox6_notifica.Checked = False

        Dim e As New System.EventArgs
        ' Setting Checked to a value it already holds raises no CheckedChanged, so the handlers
        ' are called directly here to force the dependent panels, labels and values into their
        ' reset state even when nothing changed.
        Me.CheckBox_sensoreint_ext_CheckedChanged(Me, e) 'fa automaticamente il reset degli altri oggetti
        Me.CheckBox3_taratura_CheckedChanged(Me, e)
        Me.CheckBox4_automatico_CheckedChanged(Me, e)
        Me.CheckBox5_antigelo_CheckedChanged(Me, e)
        Me.CheckBox6_notifica_CheckedChanged(Me, e)
    End Sub
    Private Sub ControlloModello()

    End Sub

    ''' <summary>
    ''' Handles both sensor checkboxes; enables the thermostat section and the sensor panels to
    ''' match the selection, and with no sensor selected clears the functions and puts thresholds
    ''' and calibration back to their defaults.
    ''' </summary>
    Private Sub CheckBox_sensoreint_ext_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_sensoreint.CheckedChanged, CheckBox2_sensore_ext.CheckedChanged

        If CheckBox1_sensoreint.Checked = True Or CheckBox2_sensore_ext.Checked = True Then
            Panel2_termostato.Enabled = True  ' abilita tutti gli oggetti del pannello termostato
            PanelAdvanced3_taratura.Enabled = True
            PanelAdvanced7_pilota.Enabled = True
            ' With both sensors selected the radio buttons keep their current choice, so the
            ' sensor shown for control is preserved.
            If CheckBox1_sensoreint.Checked = True AndAlso CheckBox2_sensore_ext.Checked = True Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                PanelAdvanced4_sensint.Enabled = True
                PanelAdvanced5_sensext.Enabled = True
            ElseIf CheckBox1_sensoreint.Checked = True Then
                RadioButton1.Enabled = True
                RadioButton1.Checked = True
                RadioButton2.Enabled = False
                RadioButton2.Checked = False
                PanelAdvanced4_sensint.Enabled = True
                PanelAdvanced5_sensext.Enabled = False
            Else
                RadioButton2.Enabled = True
                RadioButton2.Checked = True
                RadioButton1.Enabled = False
                RadioButton1.Checked = False
                PanelAdvanced4_sensint.Enabled = False
                PanelAdvanced5_sensext.Enabled = True

            End If
        Else
            PanelAdvanced4_sensint.Enabled = False
            PanelAdvanced5_sensext.Enabled = False
            Panel2_termostato.Enabled = False ' disabilita tutti gli oggetti del pannello termostato
            PanelAdvanced3_taratura.Enabled = False
            LabelG_sens_int.Text = ""
            LabelH_sens_ext.Text = ""
            PanelAdvanced7_pilota.Enabled = False

            ' Unchecking antifreeze below also unchecks notification through its handler.
            CheckBox4_automatico.Checked = False
            CheckBox6_notifica.Checked = False

            CheckBox5_antigelo.Checked = False
            ' The values go through the properties, so each one is range-checked against its
            ' control.
            _SOGLIA_AUTOMATICO = 20 'blocca i valori perchè gli oggetti sono invisibili
            _SOGLIA_ANTIGELO = 8
            _TARATURA_SENSORE_INTERNO = 0 ' sensore tarato a 0
            _TARATURA_SENSORE_ESTERNO = 0
        End If

    End Sub

    Private Sub CheckBox4_automatico_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4_automatico.CheckedChanged
        If CheckBox4_automatico.Checked = True Then
            Label1.Text = "ON"
        Else
            Label1.Text = "OFF"
        End If
    End Sub

    Private Sub CheckBox5_antigelo_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5_antigelo.CheckedChanged
        If CheckBox5_antigelo.Checked = True Then
            Label2.Text = "ON"
            ' Label3 sits beside the notification button but is driven from this handler, not from
            ' CheckBox6_notifica_CheckedChanged.
            Label3.Text = "ON"
            ' CheckBox6_notifica has AutoCheck off in the designer, so the user cannot toggle it;
            ' its state follows antifreeze here and is otherwise set only from code through
            ' _FUNZIONE_NOTIFICA.
            CheckBox6_notifica.Checked = True
        Else
            Label2.Text = "OFF"
            Label3.Text = "OFF"
            CheckBox6_notifica.Checked = False
        End If
    End Sub

    Private Sub CheckBox3_taratura_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3_taratura.CheckedChanged
        If CheckBox3_taratura.Checked = True Then

            ' Calibration boxes appear only for sensor panels that are enabled; unchecking hides
            ' both.
            If PanelAdvanced4_sensint.Enabled = True Then
                NumericUpDown1_calib_int.Visible = CheckBox3_taratura.Checked
            End If
            If PanelAdvanced5_sensext.Enabled = True Then
                NumericUpDown2_calib_ext.Visible = CheckBox3_taratura.Checked
            End If
        Else
            NumericUpDown1_calib_int.Visible = CheckBox3_taratura.Checked
            NumericUpDown2_calib_ext.Visible = CheckBox3_taratura.Checked
        End If
    End Sub

    Private Sub CheckBox6_notifica_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6_notifica.CheckedChanged
        ' The SMS text can be edited only while notification is on.
        PanelAdvancedC.Enabled = CheckBox6_notifica.Checked
    End Sub


    ''' <summary>
    ''' Runs the action on the thread that owns the control: from another thread it re-enters itself
    ''' through Invoke, which blocks the caller until the UI thread has run it, and there
    ''' InvokeRequired is False.
    ''' </summary>
    Private Sub InvokeControl(Of T As Control)(ByVal Control As T, ByVal Action As Action(Of T))
        If Control.InvokeRequired Then
            Control.Invoke(New Action(Of T, Action(Of T))(AddressOf InvokeControl), Control, Action)
        Else
            Action.Invoke(Control)
        End If
    End Sub
    ''' <summary>
    ''' set modo di funzionamento termostato solo sensori
    ''' </summary>
    ''' <value>1= solo sensore interno; 2= solo sensore esterno; 3= sensore interno é esterno, visualizza sensore Interno; 4= sensore interno é esterno, visualizza sensore Esterno</value>
    ''' <returns>modalità di funzionamento termostato solo sensori</returns>
    ''' <remarks></remarks>
    <DefaultValue(0)> _
    Public Property _TMODE As Integer
        Get
            ' With both sensors selected, anything other than RadioButton1 checked reads as mode
            ' 4.
            If CheckBox1_sensoreint.Checked AndAlso CheckBox2_sensore_ext.Checked Then
                If RadioButton1.Checked Then
                    Return 3
                Else
                    Return 4
                End If
            ElseIf CheckBox1_sensoreint.Checked = False AndAlso CheckBox2_sensore_ext.Checked = False Then
                Return 0
            ElseIf CheckBox1_sensoreint.Checked Then
                Return 1
            ElseIf CheckBox2_sensore_ext.Checked Then
                Return 2
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            ' Each Checked change runs CheckBox_sensoreint_ext_CheckedChanged, which updates the
            ' radio buttons and panels; the explicit radio assignment then selects the sensor to
            ' show.
            Select Case value
                Case 0 ' reset
                    Me.CheckBox1_sensoreint.Checked = False
                    Me.CheckBox2_sensore_ext.Checked = False
                    Me.CheckBox3_taratura.Checked = False
                    RadioButton1.Checked = True
                Case 1
                    Me.CheckBox1_sensoreint.Checked = True
                    Me.CheckBox2_sensore_ext.Checked = False
                    RadioButton1.Checked = True
                Case 2
                    Me.CheckBox1_sensoreint.Checked = False
                    Me.CheckBox2_sensore_ext.Checked = True
                    RadioButton2.Checked = True ' seleziona il sensore esterno
                Case 3
                    Me.CheckBox1_sensoreint.Checked = True
                    Me.CheckBox2_sensore_ext.Checked = True
                    RadioButton1.Checked = True ' seleziona il sensore interno
                Case 4
                    Me.CheckBox1_sensoreint.Checked = True
                    Me.CheckBox2_sensore_ext.Checked = True
                    RadioButton2.Checked = True ' seleziona il sensore esterno
                Case Else ' reset
                    Me.CheckBox1_sensoreint.Checked = False
                    Me.CheckBox2_sensore_ext.Checked = False
                    Me.CheckBox3_taratura.Checked = False
                    RadioButton1.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' set modo di funzionnamento termostato
    ''' </summary>
    ''' <value>0= solo termostato; 1= solo sensori; 2= solo sensori; 3= termostato e sensori controllati separatamente</value>
    ''' <remarks></remarks>
    Public WriteOnly Property _RMODE As Integer
        Set(ByVal value As Integer)
            ' The mode is applied only while at least one sensor is selected; with _TMODE at 0 the
            ' call changes nothing, so _TMODE must be set first. Values outside 0 to 3 are
            ' ignored.
            If _TMODE > 0 Then
                Select Case value
                    Case 0 ' solo termostato
                        'pannello termostato
                        Panel2_termostato.Enabled = True
                        'pannello sensori
                        AdvancedPanel1.Visible = False
                        'mostra sezioni sensori e termostato
                        PanelAdvanced8.Visible = True
                        PanelAdvancedA.Visible = True
                        PanelAdvancedD.Visible = True
                        PanelAdvancedC.Visible = True
                    Case 1 ' solo sensori
                        'pannello termostato
                        Panel2_termostato.Enabled = False ' disabilita tutti gli oggetti del pannello termostato
                        ' Clearing antifreeze also clears notification through
                        ' CheckBox5_antigelo_CheckedChanged, so the order of these three lines
                        ' does not matter for the result.
                        _FUNZIONE_ANTIGELO = 0 'blocca i valori perchè gli oggetti sono invisibili
                        _FUNZIONE_AUTOMATICA = 0
                        _FUNZIONE_NOTIFICA = 0
                        'pannello sensori
                        AdvancedPanel1.Visible = True
                        'nasconde sezioni sensori e termostato
                        PanelAdvanced8.Visible = False
                        PanelAdvancedA.Visible = False
                        PanelAdvancedD.Visible = False
                        PanelAdvancedC.Visible = False
                    Case 2 ' solo sensori
                        'pannello termostato
                        Panel2_termostato.Enabled = False ' disabilita tutti gli oggetti del pannello termostato
                        _FUNZIONE_ANTIGELO = 0 'blocca i valori perchè gli oggetti sono invisibili
                        _FUNZIONE_AUTOMATICA = 0
                        _FUNZIONE_NOTIFICA = 0
                        'pannello sensori
                        AdvancedPanel1.Visible = True
                        'nasconde sezioni sensori e termostato
                        PanelAdvanced8.Visible = False
                        PanelAdvancedA.Visible = False
                        PanelAdvancedD.Visible = False
                        PanelAdvancedC.Visible = False
                    Case 3

                        'pannello termostato
                        Panel2_termostato.Enabled = True
                        'pannello sensori
                        AdvancedPanel1.Visible = False
                        'mostra sezioni sensori e termostato
                        PanelAdvanced8.Visible = True
                        PanelAdvancedA.Visible = True
                        PanelAdvancedD.Visible = True
                        PanelAdvancedC.Visible = True
                End Select
            End If

        End Set
    End Property

    Private modelloImpostato As Integer = -1
    ''' <summary>
    ''' set modello pannello termostato
    ''' </summary>
    ''' <value>0= sensori gestiti;1= solo sensore interno</value>
    ''' <remarks>interviene e gestisce se mostrare solo sensore esterno, solo interno, o tutte e 2 </remarks>
    Public WriteOnly Property _MODELLO As Integer
        Set(ByVal value As Integer)
            ' Form1 sets the model again on every language change; only a new model clears the
            ' panel, so the values shown are kept.
            If value = modelloImpostato Then Exit Property
            modelloImpostato = value
            Select Case value
                Case 0 ' mostra anche sensore Esterno
                    ' ResetPannello runs first so each model starts from a cleared panel before
                    ' the external sensor is allowed or blocked.
                    ResetPannello()
                    CheckBox2_sensore_ext.Enabled = True
                    RadioButton2.Enabled = True
                Case 1 ' mostra solo sensore Interno
                    ResetPannello() ' nasconde gli oggetti
                    ' Disabling stops only the user; code can still check this box.
                    CheckBox2_sensore_ext.Enabled = False ' disabilita la possibilità di selezione
                    RadioButton2.Enabled = False
                    RadioButton1.Checked = True
                Case Else ' mostra anche sensore Esterno
                    ResetPannello()
            End Select

        End Set
    End Property
    ''' <summary>
    ''' imposta soglia funzione automatica
    ''' </summary>
    ''' <value>variabile da 1 a 48</value>
    ''' <returns>valore soglia funzione automatica </returns>
    ''' <remarks></remarks>
    <DefaultValue(20)> _
    Public Property _SOGLIA_AUTOMATICO As Integer
        Get
            ' The control has no decimal places and whole-number steps, so the conversion returns
            ' the value as set.
            Return Convert.ToInt32(Me.NumericUpDown3_auto.Value)
        End Get
        Set(ByVal value As Integer)

            With Me.NumericUpDown3_auto
                ' The range is 1 to 48 from the designer; any other value falls back to 20, the
                ' declared default.
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 20
                End If
            End With
        End Set
    End Property
    ''' <summary>
    ''' imposta soglia funzione antigelo
    ''' </summary>
    ''' <value>variabile da 1 a 48</value>
    ''' <returns>valore soglia funzione antigelo </returns>
    ''' <remarks></remarks>
    <DefaultValue(8)> _
    Public Property _SOGLIA_ANTIGELO As Integer
        Get
            Return Convert.ToInt32(Me.NumericUpDown4_antigelo.Value)
        End Get
        Set(ByVal value As Integer)

            With Me.NumericUpDown4_antigelo
                ' The range is 1 to 48 from the designer; any other value falls back to 8, the
                ' declared default.
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 8
                End If
            End With
        End Set
    End Property


    ''' <summary>
    ''' isteresi funzione automatica
    ''' </summary>
    ''' <value>variabile da 5 a 100 (decimi di grado)</value>
    ''' <returns>valore isteresi automatica </returns>
    ''' <remarks>isteresi variabile Float!</remarks>
    <DefaultValue(5)> _
    Public Property _ISTERESI_AUTOMATICO As Single
        Get
            ' NumericHyst1 holds degrees with one decimal in steps of 0.5 between 0.5 and 10; the
            ' property exposes tenths of a degree, so a control value of 1.5 reads back as 15.
            Return Me.NumericHyst1.Value * 10
        End Get
        Set(ByVal value As Single)
            ' The incoming tenths are turned into degrees before the range check, so the accepted
            ' range is 5 to 100; for example 15 becomes 1.5.
            value = value / 10
            With Me.NumericHyst1
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 0.5
                End If
            End With
        End Set
    End Property
    ''' <summary>
    ''' isteresi funzione antigelo
    ''' </summary>
    ''' <value>variabile da 5 a 100 (decimi di grado)</value>
    ''' <returns>valore isteresi antigelo </returns>
    ''' <remarks>isteresi variabile Float!</remarks>
    <DefaultValue(10)> _
    Public Property _ISTERESI_ANTIGELO As Single
        Get
            ' Same tenths scaling as the automatic hysteresis; the designer starts this control at
            ' 1, which reads back as 10.
            Return Me.NumericHyst2.Value * 10
        End Get
        Set(ByVal value As Single)
            ' Tenths become degrees before the range check against 0.5 to 10.
            value = value / 10
            With Me.NumericHyst2
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 1
                End If
            End With
        End Set
    End Property
    ''' <summary>
    ''' testo sms notifica, Max length 60
    ''' </summary>
    ''' <value>testo Smsnotifica</value>
    ''' <returns>testo sms notifica</returns>
    ''' <remarks></remarks>
    <DefaultValue("")> _
    Public Property _TESTO_SMS_NOTIFICA As String
        Get

            Return Textbox1_smsnotifica.Text
        End Get
        Set(ByVal value As String)
            Textbox1_smsnotifica.Text = value
        End Set
    End Property
    ''' <summary>
    ''' modo funzione automatica
    ''' </summary>
    ''' <value>0= spento; 1= acceso</value>
    ''' <remarks></remarks>
    <DefaultValue(0)> _
    Public Property _FUNZIONE_AUTOMATICA As Integer
        Get
            Dim auto As Integer
            If CheckBox4_automatico.Checked = True Then
                auto = 1
            Else
                auto = 0
            End If
            Return auto

        End Get
        Set(ByVal value As Integer)
            ' Any value other than 1 turns the function off.
            Select Case value
                Case 0 ' spento
                    CheckBox4_automatico.Checked = False
                Case 1 ' acceso
                    CheckBox4_automatico.Checked = True
                Case Else ' spento
                    CheckBox4_automatico.Checked = False

            End Select
        End Set
    End Property
    ''' <summary>
    ''' modo funzione antigelo
    ''' </summary>
    ''' <value>0= spento; 1= acceso</value>
    ''' <remarks></remarks>
    <DefaultValue(0)> _
    Public Property _FUNZIONE_ANTIGELO As Integer
        Get
            Dim antigelo As Integer
            If CheckBox5_antigelo.Checked = True Then
                antigelo = 1
            Else
                antigelo = 0
            End If
            Return antigelo

        End Get
        Set(ByVal value As Integer)
            ' Any value other than 1 turns antifreeze off, which also turns notification off.
            Select Case value
                Case 0 ' spento
                    CheckBox5_antigelo.Checked = False
                Case 1 ' acceso
                    CheckBox5_antigelo.Checked = True
                Case Else ' spento
                    CheckBox5_antigelo.Checked = False

            End Select
        End Set
    End Property
    ''' <summary>
    ''' modo funzione notifica
    ''' </summary>
    ''' <value>0= spento; 1= acceso</value>
    ''' <remarks></remarks>
    <DefaultValue(0)> _
    Public Property _FUNZIONE_NOTIFICA As Integer
        Get
            Dim notifica As Integer
            If CheckBox6_notifica.Checked = True Then
                notifica = 1
            Else
                notifica = 0
            End If
            Return notifica

        End Get
        Set(ByVal value As Integer)
            ' Any value other than 1 turns notification off, which also disables the SMS text
            ' panel.
            Select Case value
                Case 0 ' spento
                    CheckBox6_notifica.Checked = False
                Case 1 ' acceso
                    CheckBox6_notifica.Checked = True
                Case Else ' spento
                    CheckBox6_notifica.Checked = False

            End Select
        End Set
    End Property
    ''' <summary>
    ''' Taratura sensore interno. Segna  0.0 se non valorizzato
    ''' </summary>
    ''' <value>valore deve essere compreso tra +/- 127</value>
    ''' <returns>valore taratura sensore interno</returns>
    ''' <remarks>taratura variabile Float</remarks>
    <DefaultValue(0)> _
    Public Property _TARATURA_SENSORE_INTERNO As Single
        Get
            ' Convert.ToInt32 on a Decimal rounds half to even, so 2.5 reads as 2 and 3.5 as 4;
            ' only whole numbers come back although the property is Single.
            Return Convert.ToInt32(Me.NumericUpDown1_calib_int.Value)

        End Get
        Set(ByVal value As Single)
            With Me.NumericUpDown1_calib_int
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 0
                End If
            End With
        End Set
    End Property
    ''' <summary>
    ''' Taratura sensore esterno. Segna  0.0 se non valorizzato
    ''' </summary>
    ''' <value>valore deve essere compreso tra +/- 127</value>
    ''' <returns>valore taratura sensore esterno</returns>
    ''' <remarks>taratura variabile Float </remarks>
    <DefaultValue(0)> _
    Public Property _TARATURA_SENSORE_ESTERNO As Single
        Get
            ' The external calibration is returned with any fraction it holds.
            Return Me.NumericUpDown2_calib_ext.Value

        End Get
        Set(ByVal value As Single)
            With Me.NumericUpDown2_calib_ext
                If value >= .Minimum AndAlso value <= .Maximum Then
                    .Value = value
                Else : .Value = 0
                End If
            End With

        End Set

    End Property


    ''' <summary>
    ''' Visualizza sensore interno
    ''' </summary>
    ''' <value>variabile Float Cesius</value>
    ''' <remarks>valore in Cesius</remarks>
    Public WriteOnly Property _VISUALIZZA_TEMPERATURA_INTERNA As Single
        Set(ByVal value As Single)

            ' While the internal sensor panel is disabled, incoming readings are dropped and the
            ' label is blanked.
            If Me.PanelAdvanced4_sensint.Enabled Then     ' se sensore interno abilitato visualizza temperatura
                ' Readings above 50 °C are shown as a sensor error; exactly 50 and any negative
                ' value are displayed as readings.
                If value > 50 Then
                    InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                          x.Text = "ERROR!"
                                                      End Sub)
                    InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                          x.Font = New System.Drawing.Font("Segoe UI", 20, FontStyle.Bold)
                                                      End Sub)
                    InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                          x.Image = My.Resources._error
                                                      End Sub)
                Else
                    ' Restores the 32 pt font because an earlier error reading shrank it to 20 pt.
                    InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                          x.Font = New System.Drawing.Font("Segoe UI", 32, FontStyle.Bold)
                                                      End Sub)
                    'con decimal per gestione parte intera
                    InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                          ' Rounds to one decimal, so 21.46 shows as "21.5°C";
                                                          ' the decimal separator follows the current culture.
                                                          x.Text = value.ToString("0.0") + "°C"
                                                      End Sub)
                    ' A new thread per reading keeps the 250 ms icon pause off the caller;
                    ' GraficRefresh1 also clears any error icon left by an earlier error reading.
                    GraficaRefreshThread1 = New System.Threading.Thread(AddressOf GraficRefresh1)
                    GraficaRefreshThread1.Start()

                End If

            Else ' altrimenti nessun testo
                InvokeControl(Me.LabelG_sens_int, Sub(x)
                                                      x.Text = ""
                                                  End Sub)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Visualizza sensore esterno
    ''' </summary>
    ''' <value>variabile Float Cesius</value>
    ''' <remarks>valore Cesius</remarks>
    Public WriteOnly Property _VISUALIZZA_TEMPERATURA_ESTERNA As Single
        Set(ByVal value As Single)

            ' While the external sensor panel is disabled, incoming readings are dropped and the
            ' label is blanked.
            If Me.PanelAdvanced5_sensext.Enabled Then     ' se sensore esterno abilitato visualizza temperatura
                If value > 50 Then
                    InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                          x.Text = "ERROR!"
                                                      End Sub)
                    InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                          x.Font = New System.Drawing.Font("Segoe UI", 20, FontStyle.Bold)
                                                      End Sub)
                    InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                          x.Image = My.Resources._error
                                                      End Sub)
                Else
                    InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                          x.Font = New System.Drawing.Font("Segoe UI", 32, FontStyle.Bold)
                                                      End Sub)
                    'con decimal per gestione parte intera
                    InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                          x.Text = value.ToString("0.0") + "°C"
                                                      End Sub)
                    ' As for the internal sensor, the refresh thread later clears the error icon
                    ' left by an error reading.
                    GraficaRefreshThread2 = New System.Threading.Thread(AddressOf GraficRefresh2)
                    GraficaRefreshThread2.Start()

                End If

            Else ' altrimenti nessun testo
                InvokeControl(Me.LabelH_sens_ext, Sub(x)
                                                      x.Text = ""
                                                  End Sub)

            End If

        End Set

    End Property


    'region del sender: elimina il newfocus del mouse su numericupdown

    Private Sub NumericUpDown3_auto_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown4_antigelo.GotFocus, NumericUpDown3_auto.GotFocus, NumericUpDown2_calib_ext.GotFocus, NumericUpDown1_calib_int.GotFocus, NumericHyst2.GotFocus, NumericHyst1.GotFocus
        ' Moving focus back to the panel keeps these read-only boxes from holding keyboard focus,
        ' so they change only through their arrows or code.
        Me.Focus()
    End Sub

    Private Sub CheckBox2_sensore_ext_EnabledChanged(sender As Object, e As EventArgs) Handles CheckBox2_sensore_ext.EnabledChanged
        If CheckBox2_sensore_ext.Enabled = False Then
            ' Clears any image on the external sensor checkbox whenever it becomes disabled.
            CheckBox2_sensore_ext.Image = Nothing
        End If

    End Sub

    Private Sub CheckBox4_automatico_EnabledChanged(sender As Object, e As EventArgs) Handles CheckBox4_automatico.EnabledChanged, CheckBox5_antigelo.EnabledChanged, CheckBox6_notifica.EnabledChanged
        ' Handles three checkboxes through a late-bound sender; a disabled button gets a gray
        ' border instead of the orange one.
        If sender.enabled Then
            sender.FlatAppearance.BorderColor = Color.DarkOrange
        Else
            sender.FlatAppearance.BorderColor = Color.Gray
        End If
    End Sub


End Class
