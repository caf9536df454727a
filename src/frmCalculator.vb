''' <summary>
''' The feet-inch calculator. Entries are read with fncReadFeetInch and kept in inches; the
''' operators chain as on a pocket calculator, and = shows the result with fncFormatFeetInch,
''' rounded to the nearest 1/CalcRound inch.
''' </summary>
Public Class frmCalculator
    ' The running result in inches, the operator waiting for the next entry ("" for none), and
    ' whether the entry box shows the last result rather than an entry.
    Dim dblResult As Double
    Dim strOperator As String = ""
    Dim bolResultShown As Boolean

    ''' <summary>
    ''' Digits, space, feet, inches and the fraction slash add their Tag to the entry.
    ''' </summary>
    Private Sub ButtonEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDigit0.Click, ButtonDigit1.Click, ButtonDigit2.Click, ButtonDigit3.Click, ButtonDigit4.Click, ButtonDigit5.Click, ButtonDigit6.Click, ButtonDigit7.Click, ButtonDigit8.Click, ButtonDigit9.Click, ButtonSpace.Click, ButtonFeet.Click, ButtonInch.Click, ButtonFraction.Click
        subStartEntry()
        TextBox1.AppendText(sender.Tag)
    End Sub

    Private Sub ButtonOperator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click, ButtonSubtract.Click, ButtonMultiply.Click, ButtonDivide.Click
        subOperator(sender.Tag)
    End Sub

    Private Sub ButtonEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEquals.Click
        subOperator("=")
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        dblResult = 0
        strOperator = ""
        bolResultShown = False
        TextBox1.Clear()
    End Sub

    ''' <summary>
    ''' Typing does what the keys do. A slash after feet or inches, or in an empty box, divides;
    ''' after a digit it writes a fraction. Enter acts as =.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim strEntry As String = TextBox1.Text.TrimEnd()
        Select Case e.KeyChar
            Case "+"c, "-"c
                subOperator(e.KeyChar)
            Case "x"c, "X"c, "*"c
                subOperator("x")
            Case "="c, ChrW(Keys.Enter)
                subOperator("=")
            Case "/"c
                If bolResultShown Or strEntry = "" Or strEntry.EndsWith("'") Or strEntry.EndsWith("""") Then
                    subOperator("/")
                Else
                    Return
                End If
            Case Else
                If Not Char.IsControl(e.KeyChar) Then subStartEntry()
                Return
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' A new entry replaces a result that the box shows.
    ''' </summary>
    Private Sub subStartEntry()
        If bolResultShown Then
            TextBox1.Clear()
            bolResultShown = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the waiting operator to the entry, then waits with strKey; = shows the result
    ''' instead. An entry that can't be read, or a division by zero, leaves the result as it was.
    ''' </summary>
    Private Sub subOperator(ByVal strKey As String)
        Dim dblEntry As Double
        If bolResultShown Then
            dblEntry = dblResult
        ElseIf TextBox1.Text.Trim() = "" Then
            ' With no entry, another operator takes the place of the waiting one.
            If strKey <> "=" Then strOperator = strKey
            Return
        ElseIf Not fncReadFeetInch(TextBox1.Text, dblEntry) Then
            MsgBox("""" & TextBox1.Text & """ Is Not A Valid Feet-Inch Entry!", MsgBoxStyle.Information)
            Return
        End If

        Select Case strOperator
            Case "+"
                dblEntry = dblResult + dblEntry
            Case "-"
                dblEntry = dblResult - dblEntry
            Case "x"
                dblEntry = dblResult * dblEntry
            Case "/"
                If dblEntry = 0 Then
                    MsgBox("Cannot Divide By Zero!", MsgBoxStyle.Information)
                    Return
                End If
                dblEntry = dblResult / dblEntry
        End Select
        dblResult = dblEntry

        ListBox1.Items.Add(TextBox1.Text.Trim() & " " & strKey)
        If strKey = "=" Then
            TextBox1.Text = fncFormatFeetInch(dblResult, My.Settings.CalcRound)
            ListBox1.Items.Add(TextBox1.Text)
            strOperator = ""
            bolResultShown = True
        Else
            TextBox1.Clear()
            strOperator = strKey
            bolResultShown = False
        End If
    End Sub

    ''' <summary>
    ''' The tape is added below the keypad, and compact mode takes the keypad away, so the form
    ''' grows or shrinks by what it shows or hides.
    ''' </summary>
    Private Sub ShowTapeToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTapeToolStripMenuItem.CheckedChanged
        ListBox1.Visible = ShowTapeToolStripMenuItem.Checked
        If ShowTapeToolStripMenuItem.Checked Then Me.Height += 120 Else Me.Height -= 120
        My.Settings.CalcShowTape = ShowTapeToolStripMenuItem.Checked
    End Sub

    Private Sub CompactModeToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactModeToolStripMenuItem.CheckedChanged
        TableLayoutPanel1.Visible = Not CompactModeToolStripMenuItem.Checked
        If CompactModeToolStripMenuItem.Checked Then Me.Height -= TableLayoutPanel1.Height Else Me.Height += TableLayoutPanel1.Height
        My.Settings.CalcCompactMode = CompactModeToolStripMenuItem.Checked
    End Sub

    Private Sub frmCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The modes come first, since they change the designer size; a saved size then replaces it.
        ShowTapeToolStripMenuItem.Checked = My.Settings.CalcShowTape
        CompactModeToolStripMenuItem.Checked = My.Settings.CalcCompactMode
        ' The same sum test as frmBrowser_Load: an unsaved 0 by 0 keeps the designer size.
        If My.Settings.CalcSize.Height + My.Settings.CalcSize.Width <> Nothing Then Me.Size = My.Settings.CalcSize
        If My.Settings.CalcLocation <> Nothing Then Me.Location = My.Settings.CalcLocation
    End Sub

    Private Sub frmCalculator_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frm_Calculator = Nothing
        ' Bounds are saved only in the Normal state, as frmBrowser does.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.CalcSize = Size
            My.Settings.CalcLocation = Location
        End If
    End Sub
End Class
