''' <summary>
''' Covers the splash screen as a launcher and the shapes data set. The hide-on-startup box is saved
''' and read back by a new splash. The browser button opens one browser and reuses it on a second
''' press. A shapes row added with two columns set is found by its key, with its unset columns
''' reported as null.
''' </summary>
Public Class LauncherTests
    Inherits SuiteTest

    <Fact>
    Public Sub HideOnStartupIsReadBackByTheNextSplash()
        Dim objSplash As SplashScreen = fncOpenSplash()
        objSplash.CheckBox1.Checked = True
        objSplash.Dispose()

        ' A fresh SplashScreen must load the saved choice, since it shares no state with the
        ' disposed one.
        objSplash = New SplashScreen
        objSplash.Show()
        Assert.True(objSplash.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub LaunchResourceBrowserOpensOneBrowserAndReusesIt()
        Dim objSplash As SplashScreen = fncOpenSplash()
        objSplash.Button3.PerformClick()
        Dim objBrowser As frmBrowser = frm_Browser

        Assert.True(objBrowser.Visible)
        Assert.False(objSplash.Visible)
        objSplash.Show()
        objSplash.Button3.PerformClick()
        Assert.Same(objBrowser, frm_Browser)
        ' After the second press only one browser form is open.
        Assert.Single(Application.OpenForms.OfType(Of frmBrowser)())
    End Sub

    <Fact>
    Public Sub ShapesDataSetFindsAnAddedShapeAndReportsUnsetColumnsAsNull()
        Dim objShapes As New ShapesDataSet
        Dim objRow As ShapesDataSet.tblShapesRow = objShapes.tblShapes.NewtblShapesRow()
        objRow.SHAPE = "W8X10"
        objRow.DIM1 = "8"
        objShapes.tblShapes.AddtblShapesRow(objRow)

        Dim objFound As ShapesDataSet.tblShapesRow = objShapes.tblShapes.FindBySHAPE("W8X10")
        Assert.Equal("8", objFound.DIM1)
        Assert.False(objFound.IsDIM1Null())
        Assert.True(objFound.IsDIM2Null())
        Assert.Null(objShapes.tblShapes.FindBySHAPE("W10X12"))
    End Sub
End Class
