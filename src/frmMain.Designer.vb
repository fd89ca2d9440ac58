<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ssMain = New System.Windows.Forms.StatusStrip
        Me.prgMain = New System.Windows.Forms.ToolStripProgressBar
        Me.msMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileNewProject = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileOpenProject = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOpenFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditValidate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditRemoveSelected = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewToogleTaskPane = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuViewToolbar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewProjectFolders = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProject = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProjectNewItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProjectAddItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsCompiler = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsDeCompiler = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuToolsOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpIndex = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpShowErrorLog = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpHomepage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMain = New System.Windows.Forms.ToolStrip
        Me.tsNewProject = New System.Windows.Forms.ToolStripButton
        Me.tsOpenProject = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsOpenFile = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.tsCompile = New System.Windows.Forms.ToolStripButton
        Me.tsDeCompile = New System.Windows.Forms.ToolStripButton
        Me.hlpProviderMain = New System.Windows.Forms.HelpProvider
        Me.tskPaneMain = New VbPowerPack.TaskPane
        Me.tskFrameMain = New VbPowerPack.TaskFrame
        Me.lnkLabelDeCompiler = New xHelpMarkup.XPLinkLabel
        Me.lnkLabelCompiler = New xHelpMarkup.XPLinkLabel
        Me.splitContainerMain = New System.Windows.Forms.SplitContainer
        Me.ProjectFolderViewer = New VbPowerPack.FolderViewer
        Me.ProjectListView = New System.Windows.Forms.ListView
        Me.ctxMenuStripMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctxMenuMainFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ctxMenuMainFileOpenSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ctxMenuMainFileValidate = New System.Windows.Forms.ToolStripMenuItem
        Me.ctxMenuMainFileValidateSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ctxMenuMainFileRemoveSelected = New System.Windows.Forms.ToolStripMenuItem
        Me.ctxMenuMainFileRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ssMain.SuspendLayout()
        Me.msMain.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.tskPaneMain.SuspendLayout()
        Me.tskFrameMain.SuspendLayout()
        Me.splitContainerMain.Panel1.SuspendLayout()
        Me.splitContainerMain.Panel2.SuspendLayout()
        Me.splitContainerMain.SuspendLayout()
        Me.ctxMenuStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'ssMain
        '
        Me.ssMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.prgMain})
        Me.ssMain.Location = New System.Drawing.Point(0, 316)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.Size = New System.Drawing.Size(537, 22)
        Me.ssMain.TabIndex = 0
        Me.ssMain.Text = "StatusStrip1"
        '
        'prgMain
        '
        Me.prgMain.Name = "prgMain"
        Me.prgMain.Size = New System.Drawing.Size(100, 16)
        '
        'msMain
        '
        Me.msMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuProject, Me.mnuTools, Me.mnuHelp})
        Me.msMain.Location = New System.Drawing.Point(0, 0)
        Me.msMain.Name = "msMain"
        Me.msMain.Size = New System.Drawing.Size(537, 24)
        Me.msMain.TabIndex = 1
        Me.msMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNewProject, Me.ToolStripSeparator6, Me.mnuFileOpenProject, Me.mnuFileOpenFile, Me.ToolStripSeparator7, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileNewProject
        '
        Me.mnuFileNewProject.Image = My.Resources.Resources.xHelpMarkup_Project_New
        Me.mnuFileNewProject.Name = "mnuFileNewProject"
        Me.mnuFileNewProject.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFileNewProject.Size = New System.Drawing.Size(188, 22)
        Me.mnuFileNewProject.Text = "New Project"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(185, 6)
        '
        'mnuFileOpenProject
        '
        Me.mnuFileOpenProject.Image = My.Resources.Resources.xHelpMarkup_Project_Open
        Me.mnuFileOpenProject.Name = "mnuFileOpenProject"
        Me.mnuFileOpenProject.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileOpenProject.Size = New System.Drawing.Size(188, 22)
        Me.mnuFileOpenProject.Text = "Open Project"
        '
        'mnuFileOpenFile
        '
        Me.mnuFileOpenFile.Image = My.Resources.Resources.File_Open
        Me.mnuFileOpenFile.Name = "mnuFileOpenFile"
        Me.mnuFileOpenFile.Size = New System.Drawing.Size(188, 22)
        Me.mnuFileOpenFile.Text = "Open File"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(185, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(188, 22)
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditValidate, Me.mnuEditSeparator2, Me.mnuEditRemoveSelected, Me.mnuEditRemoveAll, Me.mnuEditSeparator1, Me.mnuEditRefresh})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "Edit"
        '
        'mnuEditValidate
        '
        Me.mnuEditValidate.Enabled = False
        Me.mnuEditValidate.Name = "mnuEditValidate"
        Me.mnuEditValidate.Size = New System.Drawing.Size(164, 22)
        Me.mnuEditValidate.Text = "Validate"
        '
        'mnuEditSeparator2
        '
        Me.mnuEditSeparator2.Name = "mnuEditSeparator2"
        Me.mnuEditSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'mnuEditRemoveSelected
        '
        Me.mnuEditRemoveSelected.Enabled = False
        Me.mnuEditRemoveSelected.Image = My.Resources.Resources.File_Delete
        Me.mnuEditRemoveSelected.Name = "mnuEditRemoveSelected"
        Me.mnuEditRemoveSelected.Size = New System.Drawing.Size(164, 22)
        Me.mnuEditRemoveSelected.Text = "Remove Selected"
        '
        'mnuEditRemoveAll
        '
        Me.mnuEditRemoveAll.Name = "mnuEditRemoveAll"
        Me.mnuEditRemoveAll.Size = New System.Drawing.Size(164, 22)
        Me.mnuEditRemoveAll.Text = "Remove All"
        '
        'mnuEditSeparator1
        '
        Me.mnuEditSeparator1.Name = "mnuEditSeparator1"
        Me.mnuEditSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'mnuEditRefresh
        '
        Me.mnuEditRefresh.Image = My.Resources.Resources.Tools_Refresh
        Me.mnuEditRefresh.Name = "mnuEditRefresh"
        Me.mnuEditRefresh.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuEditRefresh.Size = New System.Drawing.Size(164, 22)
        Me.mnuEditRefresh.Text = "Refresh"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewToogleTaskPane, Me.ToolStripSeparator1, Me.mnuViewToolbar, Me.mnuViewStatusBar, Me.mnuViewProjectFolders})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewToogleTaskPane
        '
        Me.mnuViewToogleTaskPane.Image = CType(resources.GetObject("mnuViewToogleTaskPane.Image"), System.Drawing.Image)
        Me.mnuViewToogleTaskPane.Name = "mnuViewToogleTaskPane"
        Me.mnuViewToogleTaskPane.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.mnuViewToogleTaskPane.Size = New System.Drawing.Size(192, 22)
        Me.mnuViewToogleTaskPane.Text = "Toogle Task Pane"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(189, 6)
        '
        'mnuViewToolbar
        '
        Me.mnuViewToolbar.Checked = True
        Me.mnuViewToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewToolbar.Name = "mnuViewToolbar"
        Me.mnuViewToolbar.Size = New System.Drawing.Size(192, 22)
        Me.mnuViewToolbar.Text = "Toolbar"
        '
        'mnuViewStatusBar
        '
        Me.mnuViewStatusBar.Checked = True
        Me.mnuViewStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewStatusBar.Name = "mnuViewStatusBar"
        Me.mnuViewStatusBar.Size = New System.Drawing.Size(192, 22)
        Me.mnuViewStatusBar.Text = "Status Bar"
        '
        'mnuViewProjectFolders
        '
        Me.mnuViewProjectFolders.Name = "mnuViewProjectFolders"
        Me.mnuViewProjectFolders.Size = New System.Drawing.Size(192, 22)
        Me.mnuViewProjectFolders.Text = "Project Folders"
        '
        'mnuProject
        '
        Me.mnuProject.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProjectNewItem, Me.mnuProjectAddItem})
        Me.mnuProject.Name = "mnuProject"
        Me.mnuProject.Size = New System.Drawing.Size(56, 20)
        Me.mnuProject.Text = "Project"
        '
        'mnuProjectNewItem
        '
        Me.mnuProjectNewItem.Enabled = False
        Me.mnuProjectNewItem.Image = My.Resources.Resources.xHelpMarkup_Element_New
        Me.mnuProjectNewItem.Name = "mnuProjectNewItem"
        Me.mnuProjectNewItem.Size = New System.Drawing.Size(125, 22)
        Me.mnuProjectNewItem.Text = "New Item"
        '
        'mnuProjectAddItem
        '
        Me.mnuProjectAddItem.Name = "mnuProjectAddItem"
        Me.mnuProjectAddItem.Size = New System.Drawing.Size(125, 22)
        Me.mnuProjectAddItem.Text = "Add Item"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsCompiler, Me.mnuToolsDeCompiler, Me.ToolStripSeparator3, Me.mnuToolsOptions})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(48, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuToolsCompiler
        '
        Me.mnuToolsCompiler.Image = CType(resources.GetObject("mnuToolsCompiler.Image"), System.Drawing.Image)
        Me.mnuToolsCompiler.Name = "mnuToolsCompiler"
        Me.mnuToolsCompiler.Size = New System.Drawing.Size(135, 22)
        Me.mnuToolsCompiler.Text = "Compiler"
        '
        'mnuToolsDeCompiler
        '
        Me.mnuToolsDeCompiler.Image = My.Resources.Resources.Tools_Decompile
        Me.mnuToolsDeCompiler.Name = "mnuToolsDeCompiler"
        Me.mnuToolsDeCompiler.Size = New System.Drawing.Size(135, 22)
        Me.mnuToolsDeCompiler.Text = "Decompiler"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(132, 6)
        '
        'mnuToolsOptions
        '
        Me.mnuToolsOptions.Image = CType(resources.GetObject("mnuToolsOptions.Image"), System.Drawing.Image)
        Me.mnuToolsOptions.Name = "mnuToolsOptions"
        Me.mnuToolsOptions.Size = New System.Drawing.Size(135, 22)
        Me.mnuToolsOptions.Text = "Options"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpIndex, Me.mnuHelpSearch, Me.ToolStripSeparator5, Me.mnuHelpShowErrorLog, Me.ToolStripSeparator4, Me.mnuHelpHomepage, Me.ToolStripSeparator2, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Image = CType(resources.GetObject("mnuHelpContents.Image"), System.Drawing.Image)
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpContents.Text = "&Contents"
        '
        'mnuHelpIndex
        '
        Me.mnuHelpIndex.Name = "mnuHelpIndex"
        Me.mnuHelpIndex.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpIndex.Text = "&Index"
        '
        'mnuHelpSearch
        '
        Me.mnuHelpSearch.Image = CType(resources.GetObject("mnuHelpSearch.Image"), System.Drawing.Image)
        Me.mnuHelpSearch.Name = "mnuHelpSearch"
        Me.mnuHelpSearch.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpSearch.Text = "&Search"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(185, 6)
        '
        'mnuHelpShowErrorLog
        '
        Me.mnuHelpShowErrorLog.Name = "mnuHelpShowErrorLog"
        Me.mnuHelpShowErrorLog.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpShowErrorLog.Text = "Show Error Log"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(185, 6)
        '
        'mnuHelpHomepage
        '
        Me.mnuHelpHomepage.Enabled = False
        Me.mnuHelpHomepage.Name = "mnuHelpHomepage"
        Me.mnuHelpHomepage.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpHomepage.Text = "Project Home Page"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(185, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(188, 22)
        Me.mnuHelpAbout.Text = "About"
        '
        'tsMain
        '
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewProject, Me.tsOpenProject, Me.ToolStripSeparator8, Me.tsOpenFile, Me.ToolStripSeparator9, Me.tsCompile, Me.tsDeCompile})
        Me.tsMain.Location = New System.Drawing.Point(0, 24)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(537, 25)
        Me.tsMain.TabIndex = 2
        Me.tsMain.Text = "ToolStrip1"
        '
        'tsNewProject
        '
        Me.tsNewProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsNewProject.Image = My.Resources.Resources.xHelpMarkup_Project_New
        Me.tsNewProject.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsNewProject.Name = "tsNewProject"
        Me.tsNewProject.Size = New System.Drawing.Size(23, 22)
        Me.tsNewProject.Text = "New Project"
        '
        'tsOpenProject
        '
        Me.tsOpenProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsOpenProject.Image = My.Resources.Resources.xHelpMarkup_Project_Open
        Me.tsOpenProject.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsOpenProject.Name = "tsOpenProject"
        Me.tsOpenProject.Size = New System.Drawing.Size(23, 22)
        Me.tsOpenProject.Text = "Open Project"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsOpenFile
        '
        Me.tsOpenFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsOpenFile.Image = My.Resources.Resources.File_Open
        Me.tsOpenFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsOpenFile.Name = "tsOpenFile"
        Me.tsOpenFile.Size = New System.Drawing.Size(23, 22)
        Me.tsOpenFile.Text = "Open File"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'tsCompile
        '
        Me.tsCompile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsCompile.Image = CType(resources.GetObject("tsCompile.Image"), System.Drawing.Image)
        Me.tsCompile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsCompile.Name = "tsCompile"
        Me.tsCompile.Size = New System.Drawing.Size(23, 22)
        Me.tsCompile.Text = "Compile"
        '
        'tsDeCompile
        '
        Me.tsDeCompile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsDeCompile.Image = My.Resources.Resources.Tools_Decompile
        Me.tsDeCompile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDeCompile.Name = "tsDeCompile"
        Me.tsDeCompile.Size = New System.Drawing.Size(23, 22)
        Me.tsDeCompile.Text = "Decompile"
        '
        'hlpProviderMain
        '
        Me.hlpProviderMain.HelpNamespace = "C:\Users\user\Documents\Visual Studio 2005\Projects\xHelpMarkup\xHelpMarkup\b" & _
            "in\Debug\hlp\xHelpMarkup.chm"
        '
        'tskPaneMain
        '
        Me.tskPaneMain.AutoScroll = True
        Me.tskPaneMain.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tskPaneMain.Controls.Add(Me.tskFrameMain)
        Me.tskPaneMain.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Sharp
        Me.tskPaneMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.tskPaneMain.Location = New System.Drawing.Point(0, 49)
        Me.tskPaneMain.Name = "tskPaneMain"
        Me.tskPaneMain.Size = New System.Drawing.Size(163, 267)
        Me.tskPaneMain.TabIndex = 3
        '
        'tskFrameMain
        '
        Me.tskFrameMain.AllowDrop = True
        Me.tskFrameMain.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tskFrameMain.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Horizontal, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.tskFrameMain.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.tskFrameMain.Controls.Add(Me.lnkLabelDeCompiler)
        Me.tskFrameMain.Controls.Add(Me.lnkLabelCompiler)
        Me.tskFrameMain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tskFrameMain.Location = New System.Drawing.Point(12, 33)
        Me.tskFrameMain.Name = "TaskFrame1"
        Me.tskFrameMain.Size = New System.Drawing.Size(139, 90)
        Me.tskFrameMain.TabIndex = 1
        Me.tskFrameMain.Text = "Compiler Tasks"
        '
        'lnkLabelDeCompiler
        '
        Me.lnkLabelDeCompiler.ColorHover = System.Drawing.SystemColors.ControlDark
        Me.lnkLabelDeCompiler.ColorNormal = System.Drawing.SystemColors.HotTrack
        Me.lnkLabelDeCompiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLabelDeCompiler.Image = My.Resources.Resources.Tools_Decompile
        Me.lnkLabelDeCompiler.Location = New System.Drawing.Point(3, 32)
        Me.lnkLabelDeCompiler.Name = "lnkLabCompiler"
        Me.lnkLabelDeCompiler.Size = New System.Drawing.Size(133, 20)
        Me.lnkLabelDeCompiler.TabIndex = 1
        Me.lnkLabelDeCompiler.Text = "Decompile Help File"
        '
        'lnkLabelCompiler
        '
        Me.lnkLabelCompiler.ColorHover = System.Drawing.SystemColors.ControlDark
        Me.lnkLabelCompiler.ColorNormal = System.Drawing.SystemColors.HotTrack
        Me.lnkLabelCompiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLabelCompiler.Image = CType(resources.GetObject("lnkLabelCompiler.Image"), System.Drawing.Image)
        Me.lnkLabelCompiler.Location = New System.Drawing.Point(3, 12)
        Me.lnkLabelCompiler.Name = "lnkLabCompiler"
        Me.lnkLabelCompiler.Size = New System.Drawing.Size(133, 20)
        Me.lnkLabelCompiler.TabIndex = 0
        Me.lnkLabelCompiler.Text = "Compile Project"
        '
        'splitContainerMain
        '
        Me.splitContainerMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainerMain.Location = New System.Drawing.Point(163, 49)
        Me.splitContainerMain.Name = "splitContainerMain"
        '
        'splitContainerMain.Panel1
        '
        Me.splitContainerMain.Panel1.Controls.Add(Me.ProjectFolderViewer)
        Me.splitContainerMain.Panel1Collapsed = True
        Me.splitContainerMain.Panel1MinSize = 100
        '
        'splitContainerMain.Panel2
        '
        Me.splitContainerMain.Panel2.Controls.Add(Me.ProjectListView)
        Me.splitContainerMain.Size = New System.Drawing.Size(374, 267)
        Me.splitContainerMain.SplitterDistance = 101
        Me.splitContainerMain.TabIndex = 4
        '
        'ProjectFolderViewer
        '
        Me.ProjectFolderViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectFolderViewer.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectFolderViewer.HideSelection = False
        Me.ProjectFolderViewer.HotTracking = True
        Me.ProjectFolderViewer.ImageIndex = 0
        Me.ProjectFolderViewer.Indent = 0
        Me.ProjectFolderViewer.ItemHeight = 16
        Me.ProjectFolderViewer.Location = New System.Drawing.Point(0, 0)
        Me.ProjectFolderViewer.Name = "ProjectFolderViewer"
        Me.ProjectFolderViewer.SelectedImageIndex = 0
        Me.ProjectFolderViewer.ShowRootLines = False
        Me.ProjectFolderViewer.Size = New System.Drawing.Size(101, 100)
        Me.ProjectFolderViewer.TabIndex = 0
        Me.ProjectFolderViewer.Visible = False
        '
        'ProjectListView
        '
        Me.ProjectListView.ContextMenuStrip = Me.ctxMenuStripMain
        Me.ProjectListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectListView.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectListView.Location = New System.Drawing.Point(0, 0)
        Me.ProjectListView.Name = "ProjectListView"
        Me.ProjectListView.Size = New System.Drawing.Size(374, 267)
        Me.ProjectListView.SmallImageList = Me.ImageList1
        Me.ProjectListView.TabIndex = 0
        Me.ProjectListView.UseCompatibleStateImageBehavior = False
        Me.ProjectListView.View = System.Windows.Forms.View.Details
        Me.ProjectListView.Visible = False
        '
        'ctxMenuStripMain
        '
        Me.ctxMenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctxMenuMainFileOpen, Me.ctxMenuMainFileOpenSeparator, Me.ctxMenuMainFileValidate, Me.ctxMenuMainFileValidateSeparator, Me.ctxMenuMainFileRemoveSelected, Me.ctxMenuMainFileRemoveAll})
        Me.ctxMenuStripMain.Name = "ctxMenuStripMain"
        Me.ctxMenuStripMain.Size = New System.Drawing.Size(165, 104)
        '
        'ctxMenuMainFileOpen
        '
        Me.ctxMenuMainFileOpen.Image = My.Resources.Resources.File_Open
        Me.ctxMenuMainFileOpen.Name = "ctxMenuMainFileOpen"
        Me.ctxMenuMainFileOpen.Size = New System.Drawing.Size(164, 22)
        Me.ctxMenuMainFileOpen.Text = "Open"
        '
        'ctxMenuMainFileOpenSeparator
        '
        Me.ctxMenuMainFileOpenSeparator.Name = "ctxMenuMainFileOpenSeparator"
        Me.ctxMenuMainFileOpenSeparator.Size = New System.Drawing.Size(161, 6)
        '
        'ctxMenuMainFileValidate
        '
        Me.ctxMenuMainFileValidate.Name = "ctxMenuMainFileValidate"
        Me.ctxMenuMainFileValidate.Size = New System.Drawing.Size(164, 22)
        Me.ctxMenuMainFileValidate.Text = "Validate"
        '
        'ctxMenuMainFileValidateSeparator
        '
        Me.ctxMenuMainFileValidateSeparator.Name = "ctxMenuMainFileValidateSeparator"
        Me.ctxMenuMainFileValidateSeparator.Size = New System.Drawing.Size(161, 6)
        '
        'ctxMenuMainFileRemoveSelected
        '
        Me.ctxMenuMainFileRemoveSelected.Enabled = False
        Me.ctxMenuMainFileRemoveSelected.Image = My.Resources.Resources.File_Delete
        Me.ctxMenuMainFileRemoveSelected.Name = "ctxMenuMainFileRemoveSelected"
        Me.ctxMenuMainFileRemoveSelected.Size = New System.Drawing.Size(164, 22)
        Me.ctxMenuMainFileRemoveSelected.Text = "Remove Selected"
        '
        'ctxMenuMainFileRemoveAll
        '
        Me.ctxMenuMainFileRemoveAll.Name = "ctxMenuMainFileRemoveAll"
        Me.ctxMenuMainFileRemoveAll.Size = New System.Drawing.Size(164, 22)
        Me.ctxMenuMainFileRemoveAll.Text = "Remove All"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "16_aml_conceptual.ico")
        Me.ImageList1.Images.SetKeyName(1, "16_aml_faq.ico")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "16_aml_procedural.ico")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "16_aml_troubleshooting.ico")
        Me.ImageList1.Images.SetKeyName(7, "16_hh_icon-02.ico")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        Me.ImageList1.Images.SetKeyName(13, "")
        Me.ImageList1.Images.SetKeyName(14, "")
        Me.ImageList1.Images.SetKeyName(15, "")
        Me.ImageList1.Images.SetKeyName(16, "16_document.ico")
        Me.ImageList1.Images.SetKeyName(17, "")
        Me.ImageList1.Images.SetKeyName(18, "")
        Me.ImageList1.Images.SetKeyName(19, "")
        Me.ImageList1.Images.SetKeyName(20, "")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 338)
        Me.Controls.Add(Me.splitContainerMain)
        Me.Controls.Add(Me.tskPaneMain)
        Me.Controls.Add(Me.tsMain)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.msMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.msMain
        Me.Name = "frmMain"
        Me.Text = "xHelpMarkup"
        Me.ssMain.ResumeLayout(False)
        Me.ssMain.PerformLayout()
        Me.msMain.ResumeLayout(False)
        Me.msMain.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.tskPaneMain.ResumeLayout(False)
        Me.tskFrameMain.ResumeLayout(False)
        Me.splitContainerMain.Panel1.ResumeLayout(False)
        Me.splitContainerMain.Panel2.ResumeLayout(False)
        Me.splitContainerMain.ResumeLayout(False)
        Me.ctxMenuStripMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ssMain As System.Windows.Forms.StatusStrip
    Friend WithEvents prgMain As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents msMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsCompiler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tsCompile As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewToolbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToolsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpHomepage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hlpProviderMain As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tskPaneMain As VbPowerPack.TaskPane
    Friend WithEvents tskFrameMain As VbPowerPack.TaskFrame
    Friend WithEvents lnkLabelCompiler As xHelpMarkup.XPLinkLabel
    Friend WithEvents mnuViewToogleTaskPane As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewProjectFolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents splitContainerMain As System.Windows.Forms.SplitContainer
    Friend WithEvents ProjectFolderViewer As VbPowerPack.FolderViewer
    Friend WithEvents ProjectListView As System.Windows.Forms.ListView
    Friend WithEvents mnuToolsDeCompiler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDeCompile As System.Windows.Forms.ToolStripButton
    Friend WithEvents lnkLabelDeCompiler As xHelpMarkup.XPLinkLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuHelpShowErrorLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileNewProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpenProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tsNewProject As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsOpenProject As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProjectNewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProjectAddItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileOpenFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctxMenuStripMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ctxMenuMainFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsOpenFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctxMenuMainFileOpenSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctxMenuMainFileRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctxMenuMainFileRemoveSelected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRemoveSelected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditValidate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctxMenuMainFileValidate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctxMenuMainFileValidateSeparator As System.Windows.Forms.ToolStripSeparator

End Class
