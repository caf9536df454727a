''' <summary>
''' Shows the registration screen: a code typed in is decrypted and accepted only if it begins with
''' this machine's drive serial, and accepted codes are re-encrypted and saved to the user's
''' settings. The Register button then checks the license options and either keeps the form open or
''' closes it and brings up the splash screen and tray icon. When bolAbout is False, a timer counts
''' down before Register can be pressed, and Cancel exits the application.
''' </summary>
Public Class frmRegister
    Dim i As Int32
    Dim bolIsActive As Boolean = False
    Dim dblTotal As Double = 0
    ''' <summary>
    ''' When True, the form opens with Register already enabled as "Continue" and Cancel hidden, and
    ''' Cancel only closes the form.
    ''' </summary>
    Public bolAbout As Boolean = False
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mySecurity As New Security
        Dim strCode As String
        Dim strSerial As String

        If TextBox1.Text <> "" Then
            'Decrypt Password
            strCode = mySecurity.psDecrypt(TextBox1.Text)
            strSerial = fncGetHDSerial()

            ' The decrypted code must start with the whole serial. For example, an 8-character
            ' serial is compared with the code's first 8 characters.
            If Microsoft.VisualBasic.Left(strCode, strSerial.Length) = strSerial Then
                strCode = mySecurity.psEncrypt(strCode)
                SaveSetting("GalleFen", "Suite", "RegCode", strCode)
            Else
                MsgBox("The Registration Code You Entered Does Not Match This Computer!", MsgBoxStyle.Information)
            End If
        End If

        ' This runs even when nothing was entered or the code did not match. The form stays open
        ' only if both options return 0.
        If fncLicenseOption("LicenseExpire", False, 1) = 0 And fncLicenseOption("CalculatorEnabled", False, 1) = 0 Then
            MsgBox("Please Enter a Valid Registration Code!", MsgBoxStyle.Information)
        Else
            Me.Close()
            If frm_SplashScreen.CheckBox1.Checked = False Then
                frm_SplashScreen.Show()
            End If
            frm_SplashScreen.NotifyIcon1.Visible = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If bolAbout = True Then
            Me.Close()
            frmReg = Nothing
        Else
            Application.Exit()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frm_Purchase = New frmPurchase
        frm_Purchase.ShowDialog()
    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label7.Text = "License: " & fncGetHDSerial()
        Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString())

        If bolAbout = True Then
            Button1.Text = "Continue"
            Button1.Enabled = True
            Button2.Visible = False
        Else
            Timer1.Start()
            ' Ticks bring i to 3, 2 and 1, shown on the button, and the fourth tick enables
            ' "Continue".
            i = 4
        End If
    End Sub

    Private Sub frmRegister_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Clears the shared reference however the form is closed, so a new instance can be created
        ' later.
        frmReg = Nothing
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example")
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        i = i - 1
        If i = 0 Then
            bolIsActive = True
            Timer1.Stop()
            Button1.Text = "Continue"
            Button1.Enabled = True

        Else
            Button1.Text = i
        End If
    End Sub
End Class
