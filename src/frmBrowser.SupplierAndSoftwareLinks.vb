' Links menu items on the browser form to web addresses stored in application settings, so
' choosing an item loads that address into WebBrowser1. The handlers fall into four groups by
' setting prefix: InstURL, SuppURL, SoftURL and OthrURL. Each setting is read at the moment of the
' click, so a value changed in My.Settings while the program runs is used on the next click. No
' handler calls another or depends on call order. Their only shared state is the strMessage field
' and the WebBrowser1 control. Each handler wraps its Navigate call in Try/Catch and reports any
' failure with one generic dialog, discarding the exception.
Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failure dialog in these handlers shows this text unchanged, so editing it changes the
    ''' message for all four link groups at once. Because it is declared with Dim at class level, it
    ''' is Private to frmBrowser but still visible to the class's other partial files.
    ''' </summary>
    Dim strMessage As String = "Unable to open link that was clicked."

    ''' <summary>
    ''' Item 74 starts the institutions run at InstURL16, and no handler here opens InstURL1 to
    ''' InstURL15. The shape repeated throughout the file is the same: read one setting, pass it to
    ''' Navigate, and show a dialog if that throws.
    ''' </summary>
    Private Sub ToolStripMenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click
        Try
            ' Navigate only starts the load. A page that fails later, for example when the server
            ' is unreachable, fails inside the control and never reaches this Catch. Only errors
            ' raised during the call itself produce the dialog.
            WebBrowser1.Navigate(My.Settings.InstURL16)
        Catch ex As Exception
            ' The exception object is dropped and the user sees only strMessage, so the cause of a
            ' failure is not recorded anywhere and cannot be told apart from any other failure.
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub


    ''' <summary>
    ''' Item 76 opens InstURL18, the 18th link that Timer1_Tick names it after.
    ''' </summary>
    Private Sub ToolStripMenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Item 75 opens InstURL17, the 17th link that Timer1_Tick names it after.
    ''' </summary>
    Private Sub ToolStripMenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem75.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Item 77 opens InstURL19, so items 74 to 77 cover InstURL16 to InstURL19 in order.
    ''' </summary>
    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click
        Try
            WebBrowser1.Navigate(My.Settings.InstURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' YourLinkHereToolStripMenuItem1 belongs to the institutions group and opens InstURL20.
    ''' YourLinkHereToolStripMenuItem, without the 1, opens SuppURL20.
    ''' </summary>
    Private Sub YourLinkHereToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourLinkHereToolStripMenuItem1.Click
        ' Unlike the numbered institution items, this handler is tied to its menu entry by name
        ' rather than by number. Its place after InstURL19 comes only from the setting it reads.
        Try
            WebBrowser1.Navigate(My.Settings.InstURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' The supplier group begins here, and its numbering is shifted by one: item N opens
    ''' SuppURL(N-1). So ToolStripMenuItem2 opens SuppURL1, and ToolStripMenuItem11 opens SuppURL10.
    ''' Keep this offset in mind when matching a designer item to the setting it loads.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL1)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem11 is the first supplier item whose setting index, 10, has two digits while
    ''' staying one below the item number (11 - 1 = 10). The offset continues unchanged through item
    ''' 19.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem19 opens SuppURL18, the end of the unbroken run from item 2 to item 19. The
    ''' next supplier index is handled by item 78, out of sequence.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Item 78 supplies SuppURL19 even though its number sits far from the rest of the supplier
    ''' run. Only this Handles clause ties it to the supplier list, so renumbering menu items in the
    ''' designer must keep ToolStripMenuItem78 pointing here.
    ''' </summary>
    Private Sub ToolStripMenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem78.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Ends the supplier group at SuppURL20. YourLinkHereToolStripMenuItem,
    ''' YourLinkHereToolStripMenuItem1 and YourLinkHereToolStripMenuItem2 differ only by suffix, yet
    ''' each selects a different settings group. Swapping their Handles clauses would send users to
    ''' the wrong list.
    ''' </summary>
    Private Sub YourLinkHereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourLinkHereToolStripMenuItem.Click
        Try
            WebBrowser1.Navigate(My.Settings.SuppURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' The software group uses a different offset: item N opens SoftURL(N-19). So
    ''' ToolStripMenuItem20 opens SoftURL1, and ToolStripMenuItem37 opens SoftURL18 (37 - 19 = 18).
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL1)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL8)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL9)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Try
            ' Checking the offset mid-run: 29 - 19 = 10, so ToolStripMenuItem29 opens SoftURL10,
            ' just as the supplier items reached SuppURL10 through item 11.
            WebBrowser1.Navigate(My.Settings.SoftURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem35 minus 19 gives SoftURL16. The pairing holds through item 37, and item 38
    ''' then takes SoftURL19, so the numbered software items end one index short of the group's last
    ''' setting.
    ''' </summary>
    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Item 38 opens SoftURL19, the highest software index reached through the numbered items.
    ''' SoftURL20 is reached only through YourLinkHereToolStripMenuItem2.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' YourLinkHereToolStripMenuItem2 opens SoftURL20, the last software link.
    ''' </summary>
    Private Sub YourLinkHereToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourLinkHereToolStripMenuItem2.Click
        Try
            WebBrowser1.Navigate(My.Settings.SoftURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' The other-links group uses its own offset: item N opens OthrURL(N-38). So
    ''' ToolStripMenuItem39 opens OthrURL1 and ToolStripMenuItem45 opens OthrURL7. No handler here
    ''' opens an OthrURL index above 7.
    ''' </summary>
    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL1)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL2)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL3)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL4)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' 43 - 38 = 5, so this item loads OthrURL5. Like every handler in the file, it reports a
    ''' failed Navigate call only through the shared strMessage.
    ''' </summary>
    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL5)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL6)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

    ''' <summary>
    ''' This is the last handler in the file and the end of the OthrURL run. It is bound to its menu
    ''' item solely through the Handles clause, so removing or renaming ToolStripMenuItem45 in the
    ''' designer stops this method from compiling until the clause is updated.
    ''' </summary>
    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL7)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)

        End Try
    End Sub

End Class
