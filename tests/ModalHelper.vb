Imports System.Reflection

''' <summary>
''' Drives the modal boxes that the forms open (MsgBox, InputBox, ShowDialog), which would block
''' a test: a timer on the test's thread finds them while they are open and acts on them.
''' </summary>
Module ModalHelper
    Public lstMessages As New List(Of String)

    ''' <summary>
    ''' Each modal box that opens while the returned timer runs is handed to objAction until it
    ''' closes. Dispose the timer to stop.
    ''' </summary>
    Public Function fncOnModal(ByVal objAction As Action(Of Form)) As Timer
        Dim objTimer As New Timer
        objTimer.Interval = 200
        AddHandler objTimer.Tick, Sub()
                                      For Each objForm As Form In Application.OpenForms
                                          If objForm.Modal And objForm.DialogResult = DialogResult.None Then
                                              objAction(objForm)
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        objTimer.Start()
        Return objTimer
    End Function

    ''' <summary>
    ''' Answers each box: keeps its message in lstMessages, types strAnswer into its text box, if
    ''' both are there, and closes it with objResult.
    ''' </summary>
    Public Function fncAnswerBoxes(Optional ByVal strAnswer As String = Nothing, Optional ByVal objResult As DialogResult = DialogResult.OK) As Timer
        lstMessages.Clear()
        Return fncOnModal(Sub(objForm)
                              lstMessages.Add(fncMessageOf(objForm))
                              For Each objBox As TextBox In fncFindAll(Of TextBox)(objForm)
                                  If strAnswer IsNot Nothing Then objBox.Text = strAnswer
                              Next
                              objForm.DialogResult = objResult
                          End Sub)
    End Function

    ''' <summary>
    ''' A message box draws its text, so the text is read from the box's own string fields.
    ''' </summary>
    Private Function fncMessageOf(ByVal objForm As Form) As String
        Dim strMessage As String = ""
        For Each objField As FieldInfo In objForm.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
            If objField.FieldType Is GetType(String) Then strMessage &= objField.GetValue(objForm) & vbLf
        Next
        For Each objLabel As Label In fncFindAll(Of Label)(objForm)
            strMessage &= objLabel.Text & vbLf
        Next
        Return strMessage
    End Function

    Public Function fncFindAll(Of T As Control)(ByVal objParent As Control) As List(Of T)
        Dim lstFound As New List(Of T)
        For Each objChild As Control In objParent.Controls
            If TypeOf objChild Is T Then lstFound.Add(objChild)
            lstFound.AddRange(fncFindAll(Of T)(objChild))
        Next
        Return lstFound
    End Function

    ''' <summary>
    ''' Lets the forms' timers and events run until bolDone holds, for at most intSeconds.
    ''' </summary>
    Public Sub subWaitFor(ByVal bolDone As Func(Of Boolean), Optional ByVal intSeconds As Integer = 10)
        Dim datEnd As Date = Now.AddSeconds(intSeconds)
        Do Until bolDone() Or Now > datEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
