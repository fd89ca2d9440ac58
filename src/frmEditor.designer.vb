<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.msEditor = New System.Windows.Forms.MenuStrip
        Me.tsEditor = New System.Windows.Forms.ToolStrip
        Me.tsEditorSaveFile = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tskPaneEditor = New VbPowerPack.TaskPane
        Me.tskFrameEdit = New VbPowerPack.TaskFrame
        Me.splContainerEditor = New System.Windows.Forms.SplitContainer
        Me.grpEditor = New System.Windows.Forms.GroupBox
        Me.tabEditor = New System.Windows.Forms.TabControl
        Me.tabPageSource = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBoxFR1 = New xHelpMarkup.RichTextBoxFR
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsButtonPrettyFormat = New System.Windows.Forms.ToolStripButton
        Me.tsButtonValidate = New System.Windows.Forms.ToolStripButton
        Me.tsButtonFindReplace = New System.Windows.Forms.ToolStripButton
        Me.tabPageXslOutput = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdEditXsl = New System.Windows.Forms.Button
        Me.btnEditorBrowseXslFile = New System.Windows.Forms.Button
        Me.txtEditorXslFile = New System.Windows.Forms.TextBox
        Me.btnEditorTransform = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.txtEditorLogging = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.lnkLabelFindReplace = New xHelpMarkup.XPLinkLabel
        Me.tsEditor.SuspendLayout()
        Me.tskPaneEditor.SuspendLayout()
        Me.tskFrameEdit.SuspendLayout()
        Me.splContainerEditor.Panel1.SuspendLayout()
        Me.splContainerEditor.Panel2.SuspendLayout()
        Me.splContainerEditor.SuspendLayout()
        Me.grpEditor.SuspendLayout()
        Me.tabEditor.SuspendLayout()
        Me.tabPageSource.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.tabPageXslOutput.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'msEditor
        '
        Me.msEditor.Location = New System.Drawing.Point(0, 0)
        Me.msEditor.Name = "msEditor"
        Me.msEditor.Size = New System.Drawing.Size(747, 24)
        Me.msEditor.TabIndex = 0
        Me.msEditor.Text = "MenuStrip1"
        '
        'tsEditor
        '
        Me.tsEditor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEditorSaveFile, Me.ToolStripSeparator1})
        Me.tsEditor.Location = New System.Drawing.Point(0, 24)
        Me.tsEditor.Name = "tsEditor"
        Me.tsEditor.Size = New System.Drawing.Size(747, 25)
        Me.tsEditor.TabIndex = 1
        Me.tsEditor.Text = "ToolStrip1"
        '
        'tsEditorSaveFile
        '
        Me.tsEditorSaveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsEditorSaveFile.Image = My.Resources.Resources.File_Save
        Me.tsEditorSaveFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEditorSaveFile.Name = "tsEditorSaveFile"
        Me.tsEditorSaveFile.Size = New System.Drawing.Size(23, 22)
        Me.tsEditorSaveFile.Text = "ToolStripButton1"
        Me.tsEditorSaveFile.ToolTipText = "Save Source"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tskPaneEditor
        '
        Me.tskPaneEditor.AutoScroll = True
        Me.tskPaneEditor.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tskPaneEditor.Controls.Add(Me.tskFrameEdit)
        Me.tskPaneEditor.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Rectangle
        Me.tskPaneEditor.Dock = System.Windows.Forms.DockStyle.Left
        Me.tskPaneEditor.Location = New System.Drawing.Point(0, 49)
        Me.tskPaneEditor.Name = "tskPaneEditor"
        Me.tskPaneEditor.Size = New System.Drawing.Size(145, 392)
        Me.tskPaneEditor.TabIndex = 2
        '
        'tskFrameEdit
        '
        Me.tskFrameEdit.AllowDrop = True
        Me.tskFrameEdit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tskFrameEdit.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.tskFrameEdit.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.tskFrameEdit.Controls.Add(Me.lnkLabelFindReplace)
        Me.tskFrameEdit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tskFrameEdit.Location = New System.Drawing.Point(12, 33)
        Me.tskFrameEdit.Name = "tskFrameEdit"
        Me.tskFrameEdit.Size = New System.Drawing.Size(121, 100)
        Me.tskFrameEdit.TabIndex = 1
        Me.tskFrameEdit.Text = "Code Edit Tasks"
        '
        'splContainerEditor
        '
        Me.splContainerEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splContainerEditor.Location = New System.Drawing.Point(145, 49)
        Me.splContainerEditor.Name = "splContainerEditor"
        Me.splContainerEditor.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splContainerEditor.Panel1
        '
        Me.splContainerEditor.Panel1.Controls.Add(Me.grpEditor)
        Me.splContainerEditor.Panel1MinSize = 200
        '
        'splContainerEditor.Panel2
        '
        Me.splContainerEditor.Panel2.Controls.Add(Me.txtEditorLogging)
        Me.splContainerEditor.Size = New System.Drawing.Size(602, 392)
        Me.splContainerEditor.SplitterDistance = 336
        Me.splContainerEditor.TabIndex = 3
        '
        'grpEditor
        '
        Me.grpEditor.Controls.Add(Me.tabEditor)
        Me.grpEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpEditor.Location = New System.Drawing.Point(0, 0)
        Me.grpEditor.Name = "grpEditor"
        Me.grpEditor.Size = New System.Drawing.Size(602, 336)
        Me.grpEditor.TabIndex = 0
        Me.grpEditor.TabStop = False
        Me.grpEditor.Text = "Editor"
        '
        'tabEditor
        '
        Me.tabEditor.Controls.Add(Me.tabPageSource)
        Me.tabEditor.Controls.Add(Me.tabPageXslOutput)
        Me.tabEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabEditor.Location = New System.Drawing.Point(3, 16)
        Me.tabEditor.Name = "tabEditor"
        Me.tabEditor.SelectedIndex = 0
        Me.tabEditor.Size = New System.Drawing.Size(596, 317)
        Me.tabEditor.TabIndex = 0
        '
        'tabPageSource
        '
        Me.tabPageSource.Controls.Add(Me.Panel1)
        Me.tabPageSource.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSource.Name = "tabPageSource"
        Me.tabPageSource.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageSource.Size = New System.Drawing.Size(588, 291)
        Me.tabPageSource.TabIndex = 0
        Me.tabPageSource.Text = "Source"
        Me.tabPageSource.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RichTextBoxFR1)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 285)
        Me.Panel1.TabIndex = 0
        '
        'RichTextBoxFR1
        '
        Me.RichTextBoxFR1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxFR1.Location = New System.Drawing.Point(0, 25)
        Me.RichTextBoxFR1.Name = "RichTextBoxFR1"
        Me.RichTextBoxFR1.Size = New System.Drawing.Size(582, 260)
        Me.RichTextBoxFR1.TabIndex = 2
        Me.RichTextBoxFR1.Text = ""
        Me.RichTextBoxFR1.WordWrap = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsButtonPrettyFormat, Me.tsButtonValidate, Me.tsButtonFindReplace})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(582, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsButtonPrettyFormat
        '
        Me.tsButtonPrettyFormat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsButtonPrettyFormat.Image = My.Resources.Resources.document_format_pretty
        Me.tsButtonPrettyFormat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsButtonPrettyFormat.Name = "tsButtonPrettyFormat"
        Me.tsButtonPrettyFormat.Size = New System.Drawing.Size(23, 22)
        Me.tsButtonPrettyFormat.Text = "Pretty XML Format"
        Me.tsButtonPrettyFormat.ToolTipText = "Pretty Format"
        '
        'tsButtonValidate
        '
        Me.tsButtonValidate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsButtonValidate.Image = My.Resources.Resources.document_checked
        Me.tsButtonValidate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsButtonValidate.Name = "tsButtonValidate"
        Me.tsButtonValidate.Size = New System.Drawing.Size(23, 22)
        Me.tsButtonValidate.Text = "Validate"
        '
        'tsButtonFindReplace
        '
        Me.tsButtonFindReplace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsButtonFindReplace.Image = My.Resources.Resources.document_find
        Me.tsButtonFindReplace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsButtonFindReplace.Name = "tsButtonFindReplace"
        Me.tsButtonFindReplace.Size = New System.Drawing.Size(23, 22)
        Me.tsButtonFindReplace.Text = "Find & Replace"
        '
        'tabPageXslOutput
        '
        Me.tabPageXslOutput.Controls.Add(Me.Panel2)
        Me.tabPageXslOutput.Location = New System.Drawing.Point(4, 22)
        Me.tabPageXslOutput.Name = "tabPageXslOutput"
        Me.tabPageXslOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageXslOutput.Size = New System.Drawing.Size(588, 291)
        Me.tabPageXslOutput.TabIndex = 1
        Me.tabPageXslOutput.Text = "XSL Output"
        Me.tabPageXslOutput.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdEditXsl)
        Me.Panel2.Controls.Add(Me.btnEditorBrowseXslFile)
        Me.Panel2.Controls.Add(Me.txtEditorXslFile)
        Me.Panel2.Controls.Add(Me.btnEditorTransform)
        Me.Panel2.Controls.Add(Me.WebBrowser1)
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(582, 285)
        Me.Panel2.TabIndex = 0
        '
        'cmdEditXsl
        '
        Me.cmdEditXsl.Location = New System.Drawing.Point(457, -1)
        Me.cmdEditXsl.Name = "cmdEditXsl"
        Me.cmdEditXsl.Size = New System.Drawing.Size(70, 23)
        Me.cmdEditXsl.TabIndex = 5
        Me.cmdEditXsl.Text = "Edit XSL"
        Me.cmdEditXsl.UseVisualStyleBackColor = True
        '
        'btnEditorBrowseXslFile
        '
        Me.btnEditorBrowseXslFile.Location = New System.Drawing.Point(322, 1)
        Me.btnEditorBrowseXslFile.Name = "btnEditorBrowseXslFile"
        Me.btnEditorBrowseXslFile.Size = New System.Drawing.Size(30, 22)
        Me.btnEditorBrowseXslFile.TabIndex = 4
        Me.btnEditorBrowseXslFile.Text = "..."
        Me.btnEditorBrowseXslFile.UseVisualStyleBackColor = True
        '
        'txtEditorXslFile
        '
        Me.txtEditorXslFile.Location = New System.Drawing.Point(12, 1)
        Me.txtEditorXslFile.Name = "txtEditorXslFile"
        Me.txtEditorXslFile.Size = New System.Drawing.Size(300, 20)
        Me.txtEditorXslFile.TabIndex = 3
        '
        'btnEditorTransform
        '
        Me.btnEditorTransform.Location = New System.Drawing.Point(356, 1)
        Me.btnEditorTransform.Name = "btnEditorTransform"
        Me.btnEditorTransform.Size = New System.Drawing.Size(77, 22)
        Me.btnEditorTransform.TabIndex = 2
        Me.btnEditorTransform.Text = "Transform"
        Me.btnEditorTransform.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(582, 260)
        Me.WebBrowser1.TabIndex = 1
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(582, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'txtEditorLogging
        '
        Me.txtEditorLogging.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEditorLogging.Location = New System.Drawing.Point(0, 0)
        Me.txtEditorLogging.Multiline = True
        Me.txtEditorLogging.Name = "txtEditorLogging"
        Me.txtEditorLogging.Size = New System.Drawing.Size(602, 52)
        Me.txtEditorLogging.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lnkLabelFindReplace
        '
        Me.lnkLabelFindReplace.ColorHover = System.Drawing.SystemColors.ControlDark
        Me.lnkLabelFindReplace.ColorNormal = System.Drawing.SystemColors.HotTrack
        Me.lnkLabelFindReplace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLabelFindReplace.Image = My.Resources.Resources.document_find
        Me.lnkLabelFindReplace.Location = New System.Drawing.Point(1, 13)
        Me.lnkLabelFindReplace.Name = "lnkLabCompiler"
        Me.lnkLabelFindReplace.Size = New System.Drawing.Size(117, 20)
        Me.lnkLabelFindReplace.TabIndex = 1
        Me.lnkLabelFindReplace.Text = "Find and Replace"
        '
        'frmEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(747, 441)
        Me.Controls.Add(Me.splContainerEditor)
        Me.Controls.Add(Me.tskPaneEditor)
        Me.Controls.Add(Me.tsEditor)
        Me.Controls.Add(Me.msEditor)
        Me.MainMenuStrip = Me.msEditor
        Me.Name = "frmEditor"
        Me.Text = "Editor"
        Me.tsEditor.ResumeLayout(False)
        Me.tsEditor.PerformLayout()
        Me.tskPaneEditor.ResumeLayout(False)
        Me.tskFrameEdit.ResumeLayout(False)
        Me.splContainerEditor.Panel1.ResumeLayout(False)
        Me.splContainerEditor.Panel2.ResumeLayout(False)
        Me.splContainerEditor.Panel2.PerformLayout()
        Me.splContainerEditor.ResumeLayout(False)
        Me.grpEditor.ResumeLayout(False)
        Me.tabEditor.ResumeLayout(False)
        Me.tabPageSource.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tabPageXslOutput.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msEditor As System.Windows.Forms.MenuStrip
    Friend WithEvents tsEditor As System.Windows.Forms.ToolStrip
    Friend WithEvents tskPaneEditor As VbPowerPack.TaskPane
    Friend WithEvents tskFrameEdit As VbPowerPack.TaskFrame
    Friend WithEvents splContainerEditor As System.Windows.Forms.SplitContainer
    Friend WithEvents grpEditor As System.Windows.Forms.GroupBox
    Friend WithEvents tabEditor As System.Windows.Forms.TabControl
    Friend WithEvents tabPageSource As System.Windows.Forms.TabPage
    Friend WithEvents tabPageXslOutput As System.Windows.Forms.TabPage
    Friend WithEvents txtEditorLogging As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents txtEditorXslFile As System.Windows.Forms.TextBox
    Friend WithEvents btnEditorTransform As System.Windows.Forms.Button
    Friend WithEvents btnEditorBrowseXslFile As System.Windows.Forms.Button
    Friend WithEvents tsButtonPrettyFormat As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsEditorSaveFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdEditXsl As System.Windows.Forms.Button
    Friend WithEvents tsButtonValidate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsButtonFindReplace As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBoxFR1 As xHelpMarkup.RichTextBoxFR
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents lnkLabelFindReplace As xHelpMarkup.XPLinkLabel
End Class
