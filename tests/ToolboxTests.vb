''' <summary>
''' Checks the toolbox solver and its remembered window size, opening the toolbox through the
''' splash's Button2, which must fill the shared frm_Toolbox. fncSolve fills the five boxes, clicks
''' Solve and returns the boxes in the order run, rise, slope, bottom angle, top angle. The reset
''' test resizes the toolbox, closes it and reopens it from the splash menu, expecting the new size
''' back until the reset item restores the designer client size.
''' </summary>
Public Class ToolboxTests
    Inherits SuiteTest

    Private Function fncLaunchToolbox() As frmToolbox
        fncOpenSplash().Button2.PerformClick()
        Return frm_Toolbox
    End Function

    Private Function fncSolve(ByVal strRun As String, ByVal strRise As String, ByVal strSlope As String, ByVal strBottomAngle As String, ByVal strTopAngle As String) As String()
        Dim objToolbox As frmToolbox = fncLaunchToolbox()
        objToolbox.TextBoxRun.Text = strRun
        objToolbox.TextBoxRise.Text = strRise
        objToolbox.TextBoxSlope.Text = strSlope
        objToolbox.TextBoxBottomAngle.Text = strBottomAngle
        objToolbox.TextBoxTopAngle.Text = strTopAngle
        objToolbox.ButtonSolve.PerformClick()
        Return {objToolbox.TextBoxRun.Text, objToolbox.TextBoxRise.Text, objToolbox.TextBoxSlope.Text, objToolbox.TextBoxBottomAngle.Text, objToolbox.TextBoxTopAngle.Text}
    End Function

    <Fact>
    Public Sub SolveFindsSlopeAndAnglesFromRunAndRise()
        ' Run 3 and rise 4 give slope 5 and a bottom angle of atan(4/3) = 53.13°, leaving 90 −
        ' 53.13 = 36.87 at the top.
        Assert.Equal({"3", "4", "5", "53.13", "36.87"}, fncSolve("3", "4", "", "", ""))
    End Sub

    <Fact>
    Public Sub SolveFindsRiseFromSlopeAndBottomAngle()
        ' Rise = 8 × sin 30° = 4.
        Assert.Equal("4", fncSolve("", "", "8", "30", "")(1))
    End Sub

    <Fact>
    Public Sub SlopeShorterThanRiseLeavesEveryBoxAsTyped()
        Using objAnswer As Timer = fncAnswerBoxes()
            Assert.Equal({"", "4", "3", "", ""}, fncSolve("", "4", "3", "", ""))
        End Using
        Assert.Contains("The Slope Must Be Greater", Assert.Single(lstMessages))
    End Sub

    <Fact>
    Public Sub ResetReopensTheToolboxAtItsDesignerSize()
        Dim objToolbox As frmToolbox = fncLaunchToolbox()
        Dim objDesignerSize As Size = objToolbox.ClientSize
        objToolbox.Width += 50
        Dim objSize As Size = objToolbox.Size
        objToolbox.Close()
        frm_SplashScreen.ShowToolboxToolStripMenuItem.PerformClick()
        Assert.Equal(objSize, frm_Toolbox.Size)

        frm_SplashScreen.ResetToolboxSizeAndLocationToolStripMenuItem.PerformClick()
        Assert.Equal(objDesignerSize, frm_Toolbox.ClientSize)
    End Sub
End Class
