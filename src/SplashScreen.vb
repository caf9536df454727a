''' <summary>
''' Acts as the launcher and tray-icon hub for the suite. Its buttons and menu items create the
''' shared calculator, toolbox, browser and time-log forms on first use, then show and activate
''' them. The same instances are reused on later calls, and their references live outside this
''' class. A checkbox persists a hide-splash flag through SaveSetting, which Load reads back. When
''' the flag is set, the first timer tick hides this form and opens the calculator, and left-clicks
''' on the tray icon toggle the calculator instead of this form. The reset items close a form, zero
''' its stored size and location, and then build a fresh instance.
''' </summary>
Public NotInheritable Class SplashScreen



    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Stores the text of Boolean.ToString, "True" or "False", which is exactly the string Load
        ' compares against.
        SaveSetting("GalleFen", "Suite", "HideSplashScreen", CheckBox1.Checked.ToString)

    End Sub

    ''' <summary>
    ''' Only a stored "True" ticks the box; the default "False" covers first run. Setting Checked
    ''' here raises CheckedChanged, which writes the same value back.
    ''' </summary>
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-- Check If Splash Screen Should be Invisible or Icon should be Visible --'
        If GetSetting("GalleFen", "Suite", "HideSplashScreen", "False") = "True" Then CheckBox1.Checked = True

    End Sub

    ''' <summary>
    ''' Right-clicks fall through untouched, which leaves the icon's context menu to the right
    ''' button.
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        '-- Check if the user clicked on the icon with the left mouse button --'
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' With the box ticked, each left-click cycles the calculator: create it if none
            ' exists, show it if hidden, hide it if visible. Otherwise the click toggles this
            ' form.
            If CheckBox1.Checked Then
                If frm_Calculator Is Nothing Then

                    frm_Calculator = New frmCalculator
                    frm_Calculator.Show()
                    frm_Calculator.Activate()

                ElseIf frm_Calculator.Visible = False Then

                    frm_Calculator.Show()
                    frm_Calculator.Activate()
                Else
                    ' A visible calculator is hidden, not closed, so the same instance and its
                    ' state come back on the next click.
                    frm_Calculator.Hide()
                End If
            Else
                ' MainForm is visible so hide it
                If Me.Visible = True Then
                    Me.Hide()
                Else
                    Me.Show()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Open Calculator
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '-- Open Calculator --'
        ShowCalculatorToolStripMenuItem_Click(Nothing, Nothing)

        '-- Minimize Splash Screen When Clicked --'
        '-- Closing This Form Will End Processes --'
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Open Toolbox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        '--Open Toolbox --'
        ShowToolboxToolStripMenuItem_Click(Nothing, Nothing)

        '-- Minimize Splash Screen When Clicked --'
        '-- Closing This Form Will End Processes --'
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Open Browser
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        '-- Open Browser --'
        ShowBrowserToolStripMenuItem_Click(Nothing, Nothing)

        '-- Minimize Splash Screen When Clicked --'
        '-- Closing This Form Will End Processes --'
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Exit Application
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 and the Exit menu item close this form, while the other buttons only hide it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Minimize Form Only
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This hides the form; a left-click on the tray icon brings it back while the box is
        ' unticked.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Open Link in web-browser
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub DorreLiacomHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DorreLiacomHomeToolStripMenuItem.Click
        Try
            ' The address is read from application settings. Any exception from Process.Start is
            ' caught and reported with a generic message instead of propagating.
            Process.Start(My.Settings.DorreLiaURL)
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    ''' <summary>
    ''' Open the main Calculator
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ShowCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCalculatorToolStripMenuItem.Click
        ' The instance is created lazily and then kept, so later clicks just reshow it. Activate
        ' after Show brings an already open window to the front and gives it focus.
        If frm_Calculator Is Nothing Then
            frm_Calculator = New frmCalculator
        End If
        frm_Calculator.Show()
        frm_Calculator.Activate()
    End Sub

    ''' <summary>
    ''' Open the Functions Toolbox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ShowToolboxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolboxToolStripMenuItem.Click
        ' Follows the same create-once, show and activate pattern as the calculator.
        If frm_Toolbox Is Nothing Then
            frm_Toolbox = New frmToolbox
        End If
        frm_Toolbox.Show()
        frm_Toolbox.Activate()
    End Sub

    ''' <summary>
    ''' Open the Browser For Custom Scripting
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ShowBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowBrowserToolStripMenuItem.Click
        ' Follows the same create-once, show and activate pattern, for the browser form.
        If frm_Browser Is Nothing Then
            frm_Browser = New frmBrowser
        End If
        frm_Browser.Show()
        frm_Browser.Activate()
    End Sub

    ''' <summary>
    ''' Open the Time Log
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ShowTimelogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTimelogToolStripMenuItem.Click
        ' Follows the same create-once pattern; no button opens this form, only the menu item.
        If frm_TimeLog Is Nothing Then
            frm_TimeLog = New frmTimelog
        End If
        frm_TimeLog.Show()
        frm_TimeLog.Activate()
    End Sub
    Private Sub AboutDorreLiacomSuiteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutDorreLiacomSuiteToolStripMenuItem1.Click
        ' ShowDialog blocks until the dialog closes. The dialog is shown only while frm_About is
        ' Nothing, so once it is assigned, later clicks do nothing here.
        If frm_About Is Nothing Then
            frm_About = New frmAbout
            frm_About.ShowDialog()
        End If
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        ' bolAbout is set before ShowDialog, so the registration form already holds the value when
        ' it loads.
        If frmReg Is Nothing Then
            frmReg = New frmRegister
            frmReg.bolAbout = True
            frmReg.ShowDialog()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer is stopped first so the startup work runs once. frm_SplashScreen is pointed at
    ''' this form, and Panel1 becomes visible in both branches. With the box ticked, the form hides
    ''' and a new calculator replaces any existing frm_Calculator reference, shown without Activate.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        frm_SplashScreen = Me

        If CheckBox1.Checked Then
            Me.Hide()
            Panel1.Visible = True
            frm_Calculator = New frmCalculator
            frm_Calculator.Show()
        Else
            Panel1.Visible = True
        End If
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Try
            ' The help file is expected beside the executable. The path is joined with a forward
            ' slash, and failures end in the same generic message as the links.
            Process.Start(Application.StartupPath & "/GalleFen.chm")
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    Private Sub DonateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateToolStripMenuItem.Click
        ' The donation address is read from application settings.
        Process.Start(My.Settings.PayPalUrl)
    End Sub
    Private Sub ButtonDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDonate.Click
        ' Reuses the menu handler and passes Nothing, since that handler reads neither argument.
        DonateToolStripMenuItem_Click(Nothing, Nothing)
    End Sub
    Private Sub GalleFenUserForumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GalleFenUserForumToolStripMenuItem.Click
        Process.Start("http://www.forum.example/smf/")
    End Sub

    ''' <summary>
    ''' The old calculator is closed before the settings change. A zero Size and Point are stored,
    ''' compact mode and the tape are switched off, and only then is a new instance built and shown.
    ''' </summary>
    Private Sub ResetCalculatorSizeAndLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCalculatorSizeAndLocationToolStripMenuItem.Click
        If frm_Calculator IsNot Nothing Then
            frm_Calculator.Close()
        End If
        ' Point and Size are structures and start at zero, so the assignments below just spell out
        ' the reset values.
        Dim NewPoint As Point, NewSize As Size
        NewSize.Width = 0
        NewSize.Height = 0
        My.Settings.CalcSize = NewSize
        NewPoint.X = 0
        NewPoint.Y = 0
        My.Settings.CalcLocation = NewPoint
        My.Settings.CalcCompactMode = False
        My.Settings.CalcShowTape = False


        frm_Calculator = New frmCalculator
        frm_Calculator.Show()
    End Sub
    ''' <summary>
    ''' Follows the same close, zero and recreate order as the calculator reset, with no mode flags
    ''' to clear.
    ''' </summary>
    Private Sub ResetToolboxSizeAndLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolboxSizeAndLocationToolStripMenuItem.Click
        If frm_Toolbox IsNot Nothing Then
            frm_Toolbox.Close()
        End If

        Dim NewPoint As Point, NewSize As Size
        NewSize.Width = 0
        NewSize.Height = 0
        My.Settings.ToolboxSize = NewSize
        NewPoint.X = 0
        NewPoint.Y = 0
        My.Settings.ToolboxLocation = NewPoint
        frm_Toolbox = New frmToolbox
        frm_Toolbox.Show()
    End Sub
    ''' <summary>
    ''' Besides the zeroed size and location, this stores a Normal window state for the browser.
    ''' </summary>
    Private Sub ResetBrowserSizeAndLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBrowserSizeAndLocationToolStripMenuItem.Click
        ' Follows the same sequence as the other resets, so every setting is written before the
        ' new browser is constructed.
        If frm_Browser IsNot Nothing Then
            frm_Browser.Close()
        End If

        Dim NewPoint As Point, NewSize As Size
        NewSize.Width = 0
        NewSize.Height = 0
        My.Settings.BrowserSize = NewSize
        NewPoint.X = 0
        NewPoint.Y = 0
        My.Settings.BrowserLocation = NewPoint
        My.Settings.BrowserState = FormWindowState.Normal
        frm_Browser = New frmBrowser
        frm_Browser.Show()
    End Sub

    Private Sub SupportRequestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportRequestToolStripMenuItem.Click
        Try
            ' Uses the same catch-and-report handling as the settings-based link, but with a fixed
            ' address.
            Process.Start("http://www.support.example/index.php?pr=Support_Request")
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
End Class
