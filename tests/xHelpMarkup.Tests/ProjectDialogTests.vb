Imports System.IO

''' <summary>
''' Welcome dialog and New Project wizard: a new project folder under the base folder, switched to.
''' </summary>
Public Class ProjectDialogTests

    <Fact>
    Public Sub WelcomeNewEmptyProjectCreatesAndOpensIt()
        NewProjectFolder()
        Using f As New frmWelcome()
            f.optNewProject.Checked = True
            f.txtName.Text = "Manual"
            ' The OK button is passed as the sender, so the handler gets the same arguments a real
            ' click gives it.
            RunHandler(f, "btnOK_Click", f.btnOK)
        End Using
        Dim sNew As String = Path.Combine(objProject.BaseFolder, "Manual")
        Assert.True(Directory.Exists(sNew))
        Assert.Equal("Manual", objProject.Name)
        Assert.Contains("Current project:     " & objProject.CurrentFolder, LogText(sNew))
    End Sub

    <Fact>
    Public Sub WelcomeOpenExistingListsTheBaseFoldersProjects()
        NewProjectFolder()
        ' Adds a second folder under the base folder, so the list should show two projects besides
        ' the browse entry.
        Directory.CreateDirectory(Path.Combine(objProject.BaseFolder, "Second"))
        Using f As New frmWelcome()
            RunHandler(f, "optOpenExistingProject_Click")
            ' Items are sorted ordinally, so the dialog's fill order does not matter; "<Browse
            ' ..>" sorts first because '<' comes before any letter.
            Assert.Equal({"<Browse ..>", "Project", "Second"}, f.lstProjectName.Items.Cast(Of String).OrderBy(Function(s) s, StringComparer.Ordinal).ToArray())
            f.lstProjectName.SelectedItem = "Second"
            RunHandler(f, "lstProjectName_DoubleClick")
        End Using
        Assert.Equal("Second", objProject.Name)
        ' A log file in the opened project's folder shows that the logger moved there too.
        Assert.True(File.Exists(Path.Combine(objProject.CurrentFolder, "xHelpMarkup.log")))
    End Sub

    <Fact>
    Public Sub WizardNextCreatesTheProjectAndFinishCloses()
        NewProjectFolder()
        Using f As New frmNewProjectWizard()
            f.Show()
            ' The watcher is started before the click, because the failed creation shows an error
            ' box that would otherwise block.
            Dim shown As List(Of String) = DismissMessageBoxes()
            ' An existing folder can't be created: the wizard stays on its first page.
            f.txtWizardProjectName.Text = "Project"
            f.WizardNewProject.Controls.OfType(Of Button).Single(Function(b) b.Text = "&Next >").PerformClick()
            Assert.Same(f.Introduction, f.WizardNewProject.SelectedPage)
            Assert.Contains("Creating Project Error", shown)

            ' No folder with this name exists yet, so creation succeeds and the wizard moves on to
            ' the Finish page.
            f.txtWizardProjectName.Text = "Wizarded"
            f.WizardNewProject.Controls.OfType(Of Button).Single(Function(b) b.Text = "&Next >").PerformClick()
            Assert.Same(f.Finish, f.WizardNewProject.SelectedPage)
            Assert.True(Directory.Exists(Path.Combine(objProject.BaseFolder, "Wizarded")))
            Assert.Equal("Wizarded", objProject.Name)
            f.WizardNewProject.Controls.OfType(Of Button).Single(Function(b) b.Text = "&Finish").PerformClick()
            ' Finish closes and disposes the form.
            Assert.True(f.IsDisposed)
        End Using
    End Sub

End Class
