Namespace My

    Partial Friend Class MyApplication

        ' The program ends when its main form closes (ShutDownStyle). Under Mono, Application.Exit
        ' called inside a modal dialog, as the bootloader dialog does when the unit leaves boot
        ' mode, closes the main form but ends only the dialog's message loop, so the main loop
        ' would run on without a window. It ends here once the main form is gone.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, Sub()
                                             If MainForm IsNot Nothing AndAlso MainForm.IsDisposed Then
                                                 My.Settings.Save()
                                                 Environment.Exit(0)
                                             End If
                                         End Sub
        End Sub
    End Class
End Namespace
