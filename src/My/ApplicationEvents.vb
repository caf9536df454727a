Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Without a licence, the register dialog comes before the launcher. The splash is made
        ''' first, so that the dialog's Continue can show it and its tray icon, which stay hidden
        ''' until then. Closing the dialog without a valid code ends the program.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If fncLicenseOption("LicenseExpire", False, 1) = 0 And fncLicenseOption("CalculatorEnabled", False, 1) = 0 Then
                frm_SplashScreen = Global.GalleFen.SplashScreen
                frm_SplashScreen.NotifyIcon1.Visible = False
                frmReg = New frmRegister
                frmReg.ShowDialog()
                e.Cancel = fncLicenseOption("LicenseExpire", False, 1) = 0 And fncLicenseOption("CalculatorEnabled", False, 1) = 0
            End If
        End Sub
    End Class

End Namespace
