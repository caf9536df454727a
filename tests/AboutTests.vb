''' <summary>
''' Checks the About box from the splash menu: a handler for each modal form reads its version label
''' and presses OK, twice over. Then it checks both readings, the About form's assembly version, and
''' that frm_About is cleared once the box has closed.
''' </summary>
Public Class AboutTests
    Inherits SuiteTest

    <Fact>
    Public Sub AboutShowsTheVersionClosesWithOKAndOpensAgain()
        Dim objSplash As New SplashScreen
        Dim lstVersions As New List(Of String)
        Using objAbout As Timer = fncOnModal(Sub(objForm)
                                                 lstVersions.Add(CType(objForm, frmAbout).LabelVersion.Text)
                                                 CType(objForm, frmAbout).OKButton.PerformClick()
                                             End Sub)
            objSplash.AboutDorreLiacomSuiteToolStripMenuItem1.PerformClick()
            ' A second click proves the box opens again after OK has closed the first one.
            objSplash.AboutDorreLiacomSuiteToolStripMenuItem1.PerformClick()
        End Using
        ' My.Application.Info describes the program that runs, here the test runner.
        Dim strVersion As String = "Version " & GalleFen.My.MyProject.Application.Info.Version.ToString()
        Assert.Equal({strVersion, strVersion}, lstVersions)
        Assert.Equal("1.0.44.0", GetType(frmAbout).Assembly.GetName().Version.ToString())
        Assert.Null(frm_About)
    End Sub
End Class
