''' <summary>
''' Status tab: the values of the last status report in a two-column table, plus the debug lines
''' sent by the unit. Form1 calls Scrivi_Stato and AddLinedebug from its handlers of Butler's
''' events, which Butler raises on the window's thread.
''' </summary>
Public Class PannelloStato

    ''' <summary>
    ''' Shows one status report. The whole update sits in a Try, so a report that cannot be read,
    ''' or a device that is gone (Butler.HwVersion then throws), raises no error; the values shown
    ''' before the failing one are kept.
    ''' </summary>
    ''' <param name="settings">Form1's settings built from the panels; they never hold the purchase
    ''' date (page 8), which is taken from the report.</param>
    Public Sub Scrivi_Stato(ByVal Butler As ButlerLibrary.Butler, ByVal status As ButlerLibrary.ClassButlerStatus, ByVal settings As ButlerLibrary.ClassButlerSettings)
        Try
            SetValue(LabelModelValue, Butler.DeviceModel)
            SetValue(LabelHwVersionValue, Butler.HwVersion)
            SetValue(LabelFwVersionValue, status.VERSION)
            SetValue(LabelImeiValue, status.IMEI)
            SetValue(LabelImsiValue, status.IMSI)
            SetValue(LabelOperatorValue, status.Curr_Operator)
            ' Signal is -1 while the modem has no service.
            If status.Signal = -1 Then
                SetValue(LabelSignalValue, "No service")
            Else
                SetValue(LabelSignalValue, status.Signal.ToString())
            End If
            SetValue(LabelServiceValue, YesNo(status.ServiceAvailable <> 0))
            SetValue(LabelRoamingValue, YesNo(status.IsRoaming))
            SetValue(LabelSimValue, YesNo(status.SimPresent))
            SetValue(LabelModemValue, YesNo(status.ModemReady <> 0))
            SetValue(LabelBatteryValue, status.Battery.ToString())
            ' Credit is -1 when the two bytes give more than 255.
            If status.Credit < 0 Then
                SetValue(LabelCreditValue, "n/a")
            Else
                SetValue(LabelCreditValue, status.Credit.ToString("0.00"))
            End If
            SetValue(LabelInput1Value, OnOff(status.Input1status))
            SetValue(LabelInput2Value, OnOff(status.Input2status))
            SetValue(LabelOutputValue, OnOff(status.Outputstatus))
            SetValue(LabelButtonValue, If(status.ButtonPressed, "Pressed", "Released"))
            SetValue(LabelSmsCounterValue, status.SMS_COUNTER.ToString())
            SetValue(LabelPurchaseDateValue, status.PURCHASE_DATE)
            SetValue(LabelSmsCenterValue, status.SMS_CENTER)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds a line at the bottom of the debug list and scrolls to it.
    ''' </summary>
    Public Sub AddLinedebug(ByVal text As String)
        ListBoxDebug.Items.Add(text)
        ListBoxDebug.TopIndex = ListBoxDebug.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Empties every value and the debug list.
    ''' </summary>
    Public Sub ClearStatus()
        For Each c As Control In TableLayoutPanel1.Controls
            If TableLayoutPanel1.GetColumn(c) = 1 Then c.Text = ""
        Next
        ListBoxDebug.Items.Clear()
    End Sub

    ''' <summary>
    ''' The status strings are fixed-width fields padded with NULs, which are removed here.
    ''' </summary>
    Private Sub SetValue(ByVal label As Label, ByVal value As String)
        If value Is Nothing Then value = ""
        value = value.Replace(vbNullChar, "").Trim()
        label.Text = value
    End Sub

    Private Function YesNo(ByVal value As Boolean) As String
        Return If(value, "Yes", "No")
    End Function

    Private Function OnOff(ByVal value As Integer) As String
        Return If(value <> 0, "On", "Off")
    End Function
End Class
