Imports System.Reflection

Public Class CalculatorTests
    Inherits SuiteTest

    Private Function fncLaunchCalculator() As frmCalculator
        ' Button1 on the splash opens the calculator and sets frm_Calculator.
        fncOpenSplash().Button1.PerformClick()
        Return frm_Calculator
    End Function

    ''' <summary>
    ''' Presses the keypad's entry keys for strEntry.
    ''' </summary>
    Private Sub subKeys(ByVal objCalc As frmCalculator, ByVal strEntry As String)
        For Each chrKey As Char In strEntry
            Select Case chrKey
                Case "'"c : objCalc.ButtonFeet.PerformClick()
                Case """"c : objCalc.ButtonInch.PerformClick()
                Case " "c : objCalc.ButtonSpace.PerformClick()
                Case "/"c : objCalc.ButtonFraction.PerformClick()
                ' Digits are found by name in the keypad panel, so the character must be 0 to 9.
                Case Else : CType(objCalc.TableLayoutPanel1.Controls("ButtonDigit" & chrKey), Button).PerformClick()
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Types strKeys into the entry box: the form's KeyPress handler sees each key, and a key it
    ''' leaves unhandled is written into the box, as the box itself does.
    ''' </summary>
    Private Sub subType(ByVal objCalc As frmCalculator, ByVal strKeys As String)
        ' The handler is private, so reflection reaches it, with the entry box as sender.
        Dim objHandler As MethodInfo = GetType(frmCalculator).GetMethod("TextBox1_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each chrKey As Char In strKeys
            Dim objArgs As New KeyPressEventArgs(chrKey)
            objHandler.Invoke(objCalc, New Object() {objCalc.TextBox1, objArgs})
            ' A key left unhandled is written in, the way the box would take the keystroke.
            If Not objArgs.Handled And chrKey <> vbCr Then objCalc.TextBox1.AppendText(chrKey)
        Next
    End Sub

    <Fact>
    Public Sub KeysChainOperatorsAndShowFeetInchesAndReducedFractions()
        Dim objCalc As frmCalculator = fncLaunchCalculator()

        ' 5' 6 1/2" is 66.5 inches and 3' 7 3/8" is 43.375 inches; their sum of 109.875 inches is
        ' 9 feet 1 7/8 inches.
        subKeys(objCalc, "5' 6 1/2""")
        objCalc.ButtonAdd.PerformClick()
        subKeys(objCalc, "3' 7 3/8""")
        objCalc.ButtonEquals.PerformClick()
        Assert.Equal("9' 1 7/8""", objCalc.TextBox1.Text)

        ' 120 inches / 3 = 40 inches, shown as 3' 4".
        subKeys(objCalc, "10'")
        objCalc.ButtonDivide.PerformClick()
        subKeys(objCalc, "3")
        objCalc.ButtonEquals.PerformClick()
        Assert.Equal("3' 4""", objCalc.TextBox1.Text)

        ' 1 / 3 = 0.333 inch, whose nearest sixteenth is 5/16.
        subKeys(objCalc, "1""")
        objCalc.ButtonDivide.PerformClick()
        subKeys(objCalc, "3")
        objCalc.ButtonEquals.PerformClick()
        Assert.Equal("5/16""", objCalc.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TypedSlashWritesAFractionAfterADigitAndDividesAfterInchesAndEnterIsEquals()
        Dim objCalc As frmCalculator = fncLaunchCalculator()

        ' The first slash follows a 1 and stays a fraction; the second follows " and divides: 6.5
        ' / 2 = 3.25.
        subType(objCalc, "6 1/2""/2" & vbCr)
        Assert.Equal("3 1/4""", objCalc.TextBox1.Text)
        ' An operator after a result goes on from the result, and a minus keeps its sign.
        subType(objCalc, "-4" & vbCr)
        Assert.Equal("-3/4""", objCalc.TextBox1.Text)
        ' -0.75 x 2.5 = -1.875 inches.
        subType(objCalc, "x2.5" & vbCr)
        Assert.Equal("-1 7/8""", objCalc.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub UnreadableEntryOrDivisionByZeroLeavesTheRunningResult()
        Dim objCalc As frmCalculator = fncLaunchCalculator()
        ' 10' is 120 inches, with / waiting for the divisor.
        subKeys(objCalc, "10'")
        objCalc.ButtonDivide.PerformClick()

        Using objAnswer As Timer = fncAnswerBoxes()
            objCalc.TextBox1.Text = "5 6 7"
            ' Each refused entry returns before the operator or the result changes, so / and 120
            ' still wait.
            objCalc.ButtonEquals.PerformClick()
            objCalc.TextBox1.Text = "1/0"
            objCalc.ButtonEquals.PerformClick()
            objCalc.TextBox1.Text = "0"
            objCalc.ButtonEquals.PerformClick()
        End Using
        Assert.Equal(3, lstMessages.Count)
        ' Only the third box, for the entry 0, is about the division.
        Assert.Contains("Divide By Zero", lstMessages(2))

        objCalc.TextBox1.Text = "2"
        objCalc.ButtonEquals.PerformClick()
        ' 120 / 2 = 60 inches, or 5' 0", so none of the three refusals touched the result.
        Assert.Equal("5' 0""", objCalc.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub HideOnStartupOpensTheCalculatorInPlaceOfTheSplash()
        ' SaveSetting writes the hide choice for the next splash to read when it starts.
        SaveSetting("GalleFen", "Suite", "HideSplashScreen", "True")
        Dim objSplash As New SplashScreen
        objSplash.Show()
        subWaitFor(Function() frm_Calculator IsNot Nothing)

        Assert.True(frm_Calculator.Visible)
        Assert.False(objSplash.Visible)
    End Sub

    <Fact>
    Public Sub TapeCompactModeAndSizeComeBackUntilReset()
        Dim objCalc As frmCalculator = fncLaunchCalculator()
        Dim objDesignerSize As Size = objCalc.ClientSize
        ' Tape on and keypad off: both change the form's Height through their handlers.
        objCalc.ShowTapeToolStripMenuItem.PerformClick()
        objCalc.CompactModeToolStripMenuItem.PerformClick()
        ' Widening makes the saved size differ from any size the modes alone give.
        objCalc.Width += 40
        Dim objSize As Size = objCalc.Size
        objCalc.Close()
        Assert.Null(frm_Calculator)

        frm_SplashScreen.ShowCalculatorToolStripMenuItem.PerformClick()
        objCalc = frm_Calculator
        ' Load applies the modes before the saved size, so the size comes back exactly.
        Assert.Equal(objSize, objCalc.Size)
        Assert.True(objCalc.ListBox1.Visible)
        Assert.False(objCalc.TableLayoutPanel1.Visible)

        frm_SplashScreen.ResetCalculatorSizeAndLocationToolStripMenuItem.PerformClick()
        ' Reset gives a new form, at the designer size and with the default modes.
        Assert.NotSame(objCalc, frm_Calculator)
        Assert.Equal(objDesignerSize, frm_Calculator.ClientSize)
        Assert.False(frm_Calculator.ShowTapeToolStripMenuItem.Checked)
        Assert.True(frm_Calculator.TableLayoutPanel1.Visible)
    End Sub
End Class
