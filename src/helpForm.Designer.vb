<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class helpForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(helpForm))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stopwatch")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Countdown Timer")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Alarm Clock")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How to use:", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Online Help")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Source Code")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Licence")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Latest Version")
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.backToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.forwardToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.printToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.helpRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.helpTreeView = New System.Windows.Forms.TreeView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.backToolStripButton, Me.forwardToolStripButton, Me.printToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(634, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'backToolStripButton
        '
        Me.backToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.backToolStripButton.Image = CType(resources.GetObject("backToolStripButton.Image"), System.Drawing.Image)
        Me.backToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.backToolStripButton.Name = "backToolStripButton"
        Me.backToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.backToolStripButton.Text = "ToolStripButton2"
        Me.backToolStripButton.ToolTipText = "Back"
        '
        'forwardToolStripButton
        '
        Me.forwardToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.forwardToolStripButton.Image = CType(resources.GetObject("forwardToolStripButton.Image"), System.Drawing.Image)
        Me.forwardToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forwardToolStripButton.Name = "forwardToolStripButton"
        Me.forwardToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.forwardToolStripButton.Text = "ToolStripButton3"
        Me.forwardToolStripButton.ToolTipText = "Forward"
        '
        'printToolStripButton
        '
        Me.printToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.printToolStripButton.Image = CType(resources.GetObject("printToolStripButton.Image"), System.Drawing.Image)
        Me.printToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.printToolStripButton.Name = "printToolStripButton"
        Me.printToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.printToolStripButton.Text = "Print"
        Me.printToolStripButton.ToolTipText = "Print"
        '
        'helpRichTextBox
        '
        Me.helpRichTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.helpRichTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.helpRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpRichTextBox.Location = New System.Drawing.Point(0, 0)
        Me.helpRichTextBox.Name = "helpRichTextBox"
        Me.helpRichTextBox.ReadOnly = True
        Me.helpRichTextBox.Size = New System.Drawing.Size(468, 471)
        Me.helpRichTextBox.TabIndex = 0
        Me.helpRichTextBox.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(162, 471)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.helpTreeView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(154, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Contents"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'helpTreeView
        '
        Me.helpTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpTreeView.Location = New System.Drawing.Point(3, 3)
        Me.helpTreeView.Name = "helpTreeView"
        TreeNode1.Name = "Stopwatch"
        TreeNode1.Text = "Stopwatch"
        TreeNode2.Name = "Countdown Timer"
        TreeNode2.Text = "Countdown Timer"
        TreeNode3.Name = "Alarm Clock"
        TreeNode3.Text = "Alarm Clock"
        TreeNode4.Name = "How to use:"
        TreeNode4.Text = "How to use:"
        TreeNode5.Name = "Online Help"
        TreeNode5.Text = "Online Help"
        TreeNode6.Name = "Source Code"
        TreeNode6.Text = "Source Code"
        TreeNode7.Name = "Licence"
        TreeNode7.Text = "Licence"
        TreeNode8.Name = "Latest Version"
        TreeNode8.Text = "Latest Version"
        Me.helpTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Me.helpTreeView.Size = New System.Drawing.Size(148, 439)
        Me.helpTreeView.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 28)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.helpRichTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(634, 471)
        Me.SplitContainer1.SplitterDistance = 162
        Me.SplitContainer1.TabIndex = 6
        '
        'helpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 499)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "helpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help - Timepiece"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents printToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents helpRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents backToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents forwardToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents helpTreeView As System.Windows.Forms.TreeView

End Class
