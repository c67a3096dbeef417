<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh folder for the simulated unit of stubs/HidLibrary, named by BUTLER_DEVICE_DIR while
''' the test runs; disposing it unplugs the unit.
''' </summary>
Public Class SimulatedUnit
    Implements IDisposable

    ''' <summary>
    ''' A new GUID per instance gives each test its own device folder.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "butler-unit-" & Guid.NewGuid().ToString("N"))

    Public Sub New(Optional ByVal model As String = Nothing, Optional ByVal eeprom As ClassEeprom = Nothing)
        Directory.CreateDirectory(Folder)
        ' The variable is process-wide, so the most recently created unit is the one in use. The
        ' assembly attribute above runs the tests one at a time for that reason.
        Environment.SetEnvironmentVariable("BUTLER_DEVICE_DIR", Folder)
        ' The image file is written before the model file, so it is already there when the unit is
        ' plugged.
        If eeprom IsNot Nothing Then eeprom.SaveFile(FilePath("eeprom.bin"))
        If model IsNot Nothing Then Plug(model)
    End Sub

    Public Function FilePath(ByVal name As String) As String
        Return Path.Combine(Folder, name)
    End Function

    Public Sub Plug(ByVal model As String)
        File.WriteAllText(FilePath("model"), model)
    End Sub

    Public Sub Unplug()
        File.Delete(FilePath("model"))
    End Sub

    Public Function Commands() As String()
        If Not File.Exists(FilePath("commands.log")) Then Return New String() {}
        ' FileShare.ReadWrite lets the log be read while its writer still holds it open. The text
        ' is split on LF with empty lines dropped, and a missing log gives an empty array.
        Using reader As New StreamReader(New FileStream(FilePath("commands.log"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    Public Function Eeprom() As ClassEeprom
        Dim image As New ClassEeprom
        ' LoadFile's result is not checked here, so a missing eeprom.bin gives back an image that
        ' was never loaded.
        image.LoadFile(FilePath("eeprom.bin"))
        Return image
    End Function

    ''' <summary>
    ''' Waits up to the timeout for the condition.
    ''' </summary>
    Public Shared Function WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        ' The condition is tested before the deadline, so one that is already true returns True at
        ' once. Otherwise it is polled every 10 ms against the wall clock until it holds or the
        ' deadline passes.
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > limit Then Return False
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Unplug()
        HidLibrary.HidControl.GetInstance().GetDeviceByPredicate(Function(d) True)
    End Sub
End Class
