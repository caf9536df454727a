<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowser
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowser))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonGoTo = New System.Windows.Forms.ToolStripDropDownButton
        Me.DorreLiacomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstitutionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem
        Me.YourLinkHereToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem
        Me.YourLinkHereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoftwareVendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.YourLinkHereToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.EngineersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem109 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem112 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem113 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem114 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem115 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem116 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem117 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem118 = New System.Windows.Forms.ToolStripMenuItem
        Me.FabricatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem119 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem120 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem121 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem122 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem123 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem124 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem125 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem126 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem127 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem128 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem129 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem130 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem131 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem132 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem133 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem134 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem135 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem136 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem137 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem138 = New System.Windows.Forms.ToolStripMenuItem
        Me.ErectorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem139 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem140 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem141 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem142 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem143 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem146 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem147 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem148 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem149 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem150 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem151 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem152 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem153 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem154 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem155 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem156 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem157 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem158 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonBack = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonForward = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripSplitButton
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripTextBoxAddress = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButtonGo = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonGoTo, Me.ToolStripSeparator1, Me.ToolStripButtonBack, Me.ToolStripButtonForward, Me.ToolStripSeparator5, Me.ToolStripButtonRefresh, Me.ToolStripButtonSearch, Me.ToolStripSeparator2, Me.ToolStripButtonPrint})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(587, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonGoTo
        '
        Me.ToolStripButtonGoTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DorreLiacomToolStripMenuItem, Me.InstitutionsToolStripMenuItem, Me.SuppliersToolStripMenuItem, Me.SoftwareVendorsToolStripMenuItem, Me.ToolStripSeparator3, Me.EngineersToolStripMenuItem, Me.DetailersToolStripMenuItem, Me.FabricatorsToolStripMenuItem, Me.ErectorsToolStripMenuItem, Me.ToolStripSeparator4, Me.OtherToolStripMenuItem})
        Me.ToolStripButtonGoTo.Image = My.Resources.Resources._16x16_world
        Me.ToolStripButtonGoTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGoTo.Name = "ToolStripButtonGoTo"
        Me.ToolStripButtonGoTo.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripButtonGoTo.Text = "Go To Resource . ."
        '
        'DorreLiacomToolStripMenuItem
        '
        Me.DorreLiacomToolStripMenuItem.Image = My.Resources.Resources.SL_IconG1
        Me.DorreLiacomToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DorreLiacomToolStripMenuItem.Name = "DorreLiacomToolStripMenuItem"
        Me.DorreLiacomToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DorreLiacomToolStripMenuItem.Text = "DorreLia.com"
        '
        'InstitutionsToolStripMenuItem
        '
        Me.InstitutionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68, Me.ToolStripMenuItem69, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.YourLinkHereToolStripMenuItem1})
        Me.InstitutionsToolStripMenuItem.Name = "InstitutionsToolStripMenuItem"
        Me.InstitutionsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.InstitutionsToolStripMenuItem.Text = "Institutions"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem59.Text = "--"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem60.Text = "--"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem61.Text = "--"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem62.Text = "--"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem63.Text = "--"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem64.Text = "--"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem65.Text = "--"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem66.Text = "--"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem67.Text = "--"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem68.Text = "--"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem69.Text = "--"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem70.Text = "--"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem71.Text = "--"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem72.Text = "--"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem73.Text = "--"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem74.Text = "--"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem75.Text = "--"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem76.Text = "--"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem77.Text = "--"
        '
        'YourLinkHereToolStripMenuItem1
        '
        Me.YourLinkHereToolStripMenuItem1.Name = "YourLinkHereToolStripMenuItem1"
        Me.YourLinkHereToolStripMenuItem1.Size = New System.Drawing.Size(82, 22)
        Me.YourLinkHereToolStripMenuItem1.Text = "--"
        '
        'SuppliersToolStripMenuItem
        '
        Me.SuppliersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem78, Me.YourLinkHereToolStripMenuItem})
        Me.SuppliersToolStripMenuItem.Name = "SuppliersToolStripMenuItem"
        Me.SuppliersToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SuppliersToolStripMenuItem.Text = "Suppliers"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem2.Text = "--"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem3.Text = "--"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem4.Text = "--"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem5.Text = "--"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem6.Text = "--"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem7.Text = "--"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem8.Text = "--"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem9.Text = "--"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem10.Text = "--"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem11.Text = "--"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem12.Text = "--"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem13.Text = "--"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem14.Text = "--"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem15.Text = "--"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem16.Text = "--"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem17.Text = "--"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem18.Text = "--"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem19.Text = "--"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem78.Text = "--"
        '
        'YourLinkHereToolStripMenuItem
        '
        Me.YourLinkHereToolStripMenuItem.Name = "YourLinkHereToolStripMenuItem"
        Me.YourLinkHereToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.YourLinkHereToolStripMenuItem.Text = "--"
        '
        'SoftwareVendorsToolStripMenuItem
        '
        Me.SoftwareVendorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.YourLinkHereToolStripMenuItem2})
        Me.SoftwareVendorsToolStripMenuItem.Name = "SoftwareVendorsToolStripMenuItem"
        Me.SoftwareVendorsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SoftwareVendorsToolStripMenuItem.Text = "Software Vendors"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem20.Text = "--"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem21.Text = "--"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem22.Text = "--"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem23.Text = "--"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem24.Text = "--"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem25.Text = "--"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem26.Text = "--"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem27.Text = "--"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem28.Text = "--"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem29.Text = "--"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem30.Text = "--"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem31.Text = "--"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem32.Text = "--"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem33.Text = "--"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem34.Text = "--"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem35.Text = "--"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem36.Text = "--"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem37.Text = "--"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem38.Text = "--"
        '
        'YourLinkHereToolStripMenuItem2
        '
        Me.YourLinkHereToolStripMenuItem2.Name = "YourLinkHereToolStripMenuItem2"
        Me.YourLinkHereToolStripMenuItem2.Size = New System.Drawing.Size(82, 22)
        Me.YourLinkHereToolStripMenuItem2.Text = "--"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'EngineersToolStripMenuItem
        '
        Me.EngineersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem79, Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92, Me.ToolStripMenuItem93, Me.ToolStripMenuItem94, Me.ToolStripMenuItem95, Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98})
        Me.EngineersToolStripMenuItem.Name = "EngineersToolStripMenuItem"
        Me.EngineersToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EngineersToolStripMenuItem.Text = "Engineers"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem79.Text = "--"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem80.Text = "--"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem81.Text = "--"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem82.Text = "--"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem83.Text = "--"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem84.Text = "--"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem85.Text = "--"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem86.Text = "--"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem87.Text = "--"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem88.Text = "--"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem89.Text = "--"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem90.Text = "--"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem91.Text = "--"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem92.Text = "--"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem93.Text = "--"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem94.Text = "--"
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem95.Text = "--"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem96.Text = "--"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem97.Text = "--"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem98.Text = "--"
        '
        'DetailersToolStripMenuItem
        '
        Me.DetailersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripMenuItem108, Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116, Me.ToolStripMenuItem117, Me.ToolStripMenuItem118})
        Me.DetailersToolStripMenuItem.Name = "DetailersToolStripMenuItem"
        Me.DetailersToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DetailersToolStripMenuItem.Text = "Detailers"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem99.Text = "--"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem100.Text = "--"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem101.Text = "--"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem102.Text = "--"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem103.Text = "--"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem104.Text = "--"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem105.Text = "--"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem106.Text = "--"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem107.Text = "--"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem108.Text = "--"
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem109.Text = "--"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem110.Text = "--"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem111.Text = "--"
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem112.Text = "--"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem113.Text = "--"
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem114.Text = "--"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem115.Text = "--"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem116.Text = "--"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem117.Text = "--"
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem118.Text = "--"
        '
        'FabricatorsToolStripMenuItem
        '
        Me.FabricatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem119, Me.ToolStripMenuItem120, Me.ToolStripMenuItem121, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123, Me.ToolStripMenuItem124, Me.ToolStripMenuItem125, Me.ToolStripMenuItem126, Me.ToolStripMenuItem127, Me.ToolStripMenuItem128, Me.ToolStripMenuItem129, Me.ToolStripMenuItem130, Me.ToolStripMenuItem131, Me.ToolStripMenuItem132, Me.ToolStripMenuItem133, Me.ToolStripMenuItem134, Me.ToolStripMenuItem135, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138})
        Me.FabricatorsToolStripMenuItem.Name = "FabricatorsToolStripMenuItem"
        Me.FabricatorsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FabricatorsToolStripMenuItem.Text = "Fabricators"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem119.Text = "--"
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem120.Text = "--"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem121.Text = "--"
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem122.Text = "--"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem123.Text = "--"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem124.Text = "--"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem125.Text = "--"
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.Name = "ToolStripMenuItem126"
        Me.ToolStripMenuItem126.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem126.Text = "--"
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem127.Text = "--"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem128.Text = "--"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem129.Text = "--"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem130.Text = "--"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem131.Text = "--"
        '
        'ToolStripMenuItem132
        '
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem132.Text = "--"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem133.Text = "--"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem134.Text = "--"
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem135.Text = "--"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem136.Text = "--"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem137.Text = "--"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem138.Text = "--"
        '
        'ErectorsToolStripMenuItem
        '
        Me.ErectorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem139, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.ToolStripMenuItem143, Me.ToolStripMenuItem144, Me.ToolStripMenuItem145, Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.ToolStripMenuItem149, Me.ToolStripMenuItem150, Me.ToolStripMenuItem151, Me.ToolStripMenuItem152, Me.ToolStripMenuItem153, Me.ToolStripMenuItem154, Me.ToolStripMenuItem155, Me.ToolStripMenuItem156, Me.ToolStripMenuItem157, Me.ToolStripMenuItem158})
        Me.ErectorsToolStripMenuItem.Name = "ErectorsToolStripMenuItem"
        Me.ErectorsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ErectorsToolStripMenuItem.Text = "Erectors"
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem139.Text = "--"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem140.Text = "--"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem141.Text = "--"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem142.Text = "--"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem143.Text = "--"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem144.Text = "--"
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem145.Text = "--"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem146.Text = "--"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem147.Text = "--"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem148.Text = "--"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem149.Text = "--"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem150.Text = "--"
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem151.Text = "--"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem152.Text = "--"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem153.Text = "--"
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem154.Text = "--"
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem155.Text = "--"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem156.Text = "--"
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem157.Text = "--"
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem158.Text = "--"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(157, 6)
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58})
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem39.Text = "--"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem40.Text = "--"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem41.Text = "--"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem42.Text = "--"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem43.Text = "--"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem44.Text = "--"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem45.Text = "--"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem46.Text = "--"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem47.Text = "--"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem48.Text = "--"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem49.Text = "--"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem50.Text = "--"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem51.Text = "--"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem52.Text = "--"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem53.Text = "--"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem54.Text = "--"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem55.Text = "--"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem56.Text = "--"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem57.Text = "--"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem58.Text = "Your Link Here . . ."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonBack
        '
        Me.ToolStripButtonBack.Image = My.Resources.Resources._16x16_previous
        Me.ToolStripButtonBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBack.Name = "ToolStripButtonBack"
        Me.ToolStripButtonBack.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButtonBack.Text = "Back"
        '
        'ToolStripButtonForward
        '
        Me.ToolStripButtonForward.Image = My.Resources.Resources._16x16_next
        Me.ToolStripButtonForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonForward.Name = "ToolStripButtonForward"
        Me.ToolStripButtonForward.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButtonForward.Text = "Forward"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources._16x16_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripButtonRefresh.Text = "Refresh"
        '
        'ToolStripButtonSearch
        '
        Me.ToolStripButtonSearch.Image = My.Resources.Resources._16x16_internet
        Me.ToolStripButtonSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSearch.Name = "ToolStripButtonSearch"
        Me.ToolStripButtonSearch.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButtonSearch.Text = "Search"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPreviewToolStripMenuItem, Me.PageSetupToolStripMenuItem})
        Me.ToolStripButtonPrint.Image = My.Resources.Resources._16x16_preview
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripButtonPrint.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 421)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(587, 23)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(459, 18)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "DorreLia.com Suite"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(111, 17)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 57)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(587, 364)
        Me.WebBrowser1.TabIndex = 2
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBoxAddress, Me.ToolStripButtonGo})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(2, 0, 1, 0)
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(587, 32)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripTextBoxAddress
        '
        Me.ToolStripTextBoxAddress.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ToolStripTextBoxAddress.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.ToolStripTextBoxAddress.HideSelection = False
        Me.ToolStripTextBoxAddress.Name = "ToolStripTextBoxAddress"
        Me.ToolStripTextBoxAddress.Size = New System.Drawing.Size(300, 32)
        '
        'ToolStripButtonGo
        '
        Me.ToolStripButtonGo.Image = My.Resources.Resources._16x16_start2
        Me.ToolStripButtonGo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGo.Name = "ToolStripButtonGo"
        Me.ToolStripButtonGo.Size = New System.Drawing.Size(40, 29)
        Me.ToolStripButtonGo.Text = "Go"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frmBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 444)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBrowser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Resource Browser (DorreLia.com Suite)"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
