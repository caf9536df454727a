''' <summary>
''' Exercises registration and purchase through the forms: a code that does not match this computer,
''' option reads with no saved code, decrypting text that is no code, the purchase total, and both
''' outcomes of Buy Now. SuiteTest clears saved settings and shared form references before each
''' test, so a default GetSetting read or an option read of 0 shows that nothing was stored. Modal
''' boxes are answered by fncAnswerBoxes, which adds each box's text to lstMessages in the order the
''' boxes open.
''' </summary>
Public Class RegistrationTests
    Inherits SuiteTest

    <Fact>
    Public Sub CodeForAnotherComputerIsRefusedAndNothingIsSaved()
        frmReg = New frmRegister
        frmReg.bolAbout = True
        frmReg.Show()
        Assert.Equal("License: " & fncGetHDSerial(), frmReg.Label7.Text)
        frmReg.TextBox1.Text = New Security().psEncrypt("another computer")

        ' PerformClick returns only after both boxes close; the timer answers each one while its
        ' modal loop pumps messages, and Using then stops the timer.
        Using objAnswer As Timer = fncAnswerBoxes()
            frmReg.Button1.PerformClick()
        End Using
        Assert.Contains("Does Not Match This Computer", lstMessages(0))
        Assert.Contains("Please Enter a Valid Registration Code!", lstMessages(1))
        Assert.Equal("", GetSetting("GalleFen", "Suite", "RegCode", ""))
        Assert.True(frmReg.Visible)
    End Sub

    <Fact>
    Public Sub WithNoSavedCodeEveryOptionReadsZeroAndNothingIsLockedForPurchase()
        For Each strOption As String In {"CalculatorEnabled", "BrowserEnabled", "ToolboxEnabled", "TimeLogEnabled", "LicenseExpire"}
            Assert.Equal(0, fncLicenseOption(strOption, False, 1))
        Next
        Dim objPurchase As New frmPurchase
        objPurchase.Show()
        Assert.True(objPurchase.CheckBox1.Enabled And objPurchase.CheckBox2.Enabled And objPurchase.CheckBox3.Enabled)
    End Sub

    <Fact>
    Public Sub DecryptingTextThatIsNoCodeGivesNothingAndDoesNotThrow()
        Dim objSecurity As New Security
        Assert.Equal("", objSecurity.psDecrypt("random letters"))
        Assert.Equal("", objSecurity.psDecrypt("QUJDRA=="))
        Assert.Equal("Text", objSecurity.psDecrypt(objSecurity.psEncrypt("Text")))
    End Sub

    <Fact>
    Public Sub PurchaseTotalFollowsTheTickedBoxes()
        Dim objPurchase As New frmPurchase
        objPurchase.Show()
        objPurchase.CheckBox1.Checked = True
        objPurchase.CheckBox3.Checked = True
        ' Ticking boxes 1 and 3 gives 14.90 and box 3 alone gives 9.95, so box 1 adds 4.95; with
        ' no box ticked, Buy Now is disabled.
        Assert.EndsWith("14.90", objPurchase.Label3.Text)
        Assert.True(objPurchase.Button3.Enabled)
        objPurchase.CheckBox1.Checked = False
        Assert.EndsWith("9.95", objPurchase.Label3.Text)
        objPurchase.CheckBox3.Checked = False
        Assert.False(objPurchase.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub BuyNowHandsTheOrderToTheBrowserWithTheSerialFlagsAndPrice()
        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "GalleFenBrowser")
        Dim strOrder As String = IO.Path.Combine(strFolder, "order.txt")
        IO.Directory.CreateDirectory(strFolder)
        ' The fake browser is a shell script that writes the arguments it is given into order.txt,
        ' so the test can read what the form hands over.
        IO.File.WriteAllText(IO.Path.Combine(strFolder, "IExplore.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" > " & strOrder & vbLf)
        Shell("chmod +x " & IO.Path.Combine(strFolder, "IExplore.exe"), AppWinStyle.Hide, True)
        Dim strPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on the colon-separated PATH makes the script the IExplore.exe
        ' that is found; Finally restores PATH even if the click or the wait throws.
        Environment.SetEnvironmentVariable("PATH", strFolder & ":" & strPath)
        Try
            Dim objPurchase As New frmPurchase
            objPurchase.Show()
            objPurchase.CheckBox2.Checked = True
            objPurchase.Button3.PerformClick()
            subWaitFor(Function() IO.File.Exists(strOrder))
        Finally
            Environment.SetEnvironmentVariable("PATH", strPath)
        End Try

        Dim strUrl As String = IO.File.ReadAllText(strOrder)
        IO.Directory.Delete(strFolder, True)
        ' The trailing & fixes where item_number ends: with only CheckBox2 ticked, the value must
        ' be the serial followed by 0101, and %2e is the encoded dot in 4.95.
        Assert.Contains("item_number=" & fncGetHDSerial() & "0101&", strUrl)
        Assert.Contains("amount=4%2e95&", strUrl)
    End Sub

    <Fact>
    Public Sub BuyNowWithNoBrowserShowsTheLicenseNumber()
        Dim objPurchase As New frmPurchase
        objPurchase.Show()
        objPurchase.CheckBox1.Checked = True
        Using objAnswer As Timer = fncAnswerBoxes()
            objPurchase.Button3.PerformClick()
            ' The wait pumps events for at most 3 seconds, so the timer can answer a box that
            ' opens after the click returns; Assert.Single then allows exactly one box.
            subWaitFor(Function() lstMessages.Count > 0, 3)
        End Using
        Assert.Contains("Your License Number Is: " & fncGetHDSerial(), Assert.Single(lstMessages))
    End Sub
End Class
