<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTapeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompactModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonDigit0 = New System.Windows.Forms.Button
        Me.ButtonDigit1 = New System.Windows.Forms.Button
        Me.ButtonDigit2 = New System.Windows.Forms.Button
        Me.ButtonDigit3 = New System.Windows.Forms.Button
        Me.ButtonDigit4 = New System.Windows.Forms.Button
        Me.ButtonDigit5 = New System.Windows.Forms.Button
        Me.ButtonDigit6 = New System.Windows.Forms.Button
        Me.ButtonDigit7 = New System.Windows.Forms.Button
        Me.ButtonDigit8 = New System.Windows.Forms.Button
        Me.ButtonDigit9 = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ButtonDivide = New System.Windows.Forms.Button
        Me.ButtonEquals = New System.Windows.Forms.Button
        Me.ButtonFeet = New System.Windows.Forms.Button
        Me.ButtonFraction = New System.Windows.Forms.Button
        Me.ButtonInch = New System.Windows.Forms.Button
        Me.ButtonMultiply = New System.Windows.Forms.Button
        Me.ButtonSpace = New System.Windows.Forms.Button
        Me.ButtonSubtract = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(232, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowTapeToolStripMenuItem, Me.CompactModeToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'ShowTapeToolStripMenuItem
        '
        Me.ShowTapeToolStripMenuItem.CheckOnClick = True
        Me.ShowTapeToolStripMenuItem.Name = "ShowTapeToolStripMenuItem"
        Me.ShowTapeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowTapeToolStripMenuItem.Text = "Show &Tape"
        '
        'CompactModeToolStripMenuItem
        '
        Me.CompactModeToolStripMenuItem.CheckOnClick = True
        Me.CompactModeToolStripMenuItem.Name = "CompactModeToolStripMenuItem"
        Me.CompactModeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CompactModeToolStripMenuItem.Text = "&Compact Mode"
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(232, 26)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonClear, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonFeet, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonInch, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDivide, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit8, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit9, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonMultiply, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit5, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit6, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSubtract, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonAdd, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDigit0, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSpace, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonFraction, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEquals, 3, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(232, 200)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ButtonClear
        '
        Me.ButtonClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonClear.Location = New System.Drawing.Point(3, 3)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(52, 34)
        Me.ButtonClear.TabIndex = 0
        Me.ButtonClear.Text = "C"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'ButtonFeet
        '
        Me.ButtonFeet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFeet.Location = New System.Drawing.Point(61, 3)
        Me.ButtonFeet.Name = "ButtonFeet"
        Me.ButtonFeet.Size = New System.Drawing.Size(52, 34)
        Me.ButtonFeet.TabIndex = 1
        Me.ButtonFeet.Tag = "'"
        Me.ButtonFeet.Text = "'"
        Me.ButtonFeet.UseVisualStyleBackColor = True
        '
        'ButtonInch
        '
        Me.ButtonInch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonInch.Location = New System.Drawing.Point(119, 3)
        Me.ButtonInch.Name = "ButtonInch"
        Me.ButtonInch.Size = New System.Drawing.Size(52, 34)
        Me.ButtonInch.TabIndex = 2
        Me.ButtonInch.Tag = """"
        Me.ButtonInch.Text = """"
        Me.ButtonInch.UseVisualStyleBackColor = True
        '
        'ButtonDivide
        '
        Me.ButtonDivide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDivide.Location = New System.Drawing.Point(177, 3)
        Me.ButtonDivide.Name = "ButtonDivide"
        Me.ButtonDivide.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDivide.TabIndex = 3
        Me.ButtonDivide.Tag = "/"
        Me.ButtonDivide.Text = "÷"
        Me.ButtonDivide.UseVisualStyleBackColor = True
        '
        'ButtonDigit7
        '
        Me.ButtonDigit7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit7.Location = New System.Drawing.Point(3, 43)
        Me.ButtonDigit7.Name = "ButtonDigit7"
        Me.ButtonDigit7.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit7.TabIndex = 4
        Me.ButtonDigit7.Tag = "7"
        Me.ButtonDigit7.Text = "7"
        Me.ButtonDigit7.UseVisualStyleBackColor = True
        '
        'ButtonDigit8
        '
        Me.ButtonDigit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit8.Location = New System.Drawing.Point(61, 43)
        Me.ButtonDigit8.Name = "ButtonDigit8"
        Me.ButtonDigit8.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit8.TabIndex = 5
        Me.ButtonDigit8.Tag = "8"
        Me.ButtonDigit8.Text = "8"
        Me.ButtonDigit8.UseVisualStyleBackColor = True
        '
        'ButtonDigit9
        '
        Me.ButtonDigit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit9.Location = New System.Drawing.Point(119, 43)
        Me.ButtonDigit9.Name = "ButtonDigit9"
        Me.ButtonDigit9.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit9.TabIndex = 6
        Me.ButtonDigit9.Tag = "9"
        Me.ButtonDigit9.Text = "9"
        Me.ButtonDigit9.UseVisualStyleBackColor = True
        '
        'ButtonMultiply
        '
        Me.ButtonMultiply.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMultiply.Location = New System.Drawing.Point(177, 43)
        Me.ButtonMultiply.Name = "ButtonMultiply"
        Me.ButtonMultiply.Size = New System.Drawing.Size(52, 34)
        Me.ButtonMultiply.TabIndex = 7
        Me.ButtonMultiply.Tag = "x"
        Me.ButtonMultiply.Text = "x"
        Me.ButtonMultiply.UseVisualStyleBackColor = True
        '
        'ButtonDigit4
        '
        Me.ButtonDigit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit4.Location = New System.Drawing.Point(3, 83)
        Me.ButtonDigit4.Name = "ButtonDigit4"
        Me.ButtonDigit4.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit4.TabIndex = 8
        Me.ButtonDigit4.Tag = "4"
        Me.ButtonDigit4.Text = "4"
        Me.ButtonDigit4.UseVisualStyleBackColor = True
        '
        'ButtonDigit5
        '
        Me.ButtonDigit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit5.Location = New System.Drawing.Point(61, 83)
        Me.ButtonDigit5.Name = "ButtonDigit5"
        Me.ButtonDigit5.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit5.TabIndex = 9
        Me.ButtonDigit5.Tag = "5"
        Me.ButtonDigit5.Text = "5"
        Me.ButtonDigit5.UseVisualStyleBackColor = True
        '
        'ButtonDigit6
        '
        Me.ButtonDigit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit6.Location = New System.Drawing.Point(119, 83)
        Me.ButtonDigit6.Name = "ButtonDigit6"
        Me.ButtonDigit6.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit6.TabIndex = 10
        Me.ButtonDigit6.Tag = "6"
        Me.ButtonDigit6.Text = "6"
        Me.ButtonDigit6.UseVisualStyleBackColor = True
        '
        'ButtonSubtract
        '
        Me.ButtonSubtract.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSubtract.Location = New System.Drawing.Point(177, 83)
        Me.ButtonSubtract.Name = "ButtonSubtract"
        Me.ButtonSubtract.Size = New System.Drawing.Size(52, 34)
        Me.ButtonSubtract.TabIndex = 11
        Me.ButtonSubtract.Tag = "-"
        Me.ButtonSubtract.Text = "-"
        Me.ButtonSubtract.UseVisualStyleBackColor = True
        '
        'ButtonDigit1
        '
        Me.ButtonDigit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit1.Location = New System.Drawing.Point(3, 123)
        Me.ButtonDigit1.Name = "ButtonDigit1"
        Me.ButtonDigit1.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit1.TabIndex = 12
        Me.ButtonDigit1.Tag = "1"
        Me.ButtonDigit1.Text = "1"
        Me.ButtonDigit1.UseVisualStyleBackColor = True
        '
        'ButtonDigit2
        '
        Me.ButtonDigit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit2.Location = New System.Drawing.Point(61, 123)
        Me.ButtonDigit2.Name = "ButtonDigit2"
        Me.ButtonDigit2.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit2.TabIndex = 13
        Me.ButtonDigit2.Tag = "2"
        Me.ButtonDigit2.Text = "2"
        Me.ButtonDigit2.UseVisualStyleBackColor = True
        '
        'ButtonDigit3
        '
        Me.ButtonDigit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit3.Location = New System.Drawing.Point(119, 123)
        Me.ButtonDigit3.Name = "ButtonDigit3"
        Me.ButtonDigit3.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit3.TabIndex = 14
        Me.ButtonDigit3.Tag = "3"
        Me.ButtonDigit3.Text = "3"
        Me.ButtonDigit3.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAdd.Location = New System.Drawing.Point(177, 123)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(52, 34)
        Me.ButtonAdd.TabIndex = 15
        Me.ButtonAdd.Tag = "+"
        Me.ButtonAdd.Text = "+"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonDigit0
        '
        Me.ButtonDigit0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDigit0.Location = New System.Drawing.Point(3, 163)
        Me.ButtonDigit0.Name = "ButtonDigit0"
        Me.ButtonDigit0.Size = New System.Drawing.Size(52, 34)
        Me.ButtonDigit0.TabIndex = 16
        Me.ButtonDigit0.Tag = "0"
        Me.ButtonDigit0.Text = "0"
        Me.ButtonDigit0.UseVisualStyleBackColor = True
        '
        'ButtonSpace
        '
        Me.ButtonSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSpace.Location = New System.Drawing.Point(61, 163)
        Me.ButtonSpace.Name = "ButtonSpace"
        Me.ButtonSpace.Size = New System.Drawing.Size(52, 34)
        Me.ButtonSpace.TabIndex = 17
        Me.ButtonSpace.Tag = " "
        Me.ButtonSpace.Text = "Space"
        Me.ButtonSpace.UseVisualStyleBackColor = True
        '
        'ButtonFraction
        '
        Me.ButtonFraction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFraction.Location = New System.Drawing.Point(119, 163)
        Me.ButtonFraction.Name = "ButtonFraction"
        Me.ButtonFraction.Size = New System.Drawing.Size(52, 34)
        Me.ButtonFraction.TabIndex = 18
        Me.ButtonFraction.Tag = "/"
        Me.ButtonFraction.Text = "/"
        Me.ButtonFraction.UseVisualStyleBackColor = True
        '
        'ButtonEquals
        '
        Me.ButtonEquals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEquals.Location = New System.Drawing.Point(177, 163)
        Me.ButtonEquals.Name = "ButtonEquals"
        Me.ButtonEquals.Size = New System.Drawing.Size(52, 34)
        Me.ButtonEquals.TabIndex = 19
        Me.ButtonEquals.Text = "="
        Me.ButtonEquals.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(0, 250)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(232, 0)
        Me.ListBox1.TabIndex = 3
        Me.ListBox1.Visible = False
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 250)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmCalculator"
        Me.Text = "Calculator (DorreLia.com Suite)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTapeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompactModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonDigit0 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit3 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit4 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit5 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit6 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit7 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit8 As System.Windows.Forms.Button
    Friend WithEvents ButtonDigit9 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonDivide As System.Windows.Forms.Button
    Friend WithEvents ButtonEquals As System.Windows.Forms.Button
    Friend WithEvents ButtonFeet As System.Windows.Forms.Button
    Friend WithEvents ButtonFraction As System.Windows.Forms.Button
    Friend WithEvents ButtonInch As System.Windows.Forms.Button
    Friend WithEvents ButtonMultiply As System.Windows.Forms.Button
    Friend WithEvents ButtonSpace As System.Windows.Forms.Button
    Friend WithEvents ButtonSubtract As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
