Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both the Go button and the Enter key in the address box run this handler, so it must not
    ''' rely on sender or e, which are Nothing on the Enter path.
    ''' </summary>
    Private Sub ToolStripButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonGo.Click
        ' Navigate only starts an asynchronous load, so this catch covers errors raised while
        ' starting it; a page that fails later to load is not reported here.
        Try
            ' The exception detail is dropped, so a malformed or empty address only produces the
            ' shared notice and the current page stays as it was.
            WebBrowser1.Navigate(ToolStripTextBoxAddress.Text)
        Catch ex As Exception
            ' The same strMessage text appears whichever address failed; with the Information
            ' style the box has a single OK button, and this handler waits until it is closed.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The box is refreshed only once a document has finished loading, so whatever the user typed
    ''' is replaced by the address actually reached. This event can fire more than once for a page
    ''' with frames, but Url always gives the top-level address.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Because the box is filled here rather than in the Go handler, menu links, the search
        ' button, links clicked inside the page and redirects all leave their final address in the
        ' box, not only typed entries.
        ToolStripTextBoxAddress.Text = WebBrowser1.Url.ToString
    End Sub

    ''' <summary>
    ''' Resize also fires repeatedly while the user drags a window edge, so the address box follows
    ''' the width as it changes; the Go button keeps its own width and only the text box grows or
    ''' shrinks.
    ''' </summary>
    Private Sub frmBrowser_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Size is a structure, so its width cannot be changed in place through the Size property;
        ' a local copy is built and then assigned as a whole.
        Dim AddressBoxSize As Size
        ' The width is taken from the full form width; for example, an 800 wide form with a 30
        ' wide Go button gives 800 - 30 - 20 = 750.
        AddressBoxSize.Width = Me.Width - ToolStripButtonGo.Size.Width - 20
        ' The height is kept as it is, so only the width follows the window.
        AddressBoxSize.Height = ToolStripTextBoxAddress.Height
        ' Me.Width is the outer width of the window including its border, so the 20 is taken from
        ' that outer figure, not from the client area.
        ToolStripTextBoxAddress.Size = AddressBoxSize
    End Sub

    ''' <summary>
    ''' Only Enter acts, and every other key released in the box is ignored, so typing just edits
    ''' the text; KeyCode carries no modifier flags, so Shift+Enter or Ctrl+Enter also starts
    ''' navigation.
    ''' </summary>
    Private Sub ToolStripTextBoxAddress_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBoxAddress.KeyUp
        ' KeyUp is used, so the navigation starts when Enter is released rather than while it is
        ' held down.
        If e.KeyCode = Keys.Enter Then
            ' The Go handler is called directly so typed addresses and button clicks share one
            ' navigation and error path.
            ToolStripButtonGo_Click(Nothing, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Print preview, print and page setup all act on the document currently loaded in the browser
    ''' control.
    ''' </summary>
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' The preview shows whatever page WebBrowser1 last loaded, whether it came from the
        ' address box, a menu link or the search button.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    ''' <summary>
    ''' ButtonClick fires only for the main part of the split button, not for its drop-down arrow.
    ''' </summary>
    Private Sub ToolStripButtonPrint_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.ButtonClick
        ' Unlike the control's Print method, which prints at once, this opens the print dialog
        ' first, so the printer and copies are chosen before anything is printed.
        WebBrowser1.ShowPrintDialog()
    End Sub

    ''' <summary>
    ''' Page setup changes affect the previews and prints made after it, so it has to be opened
    ''' before the preview or print it should change.
    ''' </summary>
    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        WebBrowser1.ShowPageSetupDialog()
    End Sub

    ''' <summary>
    ''' Engineer links follow a fixed offset: ToolStripMenuItem79 through 98 open EngrURL1 through
    ''' 20, so the item number minus 78 gives the setting index, for example item 84 opens EngrURL6.
    ''' </summary>
    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click
        ' Each link handler has its own Try around one Navigate call, so a failure on one item
        ' shows the notice and leaves the page already shown as it was.
        Try
            ' The setting is read at click time, so a changed address takes effect on the next
            ' click without reopening the form.
            WebBrowser1.Navigate(My.Settings.EngrURL1)
        Catch ex As Exception
            ' When this notice follows a click on item 79, the value to check is the EngrURL1
            ' setting, since nothing from ex reaches the user.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 80 minus 78 gives 2, so this opens EngrURL2.
    ''' </summary>
    Private Sub ToolStripMenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem80.Click
        Try
            ' The page that loads replaces the one shown, and DocumentCompleted then copies its
            ' address into the address box.
            WebBrowser1.Navigate(My.Settings.EngrURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 81 minus 78 gives EngrURL3.
    ''' </summary>
    Private Sub ToolStripMenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem81.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL3)
        Catch ex As Exception
            ' The message box is modal, so the browser form cannot be used again until the notice
            ' is closed.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 82 minus 78 gives EngrURL4.
    ''' </summary>
    Private Sub ToolStripMenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem82.Click
        Try
            ' Navigate returns before the page arrives, so any line added after it runs while the
            ' page is still loading.
            WebBrowser1.Navigate(My.Settings.EngrURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 83 minus 78 gives EngrURL5.
    ''' </summary>
    Private Sub ToolStripMenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem83.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem84.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 85 minus 78 gives EngrURL7.
    ''' </summary>
    Private Sub ToolStripMenuItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem85.Click
        Try
            ' Catching Exception takes in every exception type the call can raise while starting,
            ' so none of them escapes this click.
            WebBrowser1.Navigate(My.Settings.EngrURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 86 minus 78 gives EngrURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 87 minus 78 gives EngrURL9.
    ''' </summary>
    Private Sub ToolStripMenuItem87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem87.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 88 minus 78 gives 10, the first two-digit engineer setting, EngrURL10.
    ''' </summary>
    Private Sub ToolStripMenuItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem88.Click
        Try
            ' My.Settings exposes each setting as a generated property, so renaming or removing
            ' EngrURL10 stops this line compiling until the name here is changed too.
            WebBrowser1.Navigate(My.Settings.EngrURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 89 minus 78 gives EngrURL11.
    ''' </summary>
    Private Sub ToolStripMenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem89.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 90 minus 78 gives EngrURL12.
    ''' </summary>
    Private Sub ToolStripMenuItem90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem90.Click
        Try
            ' A page opened here is also the one that print preview, print and page setup act on
            ' until another page loads.
            WebBrowser1.Navigate(My.Settings.EngrURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 91 minus 78 gives EngrURL13.
    ''' </summary>
    Private Sub ToolStripMenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem91.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 92 minus 78 gives EngrURL14.
    ''' </summary>
    Private Sub ToolStripMenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem92.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 93 minus 78 gives EngrURL15.
    ''' </summary>
    Private Sub ToolStripMenuItem93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem93.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 94 minus 78 gives EngrURL16.
    ''' </summary>
    Private Sub ToolStripMenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem94.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 95 minus 78 gives EngrURL17.
    ''' </summary>
    Private Sub ToolStripMenuItem95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem95.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 96 minus 78 gives EngrURL18.
    ''' </summary>
    Private Sub ToolStripMenuItem96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem96.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 97 minus 78 gives EngrURL19.
    ''' </summary>
    Private Sub ToolStripMenuItem97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem97.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 98 minus 78 gives 20, the last engineer setting; the next item, 99, starts the detailer
    ''' links at DtlrURL1.
    ''' </summary>
    Private Sub ToolStripMenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem98.Click
        Try
            WebBrowser1.Navigate(My.Settings.EngrURL20)
        Catch ex As Exception
            ' Every handler shows the same strMessage, so a failed engineer link and a failed
            ' detailer link look alike to the user.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Detailer links follow a fixed offset: ToolStripMenuItem99 through 118 open DtlrURL1 through
    ''' 20, so the item number minus 98 gives the setting index, for example item 105 opens
    ''' DtlrURL7.
    ''' </summary>
    Private Sub ToolStripMenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem99.Click
        ' Item 99 minus 98 gives 1, so the offset changes from 78 to 98 at this item and it opens
        ' DtlrURL1.
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL1)
        Catch ex As Exception
            ' A failure here reports only the shared notice; the setting to check after a click on
            ' item 99 is DtlrURL1.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 100 minus 98 gives DtlrURL2, the second detailer link.
    ''' </summary>
    Private Sub ToolStripMenuItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem100.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 101 minus 98 gives DtlrURL3.
    ''' </summary>
    Private Sub ToolStripMenuItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 102 minus 98 gives DtlrURL4.
    ''' </summary>
    Private Sub ToolStripMenuItem102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem102.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 103 minus 98 gives DtlrURL5.
    ''' </summary>
    Private Sub ToolStripMenuItem103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem103.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 104 minus 98 gives DtlrURL6.
    ''' </summary>
    Private Sub ToolStripMenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem104.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem105.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 106 minus 98 gives DtlrURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem106.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 107 minus 98 gives DtlrURL9.
    ''' </summary>
    Private Sub ToolStripMenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem107.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 108 minus 98 gives 10, the first two-digit detailer setting, DtlrURL10.
    ''' </summary>
    Private Sub ToolStripMenuItem108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem108.Click
        Try
            ' From DtlrURL10 on the setting names gain a digit, while the offset between item and
            ' setting stays 98.
            WebBrowser1.Navigate(My.Settings.DtlrURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 109 minus 98 gives DtlrURL11.
    ''' </summary>
    Private Sub ToolStripMenuItem109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem109.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 110 minus 98 gives DtlrURL12.
    ''' </summary>
    Private Sub ToolStripMenuItem110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem110.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 111 minus 98 gives DtlrURL13.
    ''' </summary>
    Private Sub ToolStripMenuItem111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem111.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 112 minus 98 gives DtlrURL14.
    ''' </summary>
    Private Sub ToolStripMenuItem112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem112.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 113 minus 98 gives DtlrURL15.
    ''' </summary>
    Private Sub ToolStripMenuItem113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem113.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 114 minus 98 gives DtlrURL16.
    ''' </summary>
    Private Sub ToolStripMenuItem114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem114.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 115 minus 98 gives DtlrURL17.
    ''' </summary>
    Private Sub ToolStripMenuItem115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem115.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 116 minus 98 gives DtlrURL18.
    ''' </summary>
    Private Sub ToolStripMenuItem116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem116.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 117 minus 98 gives DtlrURL19.
    ''' </summary>
    Private Sub ToolStripMenuItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem117.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 118 minus 98 gives 20, the last detailer setting; item 119 below restarts at FabrURL1
    ''' with an offset of 118.
    ''' </summary>
    Private Sub ToolStripMenuItem118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem118.Click
        Try
            WebBrowser1.Navigate(My.Settings.DtlrURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fabricator links follow a fixed offset: ToolStripMenuItem119 through 127 open FabrURL1
    ''' through 9, so the item number minus 118 gives the setting index, for example item 123 opens
    ''' FabrURL5.
    ''' </summary>
    Private Sub ToolStripMenuItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem119.Click
        ' Item 119 minus 118 gives FabrURL1; the fabricator items continue past 127 in the other
        ' partial declaration of frmBrowser, where items 128 to 138 keep the same offset.
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL1)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 120 minus 118 gives FabrURL2.
    ''' </summary>
    Private Sub ToolStripMenuItem120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem120.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 121 minus 118 gives FabrURL3, the third fabricator link.
    ''' </summary>
    Private Sub ToolStripMenuItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem121.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 122 minus 118 gives FabrURL4.
    ''' </summary>
    Private Sub ToolStripMenuItem122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem122.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem123.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL5)
        Catch ex As Exception
            ' After this notice the page shown is still the one that was loaded before the click.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 124 minus 118 gives FabrURL6.
    ''' </summary>
    Private Sub ToolStripMenuItem124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem124.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 125 minus 118 gives FabrURL7.
    ''' </summary>
    Private Sub ToolStripMenuItem125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem125.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 126 minus 118 gives FabrURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem126.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 127 minus 118 gives FabrURL9; FabrURL10 onward is opened from item 128 in the other
    ''' partial declaration of frmBrowser.
    ''' </summary>
    Private Sub ToolStripMenuItem127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem127.Click
        Try
            WebBrowser1.Navigate(My.Settings.FabrURL9)
        Catch ex As Exception
            ' As with every link, a failure here leaves the page already shown and the address box
            ' unchanged, since no load was started for DocumentCompleted to report.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

End Class
