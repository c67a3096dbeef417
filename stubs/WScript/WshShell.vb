' Stand-in for the COM object "WScript.Shell" (and the shortcut object its CreateShortcut returns),
' for running the program on Linux/Mono. Form1.vb creates it late-bound with CreateObject("WScript.Shell").
' Mono's Interaction.CreateObject finds it by the ProgId attribute below: it searches the assembly that
' calls CreateObject, then every *.dll/*.exe in the application folder, for a public non-abstract class
' whose ProgId (or full name) matches, and creates it with its public parameterless constructor.
' The shortcut is written as a freedesktop-style text launcher instead of a Windows .lnk file.

<ComVisible(True), ProgId("WScript.Shell")>
Public Class WshShell

    ' Path of a special folder by its name, e.g. SpecialFolders("Desktop").
    Public ReadOnly Property SpecialFolders(name As String) As String
        Get
            If String.Equals(name, "Desktop", StringComparison.OrdinalIgnoreCase) Then
                Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                If String.IsNullOrEmpty(desktop) Then
                    desktop = Path.Combine(Environment.GetEnvironmentVariable("HOME") & "", "Desktop")
                End If
                Return desktop
            End If
            Dim folder As Environment.SpecialFolder
            If [Enum].TryParse(name, True, folder) Then Return Environment.GetFolderPath(folder)
            Return ""
        End Get
    End Property

    ' Returns a shortcut object for the given path; nothing is written until its Save().
    Public Function CreateShortcut(path As String) As WshShortcut
        Return New WshShortcut(path)
    End Function

End Class

<ComVisible(True)>
Public Class WshShortcut

    Private ReadOnly _fullName As String

    Public Sub New(path As String)
        _fullName = path
    End Sub

    Public ReadOnly Property FullName As String
        Get
            Return _fullName
        End Get
    End Property

    Public Property TargetPath As String = ""
    Public Property Arguments As String = ""
    Public Property WindowStyle As Integer = 1
    Public Property IconLocation As String = ""
    Public Property Description As String = ""
    Public Property WorkingDirectory As String = ""

    ' Writes the shortcut file as a freedesktop-style launcher.
    Public Sub Save()
        Dim lnkPath As String = _fullName
        ' callers build the path Windows-style (desktop + "\name.lnk")
        If Path.DirectorySeparatorChar <> "\"c Then lnkPath = lnkPath.Replace("\"c, Path.DirectorySeparatorChar)
        Dim folder As String = Path.GetDirectoryName(lnkPath)
        If Not String.IsNullOrEmpty(folder) AndAlso Not Directory.Exists(folder) Then
            Directory.CreateDirectory(folder)
        End If

        ' The launcher starts the program as start.sh does, through the script itself when the
        ' program was started by it (start.sh names itself in BUTLERS_START_SCRIPT).
        Dim script As String = Environment.GetEnvironmentVariable("BUTLERS_START_SCRIPT")
        Dim exec As String = If(String.IsNullOrEmpty(script), "env MONO_IOMAP=all mono """ & TargetPath & """", """" & script & """")
        If Not String.IsNullOrEmpty(Arguments) Then exec &= " " & Arguments

        Dim text As New System.Text.StringBuilder()
        text.Append("[Desktop Entry]").Append(vbLf)
        text.Append("Type=Application").Append(vbLf)
        text.Append("Name=").Append(Path.GetFileNameWithoutExtension(lnkPath)).Append(vbLf)
        text.Append("Comment=").Append(Description).Append(vbLf)
        text.Append("Exec=").Append(exec).Append(vbLf)
        text.Append("Path=").Append(WorkingDirectory).Append(vbLf)
        text.Append("Icon=").Append(IconLocation).Append(vbLf)
        File.WriteAllText(lnkPath, text.ToString())
    End Sub

End Class
