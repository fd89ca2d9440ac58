''' <summary>
''' Options dialog that copies application settings into its controls when loaded and writes them
''' back through ApplySettings, which both the OK and Apply buttons call. Check boxes and the log
''' level are stored as they are. The project base folder, the XML schema file and the template base
''' folder are only stored if the path exists on disk; otherwise the user sees a message and the
''' error log gets an entry. Browse buttons only fill the text boxes, so nothing they pick takes
''' effect until ApplySettings runs. The form also holds a help pane tester whose search box is
''' enabled according to the chosen method.
''' </summary>
Public Class frmOptions

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' initialize settings
        Me.Text = My.Application.Info.ProductName & " Options"
        Me.chkSaveOnExit.Checked = My.Application.SaveMySettingsOnExit
        Me.chkCheckInternetConnectionAtStart.Checked = My.Settings.CheckInternetConnectionAtStart
        Me.chkShowTaskPaneAtStart.Checked = My.Settings.ShowTaskPaneMainAtStart
        Me.chkListEnvironmentVariables.Checked = My.Settings.ListEnvironmentVariables
        Me.chkExtendedUser.Checked = My.Settings.ExtendedUser
        Me.cboApplicationLogLevel.Text = My.Settings.ApplicationLogLevel
        ' The base folder comes from the live project object rather than from My.Settings, so the
        ' box shows the folder currently in use.
        Me.txtBaseFolder.Text = objProject.BaseFolder
        Me.chkShowWelcomeDialog.Checked = My.Settings.ShowWelcomeDialog
        Me.txtSettingsSchemaFile.Text = My.Settings.XmlSchemaFile
        Me.txtTemplateBaseFolder.Text = My.Settings.TemplateBaseFolder

    End Sub
   
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ApplySettings does not report whether a path check failed, so the dialog still closes
        ' with OK after a rejected path has been reported.
        Me.ApplySettings()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Me.ApplySettings()
    End Sub

    Private Sub ApplySettings()
        ' Apply settings.
        el.LogLevel = Me.cboApplicationLogLevel.Text
        My.Settings.CheckInternetConnectionAtStart = Me.chkCheckInternetConnectionAtStart.Checked
        My.Settings.ShowTaskPaneMainAtStart = Me.chkShowTaskPaneAtStart.Checked
        My.Settings.ListEnvironmentVariables = Me.chkListEnvironmentVariables.Checked
        My.Settings.ExtendedUser = Me.chkExtendedUser.Checked
        My.Settings.ApplicationLogLevel = Me.cboApplicationLogLevel.Text
        My.Settings.ShowWelcomeDialog = Me.chkShowWelcomeDialog.Checked

        ' A missing folder leaves both the saved setting and the project's folder at their old
        ' values, keeping the two in step.
        If IO.Directory.Exists(Me.txtBaseFolder.Text) Then
            My.Settings.ProjectBaseFolder = Me.txtBaseFolder.Text
            objProject.BaseFolder = Me.txtBaseFolder.Text
        Else
            MessageBox.Show(String.Format("Project Base Folder {0} not existing!", Me.txtBaseFolder.Text))
            el.WriteToErrorLog(String.Format("Project Base Folder {0} not existing!", Me.txtBaseFolder.Text), "", TraceLevel.Error.ToString)
        End If

        If IO.File.Exists(Me.txtSettingsSchemaFile.Text) Then
            My.Settings.XmlSchemaFile = Me.txtSettingsSchemaFile.Text
        Else
            MessageBox.Show(String.Format("XML schema file {0} not existing!", Me.txtSettingsSchemaFile.Text))
            el.WriteToErrorLog(String.Format("XML schema file {0} not existing!", Me.txtSettingsSchemaFile.Text), "", TraceLevel.Error.ToString)
        End If

        If IO.Directory.Exists(Me.txtTemplateBaseFolder.Text) Then
            My.Settings.TemplateBaseFolder = Me.txtTemplateBaseFolder.Text
        Else
            MessageBox.Show(String.Format("Template Base Folder {0} not existing!", Me.txtTemplateBaseFolder.Text))
            el.WriteToErrorLog(String.Format("Template Base Folder {0} not existing!", Me.txtTemplateBaseFolder.Text), "", TraceLevel.Error.ToString)
        End If

        ' Set last. The settings above change only in memory, and My.Application writes them to
        ' disk at shutdown only when this flag is True.
        My.Application.SaveMySettingsOnExit = Me.chkSaveOnExit.Checked
    End Sub

    Private Sub cboApplicationLogLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboApplicationLogLevel.SelectedIndexChanged
        ' Text not matched by any case keeps the default "Error". "Information" is reported as
        ' "Info", so choosing it logs "Trace switch is currently configured as Info". This handler
        ' only logs; ApplySettings applies the level.
        Dim strLevel As String = "Error"
        Select Case Me.cboApplicationLogLevel.Text
            Case "Off"
                strLevel = "Off"
            Case "Error"
                strLevel = "Error"
            Case "Warning"
                strLevel = "Warning"
            Case "Information"
                strLevel = "Info"
            Case "Verbose"
                strLevel = "Verbose"
        End Select
        el.WriteToErrorLog(String.Format("Trace switch is currently configured as {0}", strLevel), "", TraceLevel.Info.ToString())
    End Sub

    Private Sub cmdShowErrorLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowErrorLog.Click
        ' The log path is wrapped in double quotes so that a folder containing spaces reaches
        ' Notepad as one argument.
        System.Diagnostics.Process.Start("Notepad.exe", Chr(34) & My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log") & Chr(34))
    End Sub

    Private Sub btnBaseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseFolder.Click
        ' Set folder description.
        Me.FolderBrowserDialog1.Description = "Select a base folder path for projects."
        ' Do not show the New Folder button.
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        ' Set the selected path.
        Me.FolderBrowserDialog1.SelectedPath = objProject.BaseFolder
        ' Display the dialog and read the result.
        If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Me.txtBaseFolder.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnOptionsXmlSchema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettingsXmlSchema.Click
        With Me.OpenFileDialog1
            .DefaultExt = "xsd"
            .FileName = ""
            .Filter = "XSD Schema File (*.xsd)|*.xsd|All Files (*.*)|*.*"
            ' A name that does not exist yet may be entered here, but ApplySettings will reject it
            ' until the file exists.
            .CheckFileExists = False
            ' The dialog starts in the project's current folder, not in the folder of the schema
            ' file already set.
            .InitialDirectory = objProject.CurrentFolder
            .Title = "Enter XSD schema file name"
            ' Display the dialog and read the result.
            If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Me.txtSettingsSchemaFile.Text = Me.OpenFileDialog1.FileName
            End If
        End With
    End Sub

    Private Sub cboHelpPaneMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHelpPaneMethod.SelectedIndexChanged
        ' Only DisplaySearchResults reads the search text, so the box is disabled for the other
        ' methods.
        If Me.cboHelpPaneMethod.Text = "DisplaySearchResults" Then
            Me.txtSearchString.Enabled = True
        Else
            Me.txtSearchString.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click creates a new help pane object. Method text that matches no case does
        ' nothing.
        Dim oHp As HelpPane.HxHelpPane = New HelpPane.HxHelpPaneClass
        Select Case Me.cboHelpPaneMethod.Text
            Case "DisplaySearchResults"
                oHp.DisplaySearchResults(Me.txtSearchString.Text)
            Case "DisplayTask"
                oHp.DisplayTask("mshelp://windows/?id=3726934c-1315-4c29-bd4d-e42c10225e5a")
            Case "DisplayContents"
                oHp.DisplayContents("mshelp://windows/?id=610eca30-ca40-49eb-88dd-7f7f624e1797")
        End Select
    End Sub

    Private Sub btnTemplateBaseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemplateBaseFolder.Click
        ' Set folder description.
        Me.FolderBrowserDialog1.Description = "Select the base folder of the XSL templates."
        ' Do not show the New Folder button.
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        ' Set the selected path.
        Me.FolderBrowserDialog1.SelectedPath = My.Settings.TemplateBaseFolder
        ' Display the dialog and read the result.
        If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Me.txtTemplateBaseFolder.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

End Class
