' Drives a new-project wizard that opens on the Introduction page. Leaving that page tries to
' create a folder named by the typed text under objProject.BaseFolder. On success it logs the
' creation and points objProject.CurrentFolder at the new folder. On failure it logs the error,
' shows a message and cancels the move, which keeps the user on the page. Cancel and Finish both
' just close the form.
Imports Divelements.WizardFramework

Public Class frmNewProjectWizard

    Private Sub frmNewProjectWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WizardNewProject.SelectedPage = Introduction
    End Sub
    Private Sub WizardNewProject_Cancel(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardNewProject.Cancel
        Me.Close()
    End Sub
    Private Sub WizardNewProject_Finish(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardNewProject.Finish
        Me.Close()
    End Sub

    Private Sub Introduction_BeforeDisplay(ByVal sender As Object, ByVal e As System.EventArgs) Handles Introduction.BeforeDisplay
        'Ensure that we begin typing in the text box we are given focus to.
        txtWizardProjectName.Select()
    End Sub

    Private Sub Introduction_BeforeMoveNext(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Introduction.BeforeMoveNext
        MessageBox.Show(txtWizardProjectName.Text)
        ' The same combined path is both created and stored; e.g. BaseFolder C:\P and name Demo
        ' give C:\P\Demo.
        If objProject.CreateFolder(My.Computer.FileSystem.CombinePath(objProject.BaseFolder, txtWizardProjectName.Text)) Then
            el.WriteToErrorLog("New project created: " & txtWizardProjectName.Text, "", TraceLevel.Info.ToString)
            objProject.CurrentFolder = My.Computer.FileSystem.CombinePath(objProject.BaseFolder, txtWizardProjectName.Text)
        Else
            el.WriteToErrorLog("New project error  : " & txtWizardProjectName.Text, "", TraceLevel.Error.ToString)
            MessageBox.Show("New project error: " & txtWizardProjectName.Text, "Creating Project Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
    End Sub
End Class
