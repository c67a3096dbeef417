Imports System.IO.Ports
Imports System.Threading
Imports System.IO
Imports System.Diagnostics
Public Class Bootloader
    Dim tmpfile As String = "boot.exe"
    Dim tmpfw As String = "fw.hex"

    ' The UpdateProcess is used to flash the firmware
    Private WithEvents UpdateProcess As Process
    Dim key As String = "FIRMWARE_KEY_PLACEHOLDER"
    'dichiaro variabili necessarie all'utilizzo degli hid
    Private WithEvents HidDevice As HidDevice
    Public isdialog As Boolean
    Public Sub FirmwareUpdate()

        Try
            ' copy in the local directory MPHIDFLASH.exe file and a firmware
            ' that will be written to the PIC instead of firmware.hex
            My.Computer.FileSystem.WriteAllBytes(tmpfile, My.Resources.mphidflash, False)
            My.Computer.FileSystem.WriteAllBytes(tmpfw, System.Text.Encoding.ASCII.GetBytes(decryptedfile), False)

            ' if Windows UAC will request to elevate rights, we will get an exception with this 
            If UpdateProcess IsNot Nothing Then UpdateProcess.Dispose()
            UpdateProcess = New Process
            UpdateProcess.StartInfo.UseShellExecute = False
            UpdateProcess.StartInfo.CreateNoWindow = True
            UpdateProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            UpdateProcess.StartInfo.RedirectStandardOutput = True
            UpdateProcess.StartInfo.FileName = tmpfile
            UpdateProcess.StartInfo.Arguments = "-w fw.hex -r -d 0"

            UpdateProcess.Start()
            UpdateProcess.BeginOutputReadLine()
            UpdateProcess.WaitForExit()
            ' A flasher that ends with an error code has not programmed the unit.
            If UpdateProcess.ExitCode <> 0 Then Throw New Exception("Programming failed, flasher exit code " & UpdateProcess.ExitCode)
            ' close the progress informer
            InvokeControl(ProgressBar1, Sub(p) p.Value = p.Maximum)
            Thread.Sleep(1000)
            InvokeControl(ProgressBar1, Sub(p) p.Value = 0)
        Catch exp As Exception
            InvokeControl(Me, Sub(x) MsgBox(exp.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Program"))
        End Try

    End Sub
    ' Process that executes the update. Whatever it outputs is
    Private Sub UpdateProcess_OutputDataReceived(ByVal sender As Object, ByVal e As System.Diagnostics.DataReceivedEventArgs) Handles UpdateProcess.OutputDataReceived
        InvokeControl(ProgressBar1, Sub(p) p.Increment(1))
        ' linearize the control adapting it into the output. More hacking needed since
        ' we do not know what kind of output we will get

        If (Not (e.Data Is Nothing)) Then
            Dim LineText As String = ""
            Dim s As Char
            For Each s In e.Data

                If s = "." Then
                    InvokeControl(ProgressBar1, Sub(p) p.Increment(1))
                Else
                    LineText = LineText & s
                End If

            Next
            ' append the line
            InvokeControl(TextBox1, Sub(p) p.AppendText(LineText & vbNewLine))
        End If
    End Sub
    'a questo bottone associo la funzione che legge il firmware scelto dall' utente
    Dim decryptedfile As String
    Dim loaded As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Using dialog As New OpenFileDialog
                dialog.RestoreDirectory = True
                dialog.InitialDirectory = My.Application.Info.DirectoryPath
                dialog.Filter = "FlashFile (*.bin)|*.bin"
                If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim cryptedfile = My.Computer.FileSystem.ReadAllText(dialog.FileName)
                    Dim version = Split(cryptedfile, ";")(0)
                    cryptedfile = Split(cryptedfile, ";")(1)
                    decryptedfile = Crypto.Decrypt(cryptedfile, key)

                    Me.Label2.Text = "Firmware version: " & version
                    Me.Button2.Enabled = True
                    Me.TextBox1.Enabled = True
                    loaded = True
                End If
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Load file")
        End Try

    End Sub
    ''' <summary>
    ''' This procedure is executed when the USB device is plugged
    ''' </summary>
    ''' <param name="sender">The USB device</param>
    ''' <param name="e">Empty args</param>
    ''' <remarks></remarks>
    Private Sub HidDevice_Inserted(ByVal sender As Object, ByVal e As EventArgs) Handles HidDevice.Inserted
        InvokeControl(Label3, Sub(x) x.Text = "Status: connected")
        InvokeControl(Button1, Sub(x) x.Enabled = True)

        If loaded Then
            InvokeControl(Button2, Sub(x) x.Enabled = True)
            InvokeControl(TextBox1, Sub(x) x.Enabled = True)
        Else

            InvokeControl(Button2, Sub(x) x.Enabled = False)
            InvokeControl(TextBox1, Sub(x) x.Enabled = False)
        End If

    End Sub
    ''' <summary>
    ''' Procedure executed when the USB device is removed. The software
    ''' will restart if possible
    ''' </summary>
    ''' <param name="sender">The USB device</param>
    ''' <param name="e">Empty args</param>
    ''' <remarks></remarks>
    Private Sub HidDevice_Removed(ByVal sender As Object, ByVal e As EventArgs) Handles HidDevice.Removed
        ' Null the radio status
        InvokeControl(Label3, Sub(x) x.Text = "Status: disconnected")
        ' Disable buttons and textboxes
        InvokeControl(Button1, Sub(x) x.Enabled = False)
        InvokeControl(Button2, Sub(x) x.Enabled = False)
        InvokeControl(TextBox1, Sub(x) x.Enabled = False)
        If possochiudere Then
            Bootloader_FormClosing(sender, Nothing)
        End If
    End Sub
    Dim i As Integer

    ''' <summary>
    ''' Timer overload: try to connect to the USB device and if it is plugged, open the device
    ''' </summary>
    ''' <param name="sender">Timer</param>
    ''' <param name="e">Empty args</param>
    ''' <remarks></remarks>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Try
            Dim dev As HidDevice = (From d As HidDevice In HidDevices.Enumerate(&H4D8, ButlerLibrary.Butler.DeviceModels.PID_Bootloader)).FirstOrDefault
            If dev IsNot Nothing Then

                HidDevice = dev
                HidDevice.Open(HidDevice.DeviceMode.Overlapped, HidDevice.DeviceMode.Overlapped)
                Timer1.Stop()
            End If

        Catch ex As Exception
            HidDevice_Removed(sender, e)
        End Try
    End Sub
    ' uso possochiudere x decidere se con la chiusura della form si interrompe la connes.
    Private possochiudere As Boolean = True
    Private Sub Bootloader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit closes this form again; under Mono that would call it here once more.
        If e IsNot Nothing AndAlso e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        Application.Exit()

        ' Only the unit leaving boot mode (HidDevice_Removed, without event args) starts the
        ' program again; a user closing the dialog quits it.
        If e Is Nothing Then Process.Start(Application.ExecutablePath)
    End Sub

    Private Sub Bootloader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Button1.Enabled = False
        Me.Button2.Enabled = False
        Me.TextBox1.Enabled = False
        Me.Label3.Text = "Status: disconnected"
        Timer1.Start()

    End Sub
    ''' <summary>
    ''' Invokes code on a control
    ''' </summary>
    ''' <typeparam name="T">Control type</typeparam>
    ''' <param name="Control">Control instance</param>
    ''' <param name="Action">The action to be executed</param>
    ''' <remarks>this module has the ability to simply invoke the control at your will from any thread.
    ''' If you need to invoke a control from a different thread, simply define it as such:
    ''' Invoke(Panel1, Sub() Panel1.Visible = False)
    ''' Conversely, if you need to invoke a control on its current thread, you can do so by changing the
    ''' "Control.InvokeRequired" to "false"
    ''' </remarks>
    Public Sub InvokeControl(Of T As Control)(Control As T, Action As [Action](Of T))

        If Control.InvokeRequired Then
            Control.Invoke(New Action(Of T, Action(Of T))(AddressOf InvokeControl), Control, Action)
        Else
            Action.Invoke(Control)
        End If
    End Sub

    Private Async Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' note the Async keyword, used in advanced multithreading
        ' Program stays disabled while the update runs, so a second click starts no second one.
        Button2.Enabled = False
        Await TaskEx.Run(AddressOf FirmwareUpdate)
        Button2.Enabled = True
    End Sub
End Class
