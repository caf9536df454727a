''' <summary>
''' Each test starts and ends with no saved settings, no open forms and no shared form
''' references, as on a computer where the suite never ran. The forms are created directly, behind
''' the licence check at the start.
''' </summary>
Public MustInherit Class SuiteTest
    Implements IDisposable

    Protected Sub New()
        subReset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each objForm As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            objForm.Dispose()
        Next
        subReset()
    End Sub

    ''' <summary>
    ''' Opens the launcher and waits for its buttons, which show a second after the splash.
    ''' </summary>
    Protected Function fncOpenSplash() As SplashScreen
        Dim objSplash As New SplashScreen
        objSplash.Show()
        subWaitFor(Function() objSplash.Panel1.Visible)
        Return objSplash
    End Function

    Private Sub subReset()
        Try
            DeleteSetting("GalleFen")
        Catch ex As ArgumentException
            ' Nothing was saved.
        End Try
        GalleFen.My.MySettings.Default.Reset()
        frm_SplashScreen = Nothing
        frm_Calculator = Nothing
        frm_Toolbox = Nothing
        frm_Browser = Nothing
        frm_TimeLog = Nothing
        frm_About = Nothing
        frmReg = Nothing
        frm_Purchase = Nothing
    End Sub
End Class
