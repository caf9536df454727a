<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolbox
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
        Me.LabelRun = New System.Windows.Forms.Label
        Me.TextBoxRun = New System.Windows.Forms.TextBox
        Me.LabelRise = New System.Windows.Forms.Label
        Me.TextBoxRise = New System.Windows.Forms.TextBox
        Me.LabelSlope = New System.Windows.Forms.Label
        Me.TextBoxSlope = New System.Windows.Forms.TextBox
        Me.LabelBottomAngle = New System.Windows.Forms.Label
        Me.TextBoxBottomAngle = New System.Windows.Forms.TextBox
        Me.LabelTopAngle = New System.Windows.Forms.Label
        Me.TextBoxTopAngle = New System.Windows.Forms.TextBox
        Me.ButtonSolve = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelRun
        '
        Me.LabelRun.Location = New System.Drawing.Point(12, 15)
        Me.LabelRun.Name = "LabelRun"
        Me.LabelRun.Size = New System.Drawing.Size(90, 17)
        Me.LabelRun.TabIndex = 0
        Me.LabelRun.Text = "Run"
        '
        'TextBoxRun
        '
        Me.TextBoxRun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRun.Location = New System.Drawing.Point(108, 12)
        Me.TextBoxRun.Name = "TextBoxRun"
        Me.TextBoxRun.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxRun.TabIndex = 1
        '
        'LabelRise
        '
        Me.LabelRise.Location = New System.Drawing.Point(12, 43)
        Me.LabelRise.Name = "LabelRise"
        Me.LabelRise.Size = New System.Drawing.Size(90, 17)
        Me.LabelRise.TabIndex = 2
        Me.LabelRise.Text = "Rise"
        '
        'TextBoxRise
        '
        Me.TextBoxRise.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRise.Location = New System.Drawing.Point(108, 40)
        Me.TextBoxRise.Name = "TextBoxRise"
        Me.TextBoxRise.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxRise.TabIndex = 3
        '
        'LabelSlope
        '
        Me.LabelSlope.Location = New System.Drawing.Point(12, 71)
        Me.LabelSlope.Name = "LabelSlope"
        Me.LabelSlope.Size = New System.Drawing.Size(90, 17)
        Me.LabelSlope.TabIndex = 4
        Me.LabelSlope.Text = "Slope"
        '
        'TextBoxSlope
        '
        Me.TextBoxSlope.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSlope.Location = New System.Drawing.Point(108, 68)
        Me.TextBoxSlope.Name = "TextBoxSlope"
        Me.TextBoxSlope.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxSlope.TabIndex = 5
        '
        'LabelBottomAngle
        '
        Me.LabelBottomAngle.Location = New System.Drawing.Point(12, 99)
        Me.LabelBottomAngle.Name = "LabelBottomAngle"
        Me.LabelBottomAngle.Size = New System.Drawing.Size(90, 17)
        Me.LabelBottomAngle.TabIndex = 6
        Me.LabelBottomAngle.Text = "Bottom Angle"
        '
        'TextBoxBottomAngle
        '
        Me.TextBoxBottomAngle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBottomAngle.Location = New System.Drawing.Point(108, 96)
        Me.TextBoxBottomAngle.Name = "TextBoxBottomAngle"
        Me.TextBoxBottomAngle.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxBottomAngle.TabIndex = 7
        '
        'LabelTopAngle
        '
        Me.LabelTopAngle.Location = New System.Drawing.Point(12, 127)
        Me.LabelTopAngle.Name = "LabelTopAngle"
        Me.LabelTopAngle.Size = New System.Drawing.Size(90, 17)
        Me.LabelTopAngle.TabIndex = 8
        Me.LabelTopAngle.Text = "Top Angle"
        '
        'TextBoxTopAngle
        '
        Me.TextBoxTopAngle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTopAngle.Location = New System.Drawing.Point(108, 124)
        Me.TextBoxTopAngle.Name = "TextBoxTopAngle"
        Me.TextBoxTopAngle.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxTopAngle.TabIndex = 9
        '
        'ButtonSolve
        '
        Me.ButtonSolve.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSolve.Location = New System.Drawing.Point(72, 154)
        Me.ButtonSolve.Name = "ButtonSolve"
        Me.ButtonSolve.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSolve.TabIndex = 10
        Me.ButtonSolve.Text = "Solve"
        '
        'ButtonClear
        '
        Me.ButtonClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClear.Location = New System.Drawing.Point(153, 154)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClear.TabIndex = 11
        Me.ButtonClear.Text = "Clear"
        '
        'frmToolbox
        '
        Me.AcceptButton = Me.ButtonSolve
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 189)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonSolve)
        Me.Controls.Add(Me.TextBoxTopAngle)
        Me.Controls.Add(Me.LabelTopAngle)
        Me.Controls.Add(Me.TextBoxBottomAngle)
        Me.Controls.Add(Me.LabelBottomAngle)
        Me.Controls.Add(Me.TextBoxSlope)
        Me.Controls.Add(Me.LabelSlope)
        Me.Controls.Add(Me.TextBoxRise)
        Me.Controls.Add(Me.LabelRise)
        Me.Controls.Add(Me.TextBoxRun)
        Me.Controls.Add(Me.LabelRun)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmToolbox"
        Me.Text = "Toolbox (DorreLia.com Suite)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelRun As System.Windows.Forms.Label
    Friend WithEvents TextBoxRun As System.Windows.Forms.TextBox
    Friend WithEvents LabelRise As System.Windows.Forms.Label
    Friend WithEvents TextBoxRise As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlope As System.Windows.Forms.Label
    Friend WithEvents TextBoxSlope As System.Windows.Forms.TextBox
    Friend WithEvents LabelBottomAngle As System.Windows.Forms.Label
    Friend WithEvents TextBoxBottomAngle As System.Windows.Forms.TextBox
    Friend WithEvents LabelTopAngle As System.Windows.Forms.Label
    Friend WithEvents TextBoxTopAngle As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSolve As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
End Class
