' Builds a purchase request from four add-on check boxes. Each box change reruns subCalcTotal,
' which sums the checked prices into dblTotal, shows it, and enables the buy button only when
' something is checked. On load, boxes whose license option reads 1 are disabled. The buy handler
' turns the selection and disk serial into a registration code, fills it and the price into a
' payment URL, and opens it in a browser.
Option Strict On
Public Class frmPurchase
    Private dblTotal As Double

    Private Sub subCalcTotal()
        ' Reset first, because each change recomputes from every box's current state rather than
        ' adjusting the previous total.
        dblTotal = 0

        ' Plain assignment is enough here since the total was just zeroed; e.g. boxes 1 and 3
        ' checked give 4.95 + 9.95.
        If CheckBox1.Checked Then dblTotal = 4.95
        If CheckBox2.Checked Then dblTotal = dblTotal + 4.95
        If CheckBox3.Checked Then dblTotal = dblTotal + 9.95
        If CheckBox4.Checked Then dblTotal = dblTotal + 4.95
        Label3.Text = "Total: " & Format(dblTotal, "Currency")

        If Not CheckBox1.Checked And Not CheckBox2.Checked And Not CheckBox3.Checked And Not CheckBox4.Checked Then
            Button3.Enabled = False
        Else
            Button3.Enabled = True
        End If
    End Sub

    Private Sub frmPurchase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Clears the reference held in frm_Purchase once this form closes.
        frm_Purchase = Nothing
    End Sub

    Private Sub frmPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A result of 1 disables the box, so it can't be selected, and the purchase code still
        ' reports that item as 1.
        If fncLicenseOption("CalculatorEnabled", False, 1) = 1 Then CheckBox1.Enabled = False
        If fncLicenseOption("BrowserEnabled", False, 1) = 1 Then CheckBox2.Enabled = False
        If fncLicenseOption("ToolboxEnabled", False, 1) = 1 Then CheckBox3.Enabled = False
        If fncLicenseOption("TimeLogEnabled", False, 1) = 1 Then CheckBox4.Enabled = False
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://www.harborsoft.example")
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Call subCalcTotal()
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Call subCalcTotal()
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Call subCalcTotal()
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Call subCalcTotal()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any error in building or launching the URL jumps to Failed, which shows the serial so
        ' the user can still quote it.
        On Error GoTo Failed
        ' Normally unreachable at zero because the button is disabled then, but this guards the
        ' case anyway.
        If dblTotal > 0 Then

            Dim strUrl As String = "https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=sales%40harborsoft%2eexample&item_name=Harbor%20Calculator&item_number={RegCode}&amount={Price}&no_shipping=0&no_note=1&currency_code=USD&bn=PP%2dBuyNowBF&charset=UTF%2d8"
            Dim strPrice As String
            Dim strRegCode As String = fncGetHDSerial()

            ' Each of the four boxes appends one digit to the serial, 1 if checked or disabled;
            ' e.g. box 2 disabled and boxes 1 and 3 checked append "1110".
            If CheckBox1.Checked Or CheckBox1.Enabled = False Then
                strRegCode = strRegCode & "1"
            Else
                strRegCode = strRegCode & "0"
            End If
            If CheckBox2.Checked Or CheckBox2.Enabled = False Then
                strRegCode = strRegCode & "1"
            Else
                strRegCode = strRegCode & "0"
            End If
            If CheckBox3.Checked Or CheckBox3.Enabled = False Then
                strRegCode = strRegCode & "1"
            Else
                strRegCode = strRegCode & "0"
            End If
            If CheckBox4.Checked Or CheckBox4.Enabled = False Then
                strRegCode = strRegCode & "1"
            Else
                strRegCode = strRegCode & "0"
            End If

            ' Encodes the decimal point for the query string, so 4.95 becomes "4%2e95".
            strPrice = Replace(dblTotal.ToString, ".", "%2e")
            strUrl = Replace(strUrl, "{RegCode}", strRegCode)
            strUrl = Replace(strUrl, "{Price}", strPrice)

            Call System.Diagnostics.Process.Start("IExplore.exe", strUrl)
            Me.Close()
        Else
            MsgBox("Please Select An Item To Purchase!", MsgBoxStyle.Information)
        End If
        ' Keeps the success path from falling through into the error message.
        Exit Sub

Failed:
        MsgBox("There Was A Problem Sending Your License Request!" & vbCrLf & vbCrLf & _
               "You Can Contact Support at support@harborsoft.example." & vbCrLf & vbCrLf & _
               "Your License Number Is: " & fncGetHDSerial(), MsgBoxStyle.Exclamation)
    End Sub
End Class
