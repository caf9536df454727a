Imports System.Xml

''' <summary>
''' Drives frmTimelog through its toolbar and checks both the list rows and TimeLog.xml; the
''' constructor deletes that file, so each test starts with no log file.
''' </summary>
Public Class TimelogTests
    Inherits SuiteTest

    Private ReadOnly strPath As String = IO.Path.Combine(Application.StartupPath, "TimeLog.xml")
    ''' <summary>
    ''' Day tags use a fixed month-day-year pattern whose dashes are literal, so the current culture
    ''' cannot reorder or change them.
    ''' </summary>
    Private ReadOnly strToday As String = "Day-" & Format(Today, "MM-dd-yyyy")

    Public Sub New()
        IO.File.Delete(strPath)
    End Sub

    Private Function fncOpenTimelog() As frmTimelog
        Dim objSplash As New SplashScreen
        ' The splash is never shown; clicking its menu item must fill the shared frm_TimeLog,
        ' which SuiteTest cleared before the test.
        objSplash.ShowTimelogToolStripMenuItem.PerformClick()
        Return frm_TimeLog
    End Function

    ''' <summary>
    ''' Clicks objButton, answering the name box that it opens with strName.
    ''' </summary>
    Private Sub subClickAnswering(ByVal objButton As ToolStripButton, ByVal strName As String)
        ' Every box the click opens receives strName and is closed with OK, so a refusal or
        ' confirmation that follows the name box is answered too; lstMessages starts empty at each
        ' call.
        Using objAnswer As Timer = fncAnswerBoxes(strName)
            objButton.PerformClick()
        End Using
    End Sub

    Private Function fncSaved() As XmlDocument
        Dim objDocument As New XmlDocument
        ' Loading from disk each time means the asserts see what the form wrote, not its in-memory
        ' state.
        objDocument.Load(strPath)
        Return objDocument
    End Function

    Private Function fncAddMapleGroveArena() As frmTimelog
        Dim objTimelog As frmTimelog = fncOpenTimelog()
        subClickAnswering(objTimelog.ToolStripButtonNewProject, "Maple Grove Arena")
        ' Selecting row 0, the starter task, gives the later toolbar clicks a row to act on.
        objTimelog.ListView1.Items(0).Selected = True
        Return objTimelog
    End Function

    <Fact>
    Public Sub AddProjectWritesTheProjectWithAStarterTaskForToday()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()

        ' The element name is the project name without spaces, and its first child, a text node,
        ' keeps the name as typed; a new project gets Task1 with 0.0 under today's tag.
        Dim objProject As XmlElement = fncSaved().DocumentElement("MapleGroveArena")
        Assert.Equal("Maple Grove Arena", objProject.FirstChild.Value)
        Assert.Equal("Task 1", objProject("Task1").FirstChild.Value)
        Assert.Equal("0.0", objProject("Task1")(strToday).InnerText)
        Dim objItem As ListViewItem = Assert.Single(objTimelog.ListView1.Items.Cast(Of ListViewItem)())
        Assert.Equal("Task 1", objItem.Text)
        Assert.Equal("Maple Grove Arena", objItem.Group.Header)
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteTaskChangeTheFileAndTheList()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()
        subClickAnswering(objTimelog.ToolStripButtonAddTask, "Edit Grids")
        Assert.Equal("0.0", fncSaved().DocumentElement("MapleGroveArena")("EditGrids")(strToday).InnerText)
        Assert.Equal({"Task 1", "Edit Grids"}, objTimelog.ListView1.Items.Cast(Of ListViewItem)().Select(Function(objItem) objItem.Text))

        objTimelog.ListView1.Items(1).Selected = True
        subClickAnswering(objTimelog.ToolStripButtonTaskEdit, "Check Welds")
        ' Editing renames the element: EditGrids is gone and CheckWelds holds the new name; each
        ' fncSaved call reloads the file.
        Assert.Null(fncSaved().DocumentElement("MapleGroveArena")("EditGrids"))
        Assert.Equal("Check Welds", fncSaved().DocumentElement("MapleGroveArena")("CheckWelds").FirstChild.Value)
        Assert.Equal("Check Welds", objTimelog.ListView1.Items(1).Text)

        objTimelog.ListView1.Items(0).Selected = True
        ' No timer is running here, so deleting one of two tasks is expected to open no box.
        objTimelog.ToolStripButtonDeleteTask.PerformClick()
        Assert.Null(fncSaved().DocumentElement("MapleGroveArena")("Task1"))
        Assert.Equal("Check Welds", Assert.Single(objTimelog.ListView1.Items.Cast(Of ListViewItem)()).Text)
    End Sub

    <Fact>
    Public Sub DuplicateProjectAndTaskNamesAreRefused()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()
        subClickAnswering(objTimelog.ToolStripButtonNewProject, "Maple Grove Arena")
        ' Index 0 holds the name box's text and index 1 holds the refusal that followed it.
        Assert.Contains("This Project Already Exists!", lstMessages(1))

        objTimelog.ListView1.Items(0).Selected = True
        subClickAnswering(objTimelog.ToolStripButtonAddTask, "Edit Grids")
        objTimelog.ListView1.Items(0).Selected = True
        subClickAnswering(objTimelog.ToolStripButtonAddTask, "Edit Grids")
        Assert.Contains("This Task Already Exists!", lstMessages(1))

        ' The counts show that the refused adds wrote no second project or task.
        Assert.Equal(1, fncSaved().SelectNodes("/root/MapleGroveArena").Count)
        Assert.Equal(1, fncSaved().SelectNodes("/root/MapleGroveArena/EditGrids").Count)
    End Sub

    <Fact>
    Public Sub DeletingTheLastTaskAsksFirstNoKeepsItAndYesDeletesTheProject()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()
        Using objAnswer As Timer = fncAnswerBoxes(Nothing, DialogResult.No)
            objTimelog.ToolStripButtonDeleteTask.PerformClick()
        End Using

        ' Only the confirmation opens, so Single holds, and answering No keeps both the Task1
        ' element and its row.
        Assert.Contains("Are You Sure You Want To Delete This Task?", Assert.Single(lstMessages))
        Assert.NotNull(fncSaved().DocumentElement("MapleGroveArena")("Task1"))
        Assert.Single(objTimelog.ListView1.Items)

        objTimelog.ListView1.Items(0).Selected = True
        Using objAnswer As Timer = fncAnswerBoxes(Nothing, DialogResult.Yes)
            objTimelog.ToolStripButtonDeleteTask.PerformClick()
        End Using
        ' Answering Yes on the last task removes the project as well, leaving root empty and the
        ' list with no groups.
        Assert.False(fncSaved().DocumentElement.HasChildNodes)
        Assert.Empty(objTimelog.ListView1.Groups)
    End Sub

    <Fact>
    Public Sub DeleteProjectRemovesTheProject()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()
        objTimelog.ToolStripButtonDeleteProject.PerformClick()

        Assert.False(fncSaved().DocumentElement.HasChildNodes)
        Assert.Empty(objTimelog.ListView1.Items)
    End Sub

    <Fact>
    Public Sub ButtonsWithNoRowSelectedChangeNothing()
        Dim objTimelog As frmTimelog = fncAddMapleGroveArena()
        objTimelog.ListView1.SelectedItems.Clear()
        Dim strSaved As String = IO.File.ReadAllText(strPath)

        ' Any box would be answered with a name and Yes, so an empty lstMessages and an unchanged
        ' file show that no button opened a box or wrote anything.
        Using objAnswer As Timer = fncAnswerBoxes("Edit Grids", DialogResult.Yes)
            For Each objButton As ToolStripButton In {objTimelog.ToolStripButtonDeleteProject, objTimelog.ToolStripButtonTaskEdit, objTimelog.ToolStripButtonDeleteTask, objTimelog.ToolStripButtonAddTask}
                objButton.PerformClick()
            Next
        End Using
        Assert.Empty(lstMessages)
        Assert.Equal(strSaved, IO.File.ReadAllText(strPath))
    End Sub

    ''' <summary>
    ''' The day tags are month first, also where the culture reads dates day first.
    ''' </summary>
    <Fact>
    Public Sub HoursShowTodaysSumForEachTask()
        Dim strOtherDay As String = "Day-" & Format(Today.AddDays(-1), "MM-dd-yyyy")
        ' Grids has 2.5 and 3.75 under today's tag, which sum to 6.25, while its 4 for yesterday
        ' is left out; Welds has entries for other days only, so it shows 0.
        IO.File.WriteAllText(strPath, "<root><Bridge>Bridge<Grids>Grids<" & strToday & ">2.5</" & strToday & "><" & strOtherDay & ">4</" & strOtherDay & "><" & strToday & ">3.75</" & strToday & "></Grids>" & _
                                      "<Welds>Welds<" & strOtherDay & ">1</" & strOtherDay & "><Day-12-25-2020>8</Day-12-25-2020></Welds></Bridge></root>")
        Dim objCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Opening under en-GB, which reads dates day first, checks that today's tags are still
        ' matched month first; the culture is restored straight after opening.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Dim objTimelog As frmTimelog
        Try
            objTimelog = fncOpenTimelog()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = objCulture
        End Try

        Dim objHours As Dictionary(Of String, String) = objTimelog.ListView1.Items.Cast(Of ListViewItem)().ToDictionary(Function(objItem) objItem.Text, Function(objItem) objItem.SubItems(1).Text)
        Assert.Equal("6.25", objHours("Grids"))
        Assert.Equal("0", objHours("Welds"))
    End Sub

    <Fact>
    Public Sub AddProjectWithAnEmptyNameAddsNothing()
        Dim objTimelog As frmTimelog = fncOpenTimelog()
        ' An empty name adds no project, yet fncSaved still loads the file, so the file exists
        ' with an empty root.
        subClickAnswering(objTimelog.ToolStripButtonNewProject, "")

        Assert.False(fncSaved().DocumentElement.HasChildNodes)
        Assert.Empty(objTimelog.ListView1.Items)
    End Sub
End Class
