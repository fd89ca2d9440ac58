Imports System.IO

''' <summary>
''' Welcome dialog. Both OK and a double-click on the list end by resetting the project log in the
''' chosen project folder.
''' </summary>
Public Class frmWelcome

    ''' <summary>
    ''' Me.Close does not leave this sub, so the log reset below runs after every branch.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim strNewLogFile As String

        ' erzeugt ein neues Projekt
        If optNewProject.Checked = True Then
            ' Projekt anlegen, logfile derzeuge schließen und neues öffnen
            If objProject.CreateFolder(My.Computer.FileSystem.CombinePath(objProject.BaseFolder, txtName.Text)) = True Then
                el.WriteToErrorLog("New project created: " & txtName.Text, "", TraceLevel.Info.ToString)
                ' CurrentFolder changes only when the folder was created. On failure the log reset
                ' below uses the previous folder.
                objProject.CurrentFolder = My.Computer.FileSystem.CombinePath(objProject.BaseFolder, txtName.Text)
            Else
                ' fehler bei der erzeugung des neuen projektordners
                el.WriteToErrorLog("New project error  : " & txtName.Text, "", TraceLevel.Error.ToString)
                MessageBox.Show("New project error: " & txtName.Text, "Creating Project Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            Me.Close()

            ' erzeugt ein neues Projekt über den Projekt-Wizard
        ElseIf optNewProjectWizard.Checked = True Then
            frmNewProjectWizard.ShowDialog()
        ElseIf optOpenExistingProject.Checked = True Then
            ' anderes Projekt öffnen
            Dim strProjekt As String = lstProjectName.SelectedItems(0).ToString

            ' This text must match the first entry added in optOpenExistingProject_Click.
            If strProjekt = "<Browse ..>" Then
                ' Projekt wurde als eigenen Ordner ausgewählt
                FolderBrowserDialogProject.Description = "Select the current project path."
                FolderBrowserDialogProject.ShowNewFolderButton = False
                ' The browser opens at the current project folder.
                FolderBrowserDialogProject.SelectedPath = objProject.CurrentFolder
                If FolderBrowserDialogProject.ShowDialog() = DialogResult.OK Then
                    ' On cancel CurrentFolder stays as it was.
                    objProject.CurrentFolder = FolderBrowserDialogProject.SelectedPath
                Else
                    ' raus hier, du elendiger Loser
                End If
            Else
                ' anderes Project aus der Liste ausgewählt
                objProject.Name = strProjekt
            End If
        End If

        ' el.BaseFolder must be set before the log path is built from it.
        el.LogLevel = My.Settings.ApplicationLogLevel
        el.BaseFolder = objProject.CurrentFolder

        ' altes Programm-Logging schließen, da neues Projekt geöffnet wird und in neues Projekt legen
        ' nur löschen, wenn es nicht dasselbe ist
        strNewLogFile = My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log")
        ' DeleteFile throws when the file is missing, so check first. Deleting lets CreateNewLog
        ' start an empty log.
        If My.Computer.FileSystem.FileExists(strNewLogFile) = True Then
            My.Computer.FileSystem.DeleteFile(strNewLogFile)
        End If

        CreateNewLog(el)

        ' These lines are written after CreateNewLog, so they land in the new log.
        el.WriteToErrorLog("Current project:     " & objProject.CurrentFolder, "", TraceLevel.Info.ToString)
        el.WriteToErrorLog("New logging created: " & strNewLogFile, "", TraceLevel.Info.ToString)
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub optNewProject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNewProject.CheckedChanged

        ' The option buttons sit in different group boxes, so Windows Forms does not make them
        ' exclusive. These handlers keep them in step.
        optOpenExistingProject.Checked = Not (optNewProject.Checked)

        ' Only the empty-project path reads txtName.
        If optNewProject.Checked = True Then

            lblName.Visible = True
            txtName.Visible = True

        Else

            lblName.Visible = False
            txtName.Visible = False

        End If

    End Sub

    Private Sub optNewProjectWizard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNewProjectWizard.CheckedChanged
        optOpenExistingProject.Checked = Not (optNewProjectWizard.Checked)
    End Sub

    ''' <summary>
    ''' This handles Click, not CheckedChanged, so setting Checked from code does not refill the
    ''' list.
    ''' </summary>
    Private Sub optOpenExistingProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOpenExistingProject.Click
        Dim arrFolder() As String
        Dim strShortFolder As String

        ' Status Ändere
        optNewProject.Checked = Not (optOpenExistingProject.Checked)
        optNewProjectWizard.Checked = Not (optOpenExistingProject.Checked)

        ' Projektliste leeren
        lstProjectName.Items.Clear()
        ' Redraw is suspended until EndUpdate below.
        lstProjectName.BeginUpdate()

        ' "Durchsuchen" hinzufügen
        lstProjectName.Items.Add("<Browse ..>")

        ' Directories füllen mit Unterverzeichnissen, die (später) Projekte darstellen
        arrFolder = Directory.GetDirectories(objProject.BaseFolder)

        ' Example: with BaseFolder "C:\Help", "C:\Help\Manual" is listed as "Manual".
        For i = 0 To arrFolder.Length - 1
            ' kurzer name
            strShortFolder = Path.GetFileName(arrFolder(i))

            ' und eintragen
            lstProjectName.Items.Add(strShortFolder)
        Next

        lstProjectName.EndUpdate()

        ' Ersten Eintrag selektieren
        lstProjectName.SetSelected(0, True)
        ' Index 0 is always "<Browse ..>", so there is always something to select.
        el.WriteToErrorLog("Index of first selected Item: " & lstProjectName.SelectedIndices(0).ToString, "", TraceLevel.Info.ToString)

    End Sub

    Private Sub frmWelcome_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This is saved on every close, including Cancel.
        My.Settings.ShowWelcomeDialog = chkShowWelcomeDialog.Checked
    End Sub

    Private Sub frmWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkShowWelcomeDialog.Checked = My.Settings.ShowWelcomeDialog
    End Sub

    ''' <summary>
    ''' Same steps as the open-existing branch of btnOK_Click.
    ''' </summary>
    Private Sub lstProjectName_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProjectName.DoubleClick
        ' anderes Projekt öffnen
        Dim strProjekt As String = lstProjectName.SelectedItems(0).ToString
        Dim strNewLogFile As String

        If strProjekt = "<Browse ..>" Then
            ' Projekt wurde als eigenen Ordner ausgewählt
            FolderBrowserDialogProject.Description = "Select a project folder."
            FolderBrowserDialogProject.ShowNewFolderButton = False
            FolderBrowserDialogProject.SelectedPath = objProject.CurrentFolder
            If FolderBrowserDialogProject.ShowDialog() = DialogResult.OK Then
                objProject.CurrentFolder = FolderBrowserDialogProject.SelectedPath
            Else
                ' raus hier, du elendiger Loser
            End If
        Else
            ' anderes Project aus der Liste ausgewählt
            objProject.Name = strProjekt
        End If

        ' logging und co.

        el.LogLevel = My.Settings.ApplicationLogLevel
        el.BaseFolder = objProject.CurrentFolder

        ' altes Programm-Logging schließen, da neues Projekt geöffnet wird und in neues Projekt legen
        ' nur löschen, wenn es nicht dasselbe ist
        strNewLogFile = My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log")
        If My.Computer.FileSystem.FileExists(strNewLogFile) = True Then
            My.Computer.FileSystem.DeleteFile(strNewLogFile)
        End If

        CreateNewLog(el)

        el.WriteToErrorLog("Current project:     " & objProject.CurrentFolder, "", TraceLevel.Info.ToString)
        el.WriteToErrorLog("New logging created: " & strNewLogFile, "", TraceLevel.Info.ToString)
        Me.Close()

    End Sub

End Class
