Imports System.IO

''' <summary>
''' Checks the Options form and the saved settings. Apply stores the template folder in the project
''' and the schema file in the user settings. Apply keeps the base folder when it is unchanged, and
''' also when it names a folder that does not exist. A new settings instance reads back a saved
''' value, while the settings that were not saved keep their defaults.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub ApplyKeepsAnUnchangedBaseFolderAndRefusesAMissingOne()
        Dim sFolder As String = NewProjectFolder()
        Dim sBase As String = objProject.BaseFolder
        Dim sSchema As String = Path.Combine(sFolder, "topic.xsd")
        File.WriteAllText(sSchema, "<xs:schema xmlns:xs=""http://www.w3.org/2001/XMLSchema""/>")
        Using f As New frmOptions()
            f.Show()
            Assert.Equal(sBase, f.txtBaseFolder.Text)
            f.txtSettingsSchemaFile.Text = sSchema
            f.txtTemplateBaseFolder.Text = sFolder
            RunHandler(f, "btnApply_Click")
            Assert.Equal(sBase, objProject.BaseFolder)
            Assert.Equal(sFolder, objProject.CurrentFolder.Replace("\", "/"))
            Assert.Equal(sSchema, Global.xHelpMarkup.My.MySettings.Default.XmlSchemaFile)

            ' Points the base folder at a path that was never created.
            f.txtBaseFolder.Text = Path.Combine(sFolder, "missing")
            ' Apply reports the missing folder in a message box, and the watcher closes it so that
            ' the handler can return.
            DismissMessageBoxes()
            RunHandler(f, "btnApply_Click")
            Assert.Equal(sBase, objProject.BaseFolder)
            Assert.Contains("Project Base Folder " & f.txtBaseFolder.Text & " not existing!", LogText(sFolder))
        End Using
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackAndTheOthersKeepTheirDefaults()
        Dim settings As Global.xHelpMarkup.My.MySettings = Global.xHelpMarkup.My.MySettings.Default
        settings.ProjectName = "Saved"
        settings.Save()

        Dim reloaded As New Global.xHelpMarkup.My.MySettings()
        Assert.Equal("Saved", reloaded.ProjectName)
        Assert.Equal("C:\xHelpMarkup Projects", reloaded.ProjectBaseFolder)
        Assert.Equal(New Drawing.Size(800, 600), reloaded.MainFormSize)
    End Sub

End Class
