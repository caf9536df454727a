' Hosts a WebBrowser that opens the DorreLiaURL setting on load, and opens the DorreLiaURL or
' InstURL1 to InstURL15 settings from menu clicks, with toolbar buttons for refresh, back and
' forward. The browser's progress and status events are copied into the status strip's progress
' bar and label. Window size, location and state are read from My.Settings in Load and written
' back in FormClosed, so each session starts from the last normal bounds. Each navigation handler
' catches any exception from Navigate and shows strMessage in a message box instead, discarding
' the exception itself.
Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these items WithEvents lets a Handles clause bind to their events; no handler in
    ''' this class names any of them.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem136 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem137 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem138 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem139 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem140 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem141 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem142 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem143 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem144 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem145 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem146 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem147 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem148 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem149 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem151 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem152 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem153 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem154 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem155 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem156 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem157 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem158 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Reloads the page currently shown in WebBrowser1 without adding a history entry, so Back and
    ''' Forward are unaffected.
    ''' </summary>
    Private Sub ToolStripButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRefresh.Click
        Me.WebBrowser1.Refresh()
    End Sub

    ''' <summary>
    ''' GoBack returns False rather than throwing when there is no earlier page, so a click with
    ''' empty history does nothing; the returned value is ignored here.
    ''' </summary>
    Private Sub ToolStripButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBack.Click
        Me.WebBrowser1.GoBack()
    End Sub

    ''' <summary>
    ''' Like GoBack, GoForward returns False when there is no later page, and the result is ignored.
    ''' </summary>
    Private Sub ToolStripButtonForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonForward.Click
        Me.WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' Opens the same DorreLiaURL that Load opens, but its message box takes the default style, not
    ''' the Information style used by the other handlers.
    ''' </summary>
    Private Sub DorreLiacomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DorreLiacomToolStripMenuItem.Click
        Try
            WebBrowser1.Navigate(My.Settings.DorreLiaURL)
        Catch ex As Exception
            MsgBox(strMessage)
        End Try
    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' Maximum is set before Value so that Value is checked against the new range. Both are
        ' Long values narrowed by CInt, which throws if a count exceeds the Integer range. The
        ' control reports -1, or more than the maximum, once a page has loaded, so Value is kept
        ' within the range.
        ToolStripProgressBar1.Maximum = CInt(e.MaximumProgress)
        ' For example, a CurrentProgress of -1 becomes Max(-1, 0) = 0, and 150 against a Maximum
        ' of 100 becomes Min(150, 100) = 100, so the assignment never falls outside the bar's
        ' range.
        ToolStripProgressBar1.Value = Math.Min(Math.Max(CInt(e.CurrentProgress), 0), ToolStripProgressBar1.Maximum)
    End Sub

    ''' <summary>
    ''' Each status change replaces the label text, so the first one overwrites the waiting message
    ''' that Load puts there.
    ''' </summary>
    Private Sub WebBrowser1_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.StatusTextChanged
        ToolStripStatusLabel1.Text = Me.WebBrowser1.StatusText
    End Sub

    Private Sub frmBrowser_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form's own Size, Location and WindowState are still readable after this reference is
        ' cleared, so clearing it first does not affect the values saved below.
        frm_Browser = Nothing
        ' When maximized, Size and Location describe the maximized window, so bounds are saved
        ' only from the normal state; after a maximized close the earlier normal bounds stay in
        ' the settings.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.BrowserSize = Size
            My.Settings.BrowserLocation = Location
        End If
        ' The state is saved on every close but a minimized one, so the form can reopen maximized
        ' while keeping the last normal bounds, and never reopens minimized.
        If Me.WindowState <> FormWindowState.Minimized Then My.Settings.BrowserState = WindowState
    End Sub

    Private Sub frmBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nothing here is the Integer 0, so the size is restored unless width plus height is zero,
        ' as with an empty default Size; a saved 800 by 600 sums to 1400 and is applied.
        If My.Settings.BrowserSize.Height + My.Settings.BrowserSize.Width <> Nothing Then Me.Size = My.Settings.BrowserSize
        ' A location is compared whole, since its coordinates may be negative, so only a saved
        ' position of exactly 0,0 is not restored and the default placement is kept.
        If My.Settings.BrowserLocation <> Nothing Then Me.Location = My.Settings.BrowserLocation

        ' The bounds are restored before the state, so a form that reopens maximized still returns
        ' to the saved normal size and position when restored.
        Me.WindowState = My.Settings.BrowserState
        ' This text stays until the browser raises its first StatusTextChanged event, which
        ' replaces it.
        ToolStripStatusLabel1.Text = "Updating Links, Please Wait . . ."
        Me.Cursor = Cursors.WaitCursor
        ' A failing Navigate is reported but does not end Load, so the timer below is started
        ' whether or not navigation began.
        Try
            WebBrowser1.Navigate(My.Settings.DorreLiaURL)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
        ' Timer1 is started only after the wait cursor is set and the first navigation has been
        ' attempted.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Items 59 to 73 each open one InstURL setting, whose index is the item number minus 58; for
    ''' example, 59 opens InstURL1 and 73 opens InstURL15.
    ''' </summary>
    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL1)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 60 opens InstURL2, following the item number minus 58 pattern.
    ''' </summary>
    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 61 opens InstURL3; as in the other handlers, an exception only shows strMessage.
    ''' </summary>
    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 62 opens InstURL4.
    ''' </summary>
    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 63 opens InstURL5.
    ''' </summary>
    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 64 opens InstURL6.
    ''' </summary>
    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 65 opens InstURL7.
    ''' </summary>
    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 66 opens InstURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 67 opens InstURL9.
    ''' </summary>
    Private Sub ToolStripMenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem67.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 68 opens InstURL10.
    ''' </summary>
    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 69 opens InstURL11.
    ''' </summary>
    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 70 opens InstURL12.
    ''' </summary>
    Private Sub ToolStripMenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 71 opens InstURL13.
    ''' </summary>
    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 72 opens InstURL14.
    ''' </summary>
    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 73 opens InstURL15, the last setting in the range that starts at item 59.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

End Class
