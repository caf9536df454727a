' Keeps an hours log per project and task in an XML file next to the executable and shows it in a
' grouped ListView. The root's children are projects, their children are tasks, and each task's
' children are day entries tagged "Day-MM-dd-yyyy" whose content is a number of hours. subFillList
' reloads the file into the shared xmldoc field and rebuilds the list, and each toolbar handler
' edits xmldoc, saves it and rebuilds. The handlers find XML nodes through a group's Name and an
' item's Tag, so these must stay equal to the XML tags.
Imports CHILKATXMLLib
''' <summary>
''' Lists the tasks in TimeLog.xml by project. Every edit changes the loaded document, saves the
''' whole file and rebuilds the list with subFillList.
''' </summary>
Public Class frmTimelog
    ''' <summary>
    ''' Replaced on every subFillList call, so node references taken before a rebuild belong to the
    ''' discarded document.
    ''' </summary>
    Dim xmldoc As ChilkatXml
    Dim strPath As String

    Private Sub frmTimelog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frm_TimeLog = Nothing
    End Sub


    Private Sub frmTimelog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strPath = Application.StartupPath
        strPath += "\TimeLog.xml"
        ' Both pickers must be set before subFillList runs, because the hour sums read them as an
        ' inclusive range. Setting both to today shows only today's hours.
        DateTimePicker1.Value = Date.Today
        DateTimePicker2.Value = Date.Today
        subFillList()

    End Sub
    ''' <summary>
    ''' Rereads the file instead of using the in-memory document, so the list always reflects what
    ''' was last saved.
    ''' </summary>
    Private Sub subFillList()

        Dim dblTotal As Double
        Dim datDay As Date
        Dim dblDaySum As Double
        Dim dblToday As Double
        Dim CurItem As System.Windows.Forms.ListViewItem
        ListView1.Items.Clear()
        ListView1.Groups.Clear()

        ' With no file yet, an empty document is created, and the first SaveXml after adding a
        ' project writes the file.
        If System.IO.File.Exists(strPath) = True Then
            xmldoc = New ChilkatXml
            xmldoc.LoadXmlFile(strPath)
            'loop the projects
            For i As Long = 0 To xmldoc.NumChildren - 1
                Dim tproject As ChilkatXml
                tproject = xmldoc.GetChild(i)
                ' The group key is the project tag and the header is its display name; the
                ' handlers later pass Group.Name back to FindChild and RemoveChild.
                ListView1.Groups.Add(tproject.Tag, tproject.Content)
                'loop the tasks for each project
                For j As Long = 0 To tproject.NumChildren - 1
                    Dim ttask As ChilkatXml
                    ttask = tproject.GetChild(j)
                    CurItem = ListView1.Items.Add(ttask.Content)
                    ' The XML tag, not the display text, identifies the task when it is edited or
                    ' deleted.
                    CurItem.Tag = ttask.Tag
                    CurItem.Group = ListView1.Groups.Item(tproject.Tag)

                    'sum the day entries for the selected date range and add the sum to the task
                    dblTotal = 0
                    For k As Long = 0 To ttask.NumChildren - 1
                        Dim tday As ChilkatXml
                        tday = ttask.GetChild(k)
                        ' Removing "Day-" leaves "MM-dd-yyyy", read the same in every culture.
                        datDay = Date.ParseExact(Replace(tday.Tag, "Day-", ""), "MM-dd-yyyy", Globalization.CultureInfo.InvariantCulture)
                        ' Both ends are inclusive. The pickers hold midnight dates, matching the
                        ' parsed day tags, so entries of 2.5 and 1.5 inside the range give the
                        ' task a total of 4.
                        If datDay >= DateTimePicker1.Value And datDay <= DateTimePicker2.Value Then
                            dblTotal += tday.Content
                            dblDaySum += tday.Content
                            'calculate for today
                            If datDay.Equals(Date.Today) Then
                                dblToday += tday.Content
                            End If
                        End If
                    Next
                    ' The range total goes in the second column.
                    CurItem.SubItems.Add(dblTotal)
                Next
            Next

        Else
            xmldoc = New ChilkatXml
        End If
    End Sub

    Private Sub ToolStripButtonNewProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNewProject.Click
        Dim strname As String = ""
        Dim strtag As String = ""

        strname = InputBox("Select a Project Name")
        strtag = Replace(strname, " ", "") 'strtag is basically a spaceless version of strname
        ' Apostrophes, slashes, backslashes and commas are also removed, so "My Project's" becomes
        ' the tag "MyProjects".
        strtag = Replace(strtag, "'", "")
        strtag = Replace(strtag, "/", "")
        strtag = Replace(strtag, "\", "")
        strtag = Replace(strtag, ",", "")

        ' An empty name, which is also what Cancel returns, adds nothing, but the file is still
        ' saved and the list rebuilt.
        If Not strname = "" Then
            ' Duplicates are checked by cleaned tag, so "My Project" and "MyProject" count as the
            ' same project.
            If xmldoc.FindChild(strtag) IsNot Nothing Then
                MsgBox("This Project Already Exists!", MsgBoxStyle.Information)
            Else
                Dim xmlNode As ChilkatXml
                xmlNode = xmldoc.NewChild(strtag, strname)
                Dim xmlNode2 As ChilkatXml
                ' Every new project starts with one task and a zero-hour entry for today, which
                ' keeps the one-task minimum that deleting tasks relies on.
                xmlNode2 = xmlNode.NewChild("Task1", "Task 1")
                xmlNode2.NewChild("Day-" & Format(Today, "MM-dd-yyyy"), "0.0")
            End If
        End If
        xmldoc.SaveXml(strPath)
        subFillList()
    End Sub

    Private Sub ToolStripButtonDeleteProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDeleteProject.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' Removes the whole project that owns the selected task, with all its tasks and hours.
        xmldoc.RemoveChild(ListView1.SelectedItems(0).Group.Name)
        xmldoc.SaveXml(strPath)
        subFillList()
    End Sub

    Private Sub ToolStripButtonTaskEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonTaskEdit.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim xmlgroup As ChilkatXml
        ' Looks up the project by group name, then the task inside it by the item's tag.
        xmlgroup = xmldoc.FindChild(ListView1.SelectedItems(0).Group.Name)
        Dim xmlItem As ChilkatXml
        xmlItem = xmlgroup.FindChild(ListView1.SelectedItems(0).Tag)
        Dim strname As String = ""
        Dim strtag As String = ""
        strname = InputBox("Select A Name For This Task")
        If Not strname = "" Then
            strtag = Replace(strname, " ", "")  'strtag is basically a spaceless version of strname
            strtag = Replace(strtag, "'", "")
            strtag = Replace(strtag, "/", "")
            strtag = Replace(strtag, "\", "")
            strtag = Replace(strtag, ",", "")

            ' Only the task node's tag and text change, so its day entries stay in place under the
            ' new name.
            xmlItem.Tag = strtag
            xmlItem.Content = strname
            xmldoc.SaveXml(strPath)
            subFillList()
        End If
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        ' The edit handler ignores its arguments, so passing Nothing is enough.
        ToolStripButtonTaskEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripButtonDeleteTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDeleteTask.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim xmlgroup As ChilkatXml
        xmlgroup = xmldoc.FindChild(ListView1.SelectedItems(0).Group.Name)

        ' The last task of a project can only go together with its project.
        If xmlgroup.NumChildren < 2 Then
            Dim msg As MsgBoxResult
            msg = MsgBox("A Project Must Have At Least One Task.  If You Delete This Task The Project Will Also Be Deleted!" & vbNewLine & vbNewLine & "Are You Sure You Want To Delete This Task?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo)
            If msg = MsgBoxResult.Yes Then
                xmldoc.RemoveChild(ListView1.SelectedItems(0).Group.Name)
                xmldoc.SaveXml(strPath)
                subFillList()
            End If
        Else
            xmlgroup.RemoveChild(ListView1.SelectedItems(0).Tag)
            xmldoc.SaveXml(strPath)
            subFillList()
        End If
        xmldoc.SaveXml(strPath)
        subFillList()
    End Sub


    Private Sub ToolStripButtonAddTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAddTask.Click
        Dim strname As String = ""
        Dim strtag As String = ""
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim xmlgroup As ChilkatXml
        xmlgroup = xmldoc.FindChild(ListView1.SelectedItems(0).Group.Name)

        strname = InputBox("Select a Task Name")
        strtag = Replace(strname, " ", "")
        strtag = Replace(strtag, "'", "")
        strtag = Replace(strtag, "/", "")
        strtag = Replace(strtag, "\", "")
        strtag = Replace(strtag, ",", "")

        If Not strname = "" Then
            ' The check only covers tasks of the selected project, so the same task name can exist
            ' in other projects.
            If xmlgroup.FindChild2(strtag) Then
                MsgBox("This Task Already Exists!", MsgBoxStyle.Information)
            Else
                Dim xmlNode As ChilkatXml
                xmlNode = xmlgroup.NewChild(strtag, strname)
                ' The new task gets a zero-hour entry for today, so it shows with a total of 0
                ' when today is within the range.
                xmlNode.NewChild("Day-" & Format(Today, "MM-dd-yyyy"), "0.0")
            End If
        End If
        xmldoc.SaveXml(strPath)
        subFillList()
    End Sub


End Class
