Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Public Class BrowserTests
    Inherits SuiteTest

    ''' <summary>
    ''' Links.cfg sits beside the program; the browser keeps its downloaded copy of the links there,
    ''' and the second test edits that copy.
    ''' </summary>
    Private ReadOnly strLinksFile As String = IO.Path.Combine(Application.StartupPath, "Links.cfg")

    Public Sub New()
        ' xUnit makes a new instance for each test, so every test starts with no copy on disk and
        ' the browser must fetch one.
        IO.File.Delete(strLinksFile)
    End Sub

    Private Function fncLaunchBrowser() As frmBrowser
        fncOpenSplash().Button3.PerformClick()
        Return frm_Browser
    End Function

    ''' <summary>
    ''' The link items of the eight groups, in the order that Links.cfg lists them.
    ''' </summary>
    Private Function fncLinkItems(ByVal objBrowser As frmBrowser) As List(Of ToolStripItem)
        Dim lstItems As New List(Of ToolStripItem)
        ' Walked in the same order as Links.cfg lists them, eight groups of twenty items, so index
        ' 142 is the third Erectors item.
        For Each objGroup As ToolStripMenuItem In {objBrowser.InstitutionsToolStripMenuItem, objBrowser.SuppliersToolStripMenuItem, objBrowser.SoftwareVendorsToolStripMenuItem, objBrowser.OtherToolStripMenuItem, objBrowser.EngineersToolStripMenuItem, objBrowser.DetailersToolStripMenuItem, objBrowser.FabricatorsToolStripMenuItem, objBrowser.ErectorsToolStripMenuItem}
            lstItems.AddRange(objGroup.DropDownItems.Cast(Of ToolStripItem)())
        Next
        Return lstItems
    End Function

    ''' <summary>
    ''' Serves the sample links folder on a free port of this machine, as last changed at a fixed
    ''' date, until it is stopped, and points LinksURL at it.
    ''' </summary>
    Private Function fncStartHost() As HttpListener
        ' Port 0 makes the system pick a free port; this listener is stopped at once only to
        ' release that port for the HttpListener.
        Dim objListener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        objListener.Start()
        Dim intPort As Integer = CType(objListener.LocalEndpoint, IPEndPoint).Port
        objListener.Stop()
        Dim objHost As New HttpListener
        objHost.Prefixes.Add("http://127.0.0.1:" & intPort & "/")
        objHost.Start()
        ' Serves requests on a background task until Stop, when GetContext throws and the loop
        ' ends; each path is read from the links folder under the working directory.
        Threading.Tasks.Task.Run(Sub()
                                     Do
                                         Dim objContext As HttpListenerContext = objHost.GetContext()
                                         Dim bytFile() As Byte = IO.File.ReadAllBytes("links" & IO.Path.DirectorySeparatorChar & objContext.Request.Url.AbsolutePath.TrimStart("/"c))
                                         ' The header never changes, so each download looks the
                                         ' same age, and a later opening has no newer copy to
                                         ' fetch.
                                         objContext.Response.AddHeader("Last-Modified", "Tue, 01 Dec 2026 10:00:00 GMT")
                                         objContext.Response.OutputStream.Write(bytFile, 0, bytFile.Length)
                                         objContext.Response.Close()
                                     Loop
                                 End Sub)
        ' Set before the browser opens, so the browser fetches from this host.
        GalleFen.My.MySettings.Default("LinksURL") = "http://127.0.0.1:" & intPort
        Return objHost
    End Function

    <Fact>
    Public Sub LinksUpdateFromTheLinksFileOnTheHost()
        Dim objHost As HttpListener = fncStartHost()

        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        ' The host is stopped only after the status text shows that the download and the menu
        ' update are done.
        subWaitFor(Function() objBrowser.ToolStripStatusLabel1.Text = "Finished Updating Links")
        objHost.Stop()

        Dim lstItems As List(Of ToolStripItem) = fncLinkItems(objBrowser)
        Assert.Equal("Software Vendors", objBrowser.SoftwareVendorsToolStripMenuItem.Text)
        Assert.Equal("Institutions Link 1", lstItems(0).Text)
        ' Seven groups of 20 come before Erectors, so 140 plus 2 lands on its third link.
        Assert.Equal("Erectors Link 3", lstItems(142).Text)
        Assert.Equal("http://www.example.org/inst/1", GalleFen.My.MySettings.Default.InstURL1)
        Assert.Equal("http://www.example.org/erct/3", GalleFen.My.MySettings.Default.ErctURL3)
        Assert.True(lstItems(142).Available)
        ' The next item keeps -- as its text and must not be shown.
        Assert.Equal("--", lstItems(143).Text)
        Assert.False(lstItems(143).Available)
    End Sub

    ''' <summary>
    ''' The links file on disk is downloaded again only when the host's copy has changed, and is
    ''' read as it is when the host can't be reached.
    ''' </summary>
    <Fact>
    Public Sub LinksFileOnDiskServesUntilTheHostsCopyChanges()
        Dim objHost As HttpListener = fncStartHost()
        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        subWaitFor(Function() objBrowser.ToolStripStatusLabel1.Text = "Finished Updating Links")
        objBrowser.Close()
        ' Marking the copy on disk shows later whether the browser read it or downloaded it again.
        IO.File.WriteAllText(strLinksFile, IO.File.ReadAllText(strLinksFile).Replace("Institutions Link 1", "Kept Link 1"))

        ' Run 1 has the host up with the same Last-Modified, and run 2 has it stopped; in both
        ' runs the marked text must survive.
        For intRun As Integer = 1 To 2
            If intRun = 2 Then objHost.Stop()
            frm_SplashScreen.ShowBrowserToolStripMenuItem.PerformClick()
            subWaitFor(Function() frm_Browser.ToolStripStatusLabel1.Text = "Finished Updating Links")
            Assert.Equal("Kept Link 1", fncLinkItems(frm_Browser)(0).Text)
            frm_Browser.Close()
        Next
    End Sub

    <Fact>
    Public Sub ProgressBarStaysWithinItsRange()
        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        ' OnProgressChanged is protected, so reflection raises ProgressChanged without loading a
        ' page.
        Dim objRaise As MethodInfo = GetType(WebBrowser).GetMethod("OnProgressChanged", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' 50 is in range, -1 is below it and 150 is above it; the bar must show 50, 0 and 100.
        For Each intProgress As Integer In {50, -1, 150}
            objRaise.Invoke(objBrowser.WebBrowser1, {New WebBrowserProgressChangedEventArgs(intProgress, 100)})
            Assert.Equal(Math.Min(Math.Max(intProgress, 0), 100), objBrowser.ToolStripProgressBar1.Value)
        Next
    End Sub

    ''' <summary>
    ''' Stands in for the page engine, which Mono lacks: it passes each call on to the browser's
    ''' own host, but keeps each address that the browser is sent to, and throws on "no address",
    ''' as an engine does on an address it can't read.
    ''' </summary>
    Private Class RecordingHost
        Inherits RealProxy
        ''' <summary>
        ''' Shared with the proxy made for the navigation object, so both record into one list.
        ''' </summary>
        Public lstAddresses As New List(Of String)
        Private objTarget As Object

        Public Sub New(ByVal objBrowser As WebBrowser)
            ' The field is read before the proxy is stored in it, so objTarget is the browser's
            ' own host and forwarded calls still reach it.
            Me.New(fncHostField().FieldType, fncHostField().GetValue(objBrowser))
            fncHostField().SetValue(objBrowser, GetTransparentProxy())
        End Sub

        Private Sub New(ByVal objType As Type, ByVal objTarget As Object)
            MyBase.New(objType)
            Me.objTarget = objTarget
        End Sub

        Private Shared Function fncHostField() As FieldInfo
            Return GetType(WebBrowserBase).GetField("webHost", BindingFlags.Instance Or BindingFlags.NonPublic)
        End Function

        Public Overrides Function Invoke(ByVal objMessage As IMessage) As IMessage
            Dim objCall As IMethodCallMessage = objMessage
            Dim objMethod As MethodInfo = objCall.MethodBase
            Dim objResult As Object
            If objMethod.Name = "Go" Then
                ' A ReturnMessage that carries an exception makes the call throw it in the caller,
                ' and nothing is recorded.
                If objCall.Args(0) = "no address" Then Return New ReturnMessage(New UriFormatException(), objCall)
                lstAddresses.Add(objCall.Args(0))
                objResult = Nothing
            ElseIf objMethod.Name = "get_Navigation" Then
                ' The navigation object is wrapped as well and given the same list, so a Go call
                ' made on it is recorded too.
                Dim objNavigation As New RecordingHost(objMethod.ReturnType, objMethod.Invoke(objTarget, Nothing))
                objNavigation.lstAddresses = lstAddresses
                objResult = objNavigation.GetTransparentProxy()
            Else
                objResult = objMethod.Invoke(objTarget, objCall.Args)
            End If
            Return New ReturnMessage(objResult, Nothing, 0, objCall.LogicalCallContext, objCall)
        End Function
    End Class

    <Fact>
    Public Sub EveryLinkItemOpensItsOwnLink()
        Dim lstAddresses As New List(Of String)
        ' Eight groups of twenty give 160 settings, each set to an address of its own, so a mix-up
        ' between items would show.
        For Each strGroup As String In {"Inst", "Supp", "Soft", "Othr", "Engr", "Dtlr", "Fabr", "Erct"}
            For intLink As Integer = 1 To 20
                lstAddresses.Add("http://www.example.org/" & strGroup & "URL" & intLink)
                GalleFen.My.MySettings.Default(strGroup & "URL" & intLink) = lstAddresses.Last()
            Next
        Next
        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        ' The proxy goes in after the browser has opened, so only the clicks below are recorded.
        Dim objHost As New RecordingHost(objBrowser.WebBrowser1)

        Dim lstItems As List(Of ToolStripItem) = fncLinkItems(objBrowser)
        Assert.Equal(160, lstItems.Count)
        For Each objItem As ToolStripItem In lstItems
            objItem.PerformClick()
        Next
        ' Equal lists need the same count and order: each item opens exactly its own address,
        ' once.
        Assert.Equal(lstAddresses, objHost.lstAddresses)
    End Sub

    <Fact>
    Public Sub LinkThatCannotOpenSaysSo()
        ' This value makes RecordingHost throw when the browser goes to it.
        GalleFen.My.MySettings.Default.SuppURL1 = "no address"
        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        Dim objHost As New RecordingHost(objBrowser.WebBrowser1)

        Using objAnswer As Timer = fncAnswerBoxes()
            objBrowser.ToolStripMenuItem2.PerformClick()
            subWaitFor(Function() lstMessages.Count > 0, 3)
        End Using
        ' Exactly one box must appear, and it must carry the failure text.
        Assert.Contains("Unable to open link that was clicked.", Assert.Single(lstMessages))
    End Sub

    <Fact>
    Public Sub ResetReopensTheBrowserNormalAtItsDesignerSize()
        Dim objBrowser As frmBrowser = fncLaunchBrowser()
        ' Taken right after the first opening, before any change, as the designer size.
        Dim objDesignerSize As Size = objBrowser.ClientSize
        objBrowser.Width += 60
        Dim objSize As Size = objBrowser.Size
        objBrowser.Close()
        frm_SplashScreen.ShowBrowserToolStripMenuItem.PerformClick()
        Assert.Equal(objSize, frm_Browser.Size)
        ' Closing while minimized and then resetting checks that reset brings the form back
        ' Normal.
        frm_Browser.WindowState = FormWindowState.Minimized
        frm_Browser.Close()

        frm_SplashScreen.ResetBrowserSizeAndLocationToolStripMenuItem.PerformClick()
        Assert.Equal(FormWindowState.Normal, frm_Browser.WindowState)
        Assert.Equal(objDesignerSize, frm_Browser.ClientSize)
    End Sub
End Class
