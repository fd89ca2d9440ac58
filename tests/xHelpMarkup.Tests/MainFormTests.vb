Imports System.IO

Public Class MainFormTests

    <Fact>
    Public Sub LoadListViewListsEveryFileWithTheImageOfItsContentType()
        Dim sFolder As String = NewProjectFolder()
        Directory.CreateDirectory(Path.Combine(sFolder, "topics"))
        File.WriteAllText(Path.Combine(sFolder, "topics", "intro.xml"), "<conceptual/>")
        File.WriteAllText(Path.Combine(sFolder, "set.h1s"), "")
        File.WriteAllText(Path.Combine(sFolder, "other.xml"), "<something/>")

        Using f As New frmMain()
            f.LoadListView()
            Dim items = f.ProjectListView.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text.Replace("\", "/").TrimStart("/"c), Function(i) i.ImageIndex)
            Assert.Equal(0, items("topics/intro.xml"))
            Assert.Equal(19, items("set.h1s"))
            Assert.Equal(17, items("other.xml"))
            Assert.Equal(3, items.Count)
            Assert.Equal(21, f.ImageList1.Images.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnASubfolderNodeListsThatFolder()
        Dim sFolder As String = NewProjectFolder()
        Dim sSub As String = Path.Combine(sFolder, "images")
        Directory.CreateDirectory(sSub)
        File.WriteAllText(Path.Combine(sSub, "shot.jpg"), "")
        File.WriteAllText(Path.Combine(sFolder, "root.xml"), "<faq/>")

        Using f As New frmMain()
            f.ProjectFolderViewer.RootPath = objProject.CurrentFolder
            Assert.Equal(objProject.CurrentFolder, f.ProjectFolderViewer.CurrentFolder)
            Dim node As TreeNode = f.ProjectFolderViewer.Nodes(0).Nodes(0)
            Dim click As New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)
            f.ProjectFolderViewer.GetType().GetMethod("OnNodeMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.ProjectFolderViewer, {click})

            Assert.Equal(sSub, f.ProjectFolderViewer.CurrentFolder.Replace("\", "/"))
            Assert.Equal({"shot.jpg"}, f.ProjectListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text.TrimStart("/"c, "\"c)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub OpenFileRefusesAnUnknownExtension()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "set.h1s"), "")
        Global.xHelpMarkup.My.MySettings.Default.ShowWelcomeDialog = False
        Using f As New frmMain()
            f.Show()
            f.ProjectListView.Items(0).Selected = True
            Dim shown As List(Of String) = DismissMessageBoxes()
            RunHandler(f, "mnuFileOpenFile_Click", f.ctxMenuMainFileOpen)
            Assert.Contains("File Extension Error ..", shown)
            Assert.Contains("Unknown file extension!", LogText(sFolder))
        End Using
    End Sub

End Class
