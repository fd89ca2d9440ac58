' Runs the main window of a help-authoring tool. It lists the files under the shared project
' object's current folder in a sortable list view and routes menu, toolbar and context-menu
' commands to modal dialogs, the shell or Notepad. Startup restores settings, resets the project
' log and fills the list. Most handlers that can change the project folder or its contents follow
' the same order: update objProject, reset or write the log through el, then call LoadListView so
' the list reflects the new state. Settings are saved only when the user confirms in the exit
' dialog.
Imports System.Threading, System.Globalization, System.IO
Imports ErrorsAndEvents, xHelpMarkup.FileService

Public Class frmMain

    ''' <summary>
    ''' Holds the sort column and direction for ProjectListView. Load creates it and installs it as
    ''' the list's item sorter, and ProjectListView_ColumnClick changes it and then re-sorts.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter

    ''' <summary>
    ''' Prepares logging and folders, restores window settings, builds the list columns, shows the
    ''' form, then fills the list. The window is shown before the welcome dialog, so that dialog
    ''' opens over a visible main form.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        el.LogLevel = My.Settings.ApplicationLogLevel
        ' The logger's base folder is the project folder, so the log file lives inside the current
        ' project.
        el.BaseFolder = objProject.CurrentFolder
        ' Makes sure a tmp folder exists under the executable's folder before any later step needs
        ' it.
        If Not Directory.Exists(Application.StartupPath + "\tmp") Then
            Directory.CreateDirectory(Application.StartupPath + "\tmp")
        End If

        ' The sorter is attached before columns or items are added, so every later item insertion
        ' and Sort call uses it.
        Me.lvwColumnSorter = New ListViewColumnSorter()
        Me.ProjectListView.ListViewItemSorter = Me.lvwColumnSorter
        Me.hlpProviderMain.HelpNamespace = Application.StartupPath & "\hlp\xHelpMarkup.chm"

        ' An empty schema path is replaced with a fixed default. Validation later passes this
        ' setting to Features.Validate.
        If My.Settings.XmlSchemaFile = "" Then
            My.Settings.XmlSchemaFile = "C:\Program Files\Windows AIK\SDKs\Help and Support\Schema\Maml.xsd"
        End If

        ' An empty template folder defaults to the xsl folder next to the executable.
        If My.Settings.TemplateBaseFolder = "" Then
            My.Settings.TemplateBaseFolder = Application.StartupPath & "\xsl"
        End If

        ' Size and location are restored before Show, so the form first appears with its saved
        ' geometry.
        Me.Size = My.Settings.MainFormSize
        Me.Location = My.Settings.MainFormLocation
        Call SetUpListViewColumns()

        Me.Show()

        If My.Settings.ShowWelcomeDialog Then
            frmWelcome.ShowDialog()
        Else

            ''' Cleanp crashed log files ...
            el.LogLevel = My.Settings.ApplicationLogLevel
            el.BaseFolder = objProject.CurrentFolder
            Dim strLogPath As String = My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log")
            If My.Computer.FileSystem.FileExists(strLogPath) Then
                My.Computer.FileSystem.DeleteFile(strLogPath)
            End If
            Call CreateNewLog(el)
            el.WriteToErrorLog("Current project:     " & objProject.CurrentFolder, "", TraceLevel.Info.ToString)
            el.WriteToErrorLog("New logging created: " & strLogPath, "", TraceLevel.Info.ToString)

        End If

        ' The folder tree is rooted at the project folder whichever branch above ran.
        ProjectFolderViewer.RootPath = objProject.CurrentFolder
        ' The homepage menu is enabled or disabled only when the check is switched on. Otherwise
        ' it keeps its designer state.
        If My.Settings.CheckInternetConnectionAtStart Then
            If IsConnectionAvailable() Then
                el.WriteToErrorLog("Internet Connection is available!", "", TraceLevel.Info.ToString)
                mnuHelpHomepage.Enabled = True
            Else
                el.WriteToErrorLog("Internet Connection is not available!", "", TraceLevel.Warning.ToString)
                mnuHelpHomepage.Enabled = False
            End If
        End If

        ' The list is filled only after the log exists, because LoadListView writes every file it
        ' finds to the log.
        Call LoadListView()
        Me.Text = "xHelpMarkup - " & objProject.Name
        ProjectFolderViewer.Visible = True
        ProjectListView.Visible = True

    End Sub

#Region "*** Menu Handler for main window (after clicking menu) ***"

#Region "*** mnuMain_View ... ***"

    ''' <summary>
    ''' Flips the menu check mark and makes the toolbar's visibility follow it. Neither state is
    ''' saved to settings.
    ''' </summary>
    Private Sub mnuViewToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewToolbar.Click

        mnuViewToolbar.Checked = Not mnuViewToolbar.Checked
        tsMain.Visible = mnuViewToolbar.Checked

    End Sub

    Private Sub mnuViewStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewStatusBar.Click

        mnuViewStatusBar.Checked = Not mnuViewStatusBar.Checked
        ssMain.Visible = mnuViewStatusBar.Checked

    End Sub

#End Region

#Region "*** mnuMain_Help ... ***"

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        frmAbout.ShowDialog()
    End Sub

#End Region

#Region "*** mnuMain_File ... ***"

    ''' <summary>
    ''' After the exit dialog returns OK, settings are saved if the application saves on exit, and
    ''' End stops the process at once. Unlike the closing handler, this path does not store the
    ''' window size and location.
    ''' </summary>
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click

        Dim result As DialogResult = frmDialogExit.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then

            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
            End
        End If

    End Sub

    ''' <summary>
    ''' Every close request goes through the exit confirmation. Any result other than OK sets
    ''' e.Cancel, so the form stays open.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim result As DialogResult = frmDialogExit.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then

            If My.Application.SaveMySettingsOnExit Then

                ' Size and location are copied into settings just before Save, so the next Load
                ' restores this geometry. A save failure is shown and logged, and the application
                ' still ends.
                Try
                    ' Save form size and location.
                    My.Settings.MainFormSize = Me.Size
                    My.Settings.MainFormLocation = Me.Location
                    ' Save new settings.
                    My.Settings.Save()
                Catch ex As Exception
                    MessageBox.Show("There was a problem saving your settings.", _
                                    "Save Error ..", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    el.WriteToErrorLog("There was a problem saving your settings.", ex.StackTrace, TraceLevel.Error.ToString)
                End Try

            End If

            End
        Else
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "*** mnuMain_Tools ... ***"

    ''' <summary>
    ''' The options dialog can change the project folder, so the tree is re-pointed at
    ''' objProject.CurrentFolder after it closes.
    ''' </summary>
    Private Sub mnuToolsOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsOptions.Click
        frmOptions.ShowDialog()
        ProjectFolderViewer.CurrentFolder = objProject.CurrentFolder
    End Sub

#End Region

#Region "*** mnuMain_Help ... ***"

    Private Sub mnuHelpHomepage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpHomepage.Click
        Try
            ' Any failure to launch the default browser is shown to the user and logged instead of
            ' propagating.
            Process.Start("http://www.project-home.example")
        Catch expSaveFile As Exception
            MsgBox("Can't load homepage of xHelpMarkup" & vbNewLine & expSaveFile.Message)
            el.WriteToErrorLog(expSaveFile.Message, expSaveFile.StackTrace, "Error")
        End Try
    End Sub

    Private Sub mnuHelpSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpSearch.Click
        ' Opens the help file's search page with "Basic" as the initial search text.
        Help.ShowHelp(Me, hlpProviderMain.HelpNamespace, HelpNavigator.Find, "Basic")
    End Sub

    Private Sub mnuHelpIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpIndex.Click
        Help.ShowHelpIndex(Me, hlpProviderMain.HelpNamespace)
    End Sub

    Private Sub mnuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpContents.Click
        Help.ShowHelp(Me, hlpProviderMain.HelpNamespace)
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Sets the project's Compiler flag before opening the shared dialog, then reloads the list
    ''' because the dialog may have written files.
    ''' </summary>
    Private Sub mnuToolsCompiler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToolsCompiler.Click, lnkLabelCompiler.Click, tsCompile.Click
        objProject.Compiler = True
        frmDeCompiler.ShowDialog()
        Call LoadListView()
    End Sub

    Private Sub mnuToolsDeCompiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsDeCompiler.Click, lnkLabelDeCompiler.Click, tsDeCompile.Click
        objProject.DeCompiler = True
        frmDeCompiler.ShowDialog()
        Call LoadListView()
    End Sub

    Private Sub mnuViewToogleTaskPane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewToogleTaskPane.Click
        ' The setting itself is toggled, so the pane's visibility persists as the start-up choice
        ' once settings are saved.
        My.Settings.ShowTaskPaneMainAtStart = Not My.Settings.ShowTaskPaneMainAtStart
        tskPaneMain.Visible = My.Settings.ShowTaskPaneMainAtStart
    End Sub

    Private Sub ToggleFoldersVisible()
        Me.mnuViewProjectFolders.Checked = Not Me.mnuViewProjectFolders.Checked
        ' Panel1 holds the folder tree. It is collapsed exactly when the menu item is unchecked.
        Me.splitContainerMain.Panel1Collapsed = Not Me.mnuViewProjectFolders.Checked

    End Sub

    Private Sub mnuViewProjectFolders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewProjectFolders.Click
        Call ToggleFoldersVisible()
    End Sub

    ''' <summary>
    ''' Switches the project folder to the clicked tree node and reloads the list. On failure it
    ''' restores the previous folder and re-roots the tree.
    ''' </summary>
    Private Sub ProjectFolderViewer_NodeClicked(ByVal sender As System.Object, ByVal e As VbPowerPack.FolderViewerEventArgs) Handles ProjectFolderViewer.NodeClicked

        Dim myPath, myFilename As String

        ' Folder and name are captured first so the catch block can roll back, and so the name can
        ' be reapplied after the folder changes.
        myPath = objProject.CurrentFolder
        myFilename = objProject.Name

        Try

            objProject.CurrentFolder = ProjectFolderViewer.CurrentFolder
            Call LoadListView()
            ' The project name is written back after the folder change, so selecting a subfolder
            ' keeps the project's name.
            objProject.Name = myFilename

        Catch expSaveFile As Exception
            MessageBox.Show("Can't load subfolder" + vbNewLine + expSaveFile.Message)
            el.WriteToErrorLog("Can't load subfolder" + vbNewLine + expSaveFile.Message, expSaveFile.StackTrace, "Error")
            objProject.CurrentFolder = myPath
            ProjectFolderViewer.RootPath = objProject.CurrentFolder
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds ProjectListView from every file that F_GetAllFiles returns for the current folder.
    ''' Each path becomes one row with the relative name, extension, relative folder, size and
    ''' last-write time. The progress bar is driven along the way, and each path is logged.
    ''' </summary>
    Public Sub LoadListView()

        Dim intImageIndex As Integer
        Dim i As Integer
        Dim arrFiles() As String
        Dim myProjectFolder As String
        Dim objFileService As xHelpMarkup.FileService.File


        ProjectListView.Items.Clear()
        myProjectFolder = objProject.CurrentFolder
        ' The trailing backslash makes Replace strip the folder prefix and its separator. For
        ' folder C:\proj and file C:\proj\sub\a.xml, the row shows sub\a.xml, .xml and sub\. A
        ' file directly in the folder gets an empty Folder column.
        If Not myProjectFolder.EndsWith("\") Then
            myProjectFolder = myProjectFolder & "\"
        End If

        arrFiles = F_GetAllFiles(myProjectFolder)
        objFileService = New xHelpMarkup.FileService.File

        Try
            ' With no files, Maximum is set to -1, which the progress bar rejects with an
            ' exception. The catch below then logs the folder as empty and leaves the list
            ' cleared.
            prgMain.Maximum = arrFiles.Length - 1
            el.WriteToErrorLog(arrFiles.Length.ToString & " project file(s) found.", "", TraceLevel.Info.ToString)
            el.WriteToErrorLog("--------------- Project File List Start -----------------", "", TraceLevel.Info.ToString)

            For i = 0 To arrFiles.Length - 1
                Dim myItemInfo As ListViewItem
                Dim myFileInfo As FileInfo
                prgMain.Value = i
                el.WriteToErrorLog(arrFiles(i), "", TraceLevel.Info.ToString)
                ' The file service's default member maps the file path to the image index used for
                ' the row's icon.
                intImageIndex = objFileService(arrFiles(i))
                ' Replace compares case-sensitively by default and removes every match, not only
                ' the leading one. The item gets its sub-items before it is added, because the
                ' column sorter reads the sorted column of each item that is added.
                myItemInfo = New ListViewItem(Replace(arrFiles(i), myProjectFolder, ""), intImageIndex)
                myItemInfo.SubItems.Add(System.IO.Path.GetExtension(arrFiles(i)))
                myItemInfo.SubItems.Add(Replace(System.IO.Path.GetDirectoryName(arrFiles(i)) & "\", myProjectFolder, ""))
                myFileInfo = My.Computer.FileSystem.GetFileInfo(arrFiles(i))
                ' Sizes are left-padded to seven characters, so a plain text comparison of sizes
                ' up to 9,999,999 bytes orders them by value. For example, "     90" sorts before
                ' "    100".
                myItemInfo.SubItems.Add(myFileInfo.Length.ToString.PadLeft(7, " "))
                ' The Date is converted implicitly to text in the current culture's format.
                myItemInfo.SubItems.Add(myFileInfo.LastWriteTime)
                ProjectListView.Items.Add(myItemInfo)
            Next

            el.WriteToErrorLog("--------------- Project File List End   -----------------", "", TraceLevel.Info.ToString)

        Catch expSaveFile As Exception
            ' Every exception in the loop lands here and is logged as a warning with the same
            ' message, whatever its cause.
            el.WriteToErrorLog("This project folder is empty!", expSaveFile.Message, TraceLevel.Warning.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Defines the five columns in the order LoadListView adds sub-items: name, type, folder, size,
    ''' modified. Column indexes in the sorter refer to this order.
    ''' </summary>
    Private Sub SetUpListViewColumns()
        ProjectListView.AllowColumnReorder = True
        ProjectListView.FullRowSelect = True
        ProjectListView.GridLines = True
        ProjectListView.Sorting = SortOrder.Ascending
        ' Create Column Headers.

        Me.ProjectListView.Columns.Add("Filename", 370, HorizontalAlignment.Left)
        Me.ProjectListView.Columns.Add("Type", 45, HorizontalAlignment.Right)
        Me.ProjectListView.Columns.Add("Folder", 100, HorizontalAlignment.Left)
        Me.ProjectListView.Columns.Add("Size", 65, HorizontalAlignment.Right)
        Me.ProjectListView.Columns.Add("Modified", 150, HorizontalAlignment.Right)
    End Sub

    ''' <summary>
    ''' Clicking the sorted column reverses its direction. Clicking another column makes it the sort
    ''' column in ascending order. Sort then reorders the list with the updated sorter.
    ''' </summary>
    Private Sub ProjectListView_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ProjectListView.ColumnClick

        ' Determine whether the clicked column is already the column that
        ' is being sorted.
        If (e.Column = Me.lvwColumnSorter.SortColumn) Then
            ' Reverse the current sort direction for this column.
            If (Me.lvwColumnSorter.Order = SortOrder.Ascending) Then
                Me.lvwColumnSorter.Order = SortOrder.Descending
            Else
                Me.lvwColumnSorter.Order = SortOrder.Ascending
            End If

        Else
            ' Set the column to be sorted; default to ascending.
            Me.lvwColumnSorter.SortColumn = e.Column
            Me.lvwColumnSorter.Order = SortOrder.Ascending
        End If

        ' Perform the sort with these new sort options.
        Me.ProjectListView.Sort()

    End Sub

    Private Sub mnuHelpShowErrorLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpShowErrorLog.Click
        ' The path is wrapped in quote characters, so a log folder containing spaces reaches
        ' Notepad as one argument.
        Call Process.Start("Notepad.exe", Chr(34) & My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log") & Chr(34))
    End Sub

    ''' <summary>
    ''' The log is reset and the list reloaded even when the folder dialog is cancelled. In that
    ''' case the current folder's log is deleted and recreated.
    ''' </summary>
    Private Sub mnuFileOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpenProject.Click, tsOpenProject.Click
        ' Do something if the OK button is pressed
        FolderBrowserDialog1.Description = "Select a project folder."
        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyDocuments
        ' Only an OK result changes the project folder. The rest of the handler uses whatever
        ' folder is current.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            objProject.CurrentFolder = FolderBrowserDialog1.SelectedPath
        End If

        el.LogLevel = My.Settings.ApplicationLogLevel
        el.BaseFolder = objProject.CurrentFolder
        Dim strLogPath As String = My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log")
        If My.Computer.FileSystem.FileExists(strLogPath) Then
            My.Computer.FileSystem.DeleteFile(strLogPath)
        End If
        Call CreateNewLog(el)
        el.WriteToErrorLog("Current project:     " & objProject.CurrentFolder, "", TraceLevel.Info.ToString)
        el.WriteToErrorLog("New logging created: " & strLogPath, "", TraceLevel.Info.ToString)

        ProjectFolderViewer.RootPath = objProject.CurrentFolder
        Call LoadListView()
        Me.Text = "xHelpMarkup - " & objProject.Name

    End Sub

    ''' <summary>
    ''' The wizard is expected to update objProject, so the list and title are refreshed from it
    ''' after the dialog closes.
    ''' </summary>
    Private Sub mnuFileNewProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNewProject.Click, tsNewProject.Click
        frmNewProjectWizard.ShowDialog()
        Call LoadListView()
        Me.Text = "xHelpMarkup - " & objProject.Name
    End Sub

    Private Sub mnuProjectNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProjectNewItem.Click
        frmNewItem.ShowDialog()
        Call LoadListView()
    End Sub

    ''' <summary>
    ''' Copies one or more chosen files into the top of the current project folder, then reloads the
    ''' list once.
    ''' </summary>
    Private Sub mnuProjectAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProjectAddItem.Click
        ' Displays an OpenFileDialog so the user can select a file 

        Dim intFiles As Integer
        Dim strTargetFile, strSourceFile, strFilename As String

        With Me.OpenFileDialog1
            .DefaultExt = "h1s"
            .FileName = ""
            .Filter = "Help File (*.h1s)|*.h1s|All Files (*.*)|*.*"
            .CheckFileExists = True
            .InitialDirectory = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
            .Multiselect = True
            .Title = "Add File to Project"

            ' Show the Dialog.
            If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If Me.OpenFileDialog1.FileNames.Length > 0 Then

                    For intFiles = 0 To OpenFileDialog1.FileNames.Length - 1

                        strSourceFile = OpenFileDialog1.FileNames(intFiles)
                        strFilename = Path.GetFileName(strSourceFile)
                        ' Only the file name is kept, so files from different source folders with
                        ' the same name target the same destination.
                        strTargetFile = My.Computer.FileSystem.CombinePath(objProject.CurrentFolder, strFilename)

                        Try
                            ' AllDialogs lets the file system show its progress and overwrite
                            ' prompts. DoNothing means a user cancel does not throw, so only real
                            ' copy failures reach the catch. A failure on one file does not stop
                            ' the rest.
                            FileIO.FileSystem.CopyFile(strSourceFile, strTargetFile, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                        Catch expSaveFile As Exception
                            MessageBox.Show("There was a file copy problem.", _
                                            "File Copy Error ..", MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error)
                            el.WriteToErrorLog("There was a file copy problem.", expSaveFile.StackTrace, TraceLevel.Error.ToString)
                        End Try


                    Next

                    Call LoadListView()

                End If

            End If

        End With

    End Sub

    ''' <summary>
    ''' Chooses the file from the sender's text. A ToolStripItem's ToString returns its Text, so the
    ''' item labelled "Open File" shows a file dialog and the one labelled "Open" uses the selected
    ''' list row. A sender with any other text leaves without doing anything, so renaming these
    ''' items changes the dispatch.
    ''' </summary>
    Private Sub mnuFileOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpenFile.Click, tsOpenFile.Click, ctxMenuMainFileOpen.Click
        ' Displays an OpenFileDialog so the user can select a Project import file 
        Dim strExt, myFile As String

        If sender.ToString = "Open File" Then

            With Me.OpenFileDialog1
                .DefaultExt = "xml"
                .FileName = ""
                .Filter = "Help Content File (*.xml)|*.xml|All Files (*.*)|*.*"
                .CheckFileExists = True
                .InitialDirectory = objProject.CurrentFolder
                .Title = "Open existing file"

                ' Show the Dialog.
                If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    objProject.CurrentFile = OpenFileDialog1.FileName

                Else
                    Exit Sub
                End If

            End With

        ElseIf sender.ToString = "Open" Then
            ' The first selected row's name is relative, so it is joined to the tree's current
            ' folder to form the full path.
            myFile = ProjectListView.SelectedItems.Item(0).SubItems(0).Text
            objProject.CurrentFile = ProjectFolderViewer.CurrentFolder & "\" & myFile

        Else
            Exit Sub
        End If

        Try

            strExt = Path.GetExtension(objProject.CurrentFile)

            ' Extensions are lowercased before the comparisons. .xml and .log files open with
            ' their shell association. Extensions starting with .h1, other than .h1s, open in
            ' Notepad. For example, .H1T goes to Notepad, while .h1s and .txt get the
            ' unknown-extension message.
            If strExt.ToLower = ".xml" Or strExt.ToLower = ".log" Then

                Process.Start(objProject.CurrentFile)

            ElseIf strExt.ToLower.StartsWith(".h1") And (strExt.ToLower <> ".h1s") Then

                Process.Start("Notepad.exe", Chr(34) & objProject.CurrentFile & Chr(34))

            Else
                MessageBox.Show("Unknown file extension!", _
                                "File Extension Error ..", MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                el.WriteToErrorLog("Unknown file extension!", "", TraceLevel.Error.ToString)

            End If

        Catch expSaveFile As Exception
            ' A failure from Process.Start is shown and logged with its cause.
            MessageBox.Show(expSaveFile.Message, "Open project file error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            el.WriteToErrorLog("Open project file error!", expSaveFile.Message, TraceLevel.Error.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles the row's check state, sets the project's current file from the first selected row,
    ''' then opens the editor as a modal dialog.
    ''' </summary>
    Private Sub ProjectListView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProjectListView.DoubleClick

        Dim myFile As String

        ProjectListView.SelectedItems.Item(0).Checked = Not ProjectListView.SelectedItems.Item(0).Checked
        myFile = ProjectListView.SelectedItems.Item(0).SubItems(0).Text
        objProject.CurrentFile = ProjectFolderViewer.CurrentFolder & "\" & myFile

        frmEditor.ShowDialog()

    End Sub

    ''' <summary>
    ''' Matches the menu and context items to the selection after each mouse release. Validate and
    ''' remove need at least one selected row. Open and its separators need exactly one.
    ''' </summary>
    Private Sub ProjectListView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProjectListView.MouseUp

        If ProjectListView.SelectedItems.Count > 0 Then
            mnuEditValidate.Enabled = True
            ctxMenuMainFileValidate.Visible = True
            mnuEditRemoveSelected.Enabled = True
            ctxMenuMainFileRemoveSelected.Enabled = True
        Else
            mnuEditValidate.Enabled = False
            ctxMenuMainFileValidate.Visible = False
            mnuEditRemoveSelected.Enabled = False
            ctxMenuMainFileRemoveSelected.Enabled = False
        End If

        If ProjectListView.SelectedItems.Count = 1 Then
            ctxMenuMainFileOpen.Visible = True
            ctxMenuMainFileOpenSeparator.Visible = True
            ctxMenuMainFileValidateSeparator.Visible = True
        Else
            ctxMenuMainFileOpen.Visible = False
            ctxMenuMainFileOpenSeparator.Visible = False
            ctxMenuMainFileValidateSeparator.Visible = False
        End If

    End Sub

    Private Sub mnuEditRemoveSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRemoveSelected.Click, ctxMenuMainFileRemoveSelected.Click
        MessageBox.Show("Remove Selected - Not released")
    End Sub

    Private Sub mnuEditRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRemoveAll.Click, ctxMenuMainFileRemoveAll.Click
        MessageBox.Show("Remove All - Not released")
    End Sub

    ''' <summary>
    ''' Logs the request, then rebuilds the list from disk.
    ''' </summary>
    Private Sub mnuEditRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRefresh.Click
        el.WriteToErrorLog("Refresh by user ..", "", TraceLevel.Info.ToString)
        LoadListView()
    End Sub

    ''' <summary>
    ''' Validates each selected file against the configured schema and advances the progress bar
    ''' once per file. Maximum equals the selection count, so the bar is full after the last file.
    ''' </summary>
    Private Sub mnuEditValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditValidate.Click, ctxMenuMainFileValidate.Click
        Dim strSourceFile As String
        Dim intFiles As Integer
        Dim intCounter As Integer = 0
        Dim myListViewItem As ListViewItem

        intFiles = ProjectListView.SelectedItems.Count
        If intFiles > 0 Then

            prgMain.Maximum = intFiles
            prgMain.Value = intCounter

            el.WriteToErrorLog("--------------- Validating File List Start -----------------", "", TraceLevel.Info.ToString)
            For Each myListViewItem In ProjectListView.SelectedItems
                ' The loop reads the row by its position in the selection, using intCounter,
                ' rather than through the loop variable. Both walk the selection in the same
                ' order.
                strSourceFile = ProjectListView.SelectedItems.Item(intCounter).SubItems(0).Text
                el.WriteToErrorLog("Validating: " & ProjectFolderViewer.CurrentFolder & "\" & strSourceFile, "", TraceLevel.Info.ToString)
                ' Each path is the tree's current folder joined to the row's relative name, the
                ' same way as in the open handlers.
                Features.Validate(ProjectFolderViewer.CurrentFolder & "\" & strSourceFile, My.Settings.XmlSchemaFile)
                intCounter = intCounter + 1
                prgMain.Value = intCounter
            Next
            el.WriteToErrorLog("--------------- Validating File List End   -----------------", "", TraceLevel.Info.ToString)

        End If

    End Sub
End Class
