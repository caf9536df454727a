''' <summary>
''' Solves a right triangle with ModuleTrig.subSolveTriangle from the values typed in the boxes.
''' </summary>
Public Class frmToolbox

    Private Sub ButtonSolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSolve.Click
        ' An empty box reads as 0, which subSolveTriangle takes as unknown.
        Dim dblRun As Double = Val(TextBoxRun.Text)
        Dim dblRise As Double = Val(TextBoxRise.Text)
        Dim dblSlope As Double = Val(TextBoxSlope.Text)
        Dim dblBottomAngle As Double = Val(TextBoxBottomAngle.Text)
        Dim dblTopAngle As Double = Val(TextBoxTopAngle.Text)

        subSolveTriangle(dblRun, dblRise, dblSlope, dblBottomAngle, dblTopAngle)

        TextBoxRun.Text = fncShowValue(dblRun)
        TextBoxRise.Text = fncShowValue(dblRise)
        TextBoxSlope.Text = fncShowValue(dblSlope)
        TextBoxBottomAngle.Text = fncShowValue(dblBottomAngle)
        TextBoxTopAngle.Text = fncShowValue(dblTopAngle)
    End Sub

    ''' <summary>
    ''' A value still unknown (0) stays an empty box.
    ''' </summary>
    Private Function fncShowValue(ByVal dblValue As Double) As String
        If dblValue = 0 Then Return ""
        Return Format(dblValue, "0.###")
    End Function

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBoxRun.Clear()
        TextBoxRise.Clear()
        TextBoxSlope.Clear()
        TextBoxBottomAngle.Clear()
        TextBoxTopAngle.Clear()
    End Sub

    Private Sub frmToolbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same sum test as frmBrowser_Load: an unsaved 0 by 0 keeps the designer size.
        If My.Settings.ToolboxSize.Height + My.Settings.ToolboxSize.Width <> Nothing Then Me.Size = My.Settings.ToolboxSize
        If My.Settings.ToolboxLocation <> Nothing Then Me.Location = My.Settings.ToolboxLocation
    End Sub

    Private Sub frmToolbox_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frm_Toolbox = Nothing
        My.Settings.ToolboxSize = Size
        My.Settings.ToolboxLocation = Location
    End Sub
End Class
