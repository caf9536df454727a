Imports System.IO.File
Imports System.IO.StreamReader
Imports System.IO.Path
Imports System
Imports System.IO.Compression
Imports Chilkat
Imports Microsoft.Win32

Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

#Region "Other Links"

    ''' <summary>
    ''' Menu items 46 to 58 map one to one onto settings OthrURL8 to OthrURL20, an offset of 38
    ''' (item 46 opens OthrURL8, item 58 opens OthrURL20). A new entry must keep that pairing.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        ' A successful call replaces the page WebBrowser1 is showing. Every link handler in both
        ' partial files drives this one control, so the last link clicked decides what the view
        ' shows.
        Try
            ' The address comes from user settings each time the item is clicked, so a changed
            ' setting takes effect without reopening the window.
            WebBrowser1.Navigate(My.Settings.OthrURL8)
        Catch ex As Exception
            ' Every exception type ends here and the exception object is discarded, so the user
            ' never sees which address failed or why.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 47 opens OthrURL9, since 47 minus 38 is 9. Items 39 to 45, handled beside the supplier
    ''' and software links, already cover OthrURL1 to OthrURL7, so this run starts at OthrURL8.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL9)
        Catch ex As Exception
            ' strMessage is one form-level field declared beside the supplier links, so this box
            ' shows the same text as every other link failure in the form.
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL10)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 49 opens OthrURL11. The handlers here differ only in the menu item they handle and the
    ''' setting they read, so a new link needs a copy of one handler with just those two names
    ''' changed.
    ''' </summary>
    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL11)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL12)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 51 opens OthrURL13, since 51 minus 38 is 13.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL13)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL14)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause alone ties this method to the Click event of ToolStripMenuItem53, and the
    ''' method name plays no part. Renaming the method keeps the link working, while changing the
    ''' Handles target moves it to another item.
    ''' </summary>
    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL15)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL16)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 55 opens OthrURL17, since 55 minus 38 is 17.
    ''' </summary>
    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL17)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL18)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Item 57 opens OthrURL19, one below the final entry of the group.
    ''' </summary>
    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        Try
            WebBrowser1.Navigate(My.Settings.OthrURL19)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' With items 39 to 45 and this file's items 46 to 58, each of the twenty settings OthrURL1 to
    ''' OthrURL20 has exactly one menu item, and no two items open the same setting.
    ''' </summary>
    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        Try
            ' Last entry in the sequence. OthrURL20 is the highest setting this menu reads.
            WebBrowser1.Navigate(My.Settings.OthrURL20)
        Catch ex As Exception
            MsgBox(strMessage, MsgBoxStyle.Information)
        End Try
    End Sub

#End Region


End Class
