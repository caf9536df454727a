Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

#Region "Navigation Events"

    ''' <summary>
    ''' Each menu item opens one address taken from application settings, so the links live in
    ''' settings rather than code. Item numbers are offset from setting numbers: items 128 to 138
    ''' open FabrURL10 to FabrURL20 (setting = item - 118, e.g. 131 opens FabrURL13). Keep that
    ''' offset when adding or renumbering items.
    ''' </summary>
    Private Sub ToolStripMenuItem128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem128.Click
        Try
            ' Navigate only starts the load and returns. An unreachable host or a failed page does
            ' not throw here, so this Catch only sees errors raised when the call is made.
            WebBrowser1.Navigate(My.Settings.FabrURL10)
        Catch ex As Exception
            ' The notice is the same strMessage used by every navigation handler of frmBrowser, so
            ' it cannot name FabrURL10 as the setting that failed.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 129 minus 118 gives FabrURL11.
    ''' </summary>
    Private Sub ToolStripMenuItem129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem129.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL11)
        Catch ex As Exception
            ' The Information style gives a single OK button and no retry is offered, so the user
            ' clicks the item again to try once more.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 130 minus 118 gives FabrURL12.
    ''' </summary>
    Private Sub ToolStripMenuItem130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem130.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The address of the page loaded from this item reaches the address box only through
    ''' DocumentCompleted, not from this handler.
    ''' </summary>
    Private Sub ToolStripMenuItem131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem131.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 132 minus 118 gives FabrURL14.
    ''' </summary>
    Private Sub ToolStripMenuItem132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem132.Click
        Try
            ' Each setting is a generated My.Settings property, so renaming FabrURL14 stops this
            ' line compiling until the name here is changed as well.
            WebBrowser1.Navigate(My.Settings.FabrURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 133 minus 118 gives FabrURL15.
    ''' </summary>
    Private Sub ToolStripMenuItem133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem133.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 134 minus 118 gives FabrURL16.
    ''' </summary>
    Private Sub ToolStripMenuItem134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem134.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL16)
        Catch ex As Exception
            ' Nothing in the Catch touches the address box, so it still shows the last page that
            ' finished loading.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 135 minus 118 gives FabrURL17.
    ''' </summary>
    Private Sub ToolStripMenuItem135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem135.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL17)
        Catch ex As Exception
            ' The notice is modal and must be closed before the browser form can be used again;
            ' nothing about the failure is kept once it is closed.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to the item's Click event, which requires the item to be
    ''' declared WithEvents in this class.
    ''' </summary>
    Private Sub ToolStripMenuItem136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem136.Click
        ' Item 136 minus 118 gives FabrURL18.
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 137 minus 118 gives FabrURL19.
    ''' </summary>
    Private Sub ToolStripMenuItem137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem137.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 138 minus 118 gives 20, the last fabricator setting; the erector items after it use an
    ''' offset of 138 instead.
    ''' </summary>
    Private Sub ToolStripMenuItem138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem138.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The erection entries start here, and numbering restarts at ErctURL1. Items 139 to 158 open
    ''' ErctURL1 to ErctURL20 (setting = item - 138, e.g. 145 opens ErctURL7).
    ''' </summary>
    Private Sub ToolStripMenuItem139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem139.Click
        ' Item 139 minus 138 gives 1, so the offset jumps by 20 at this item and it opens
        ' ErctURL1.
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL1)
        Catch ex As Exception
            ' After a click on item 139, the setting to check when this notice appears is
            ' ErctURL1.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 140 minus 138 gives ErctURL2, the second erector link.
    ''' </summary>
    Private Sub ToolStripMenuItem140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem140.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 141 minus 138 gives ErctURL3.
    ''' </summary>
    Private Sub ToolStripMenuItem141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem141.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 142 minus 138 gives ErctURL4.
    ''' </summary>
    Private Sub ToolStripMenuItem142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem142.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 143 minus 138 gives ErctURL5.
    ''' </summary>
    Private Sub ToolStripMenuItem143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem143.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 144 minus 138 gives ErctURL6.
    ''' </summary>
    Private Sub ToolStripMenuItem144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem144.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem145.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 146 minus 138 gives ErctURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem146.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL8)
        Catch ex As Exception
            ' Each handler reads only its own setting, so a bad ErctURL8 value affects item 146
            ' alone and leaves every other link as it was.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 147 minus 138 gives ErctURL9.
    ''' </summary>
    Private Sub ToolStripMenuItem147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem147.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 148 minus 138 gives 10, the first two-digit erector setting, ErctURL10.
    ''' </summary>
    Private Sub ToolStripMenuItem148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem148.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 149 minus 138 gives ErctURL11.
    ''' </summary>
    Private Sub ToolStripMenuItem149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem149.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 150 minus 138 gives ErctURL12.
    ''' </summary>
    Private Sub ToolStripMenuItem150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem150.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 151 minus 138 gives ErctURL13.
    ''' </summary>
    Private Sub ToolStripMenuItem151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem151.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 152 minus 138 gives ErctURL14.
    ''' </summary>
    Private Sub ToolStripMenuItem152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem152.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 153 minus 138 gives ErctURL15.
    ''' </summary>
    Private Sub ToolStripMenuItem153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem153.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 154 minus 138 gives ErctURL16.
    ''' </summary>
    Private Sub ToolStripMenuItem154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem154.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 155 minus 138 gives ErctURL17.
    ''' </summary>
    Private Sub ToolStripMenuItem155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem155.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 156 minus 138 gives ErctURL18.
    ''' </summary>
    Private Sub ToolStripMenuItem156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem156.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 157 minus 138 gives ErctURL19.
    ''' </summary>
    Private Sub ToolStripMenuItem157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem157.Click
        Try
            WebBrowser1.Navigate(My.Settings.ErctURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 158 minus 138 gives 20, the last erector setting.
    ''' </summary>
    Private Sub ToolStripMenuItem158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem158.Click
        Try
            ' As with the other links, a failure here leaves the page already shown, and the
            ' address box keeps its text because DocumentCompleted runs only for a load that was
            ' started.
            WebBrowser1.Navigate(My.Settings.ErctURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The search button uses a fixed address instead of a setting and passes no query, so it only
    ''' opens the search engine's start page in the embedded browser.
    ''' </summary>
    Private Sub ToolStripButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearch.Click
        ' The address is a literal, so changes to the link settings never affect this button; as
        ' with the links, the address box changes only when DocumentCompleted runs for the page
        ' that loads.
        Try
            WebBrowser1.Navigate("http://www.google.com")
        Catch ex As Exception
            ' The same shared notice appears here, so a failed search page looks no different to
            ' the user from a failed link.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

#End Region

End Class
