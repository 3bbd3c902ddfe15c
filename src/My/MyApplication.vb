Namespace My

    ' The project's part of the application framework: LookupDrivingDistanceForm1 is the one window.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Project_8.My.Forms.LookupDrivingDistanceForm1
        End Sub
    End Class
End Namespace
