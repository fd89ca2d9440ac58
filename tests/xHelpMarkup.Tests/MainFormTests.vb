Imports System.IO

''' <summary>
''' Every test builds its files in the folder NewProjectFolder returns, and each one that shows
''' frmMain first switches ShowWelcomeDialog off.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Starting must drop the text of the earlier log and write the "Current project:" and "New
    ''' logging created:" lines. The list's order is not under test, so names are sorted after their
    ''' leading separator is trimmed, and the log file itself is among them.
    ''' </summary>
    <Fact>
    Public Sub StartRestartsTheLogAndListsTheProject()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "xHelpMarkup.log"), "earlier session")
        File.WriteAllText(Path.Combine(sFolder, "intro.xml"), "<conceptual/>")
        Global.xHelpMarkup.My.MySettings.Default.ShowWelcomeDialog = False
        Using f As New frmMain()
            f.Show()
            Dim sLog As String = LogText(sFolder)
            Assert.DoesNotContain("earlier session", sLog)
            Assert.Contains("Current project:     " & objProject.CurrentFolder, sLog)
            Assert.Contains("New logging created: ", sLog)
            Assert.Equal({"intro.xml", "xHelpMarkup.log"}, f.ProjectListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text.TrimStart("/"c, "\"c)).OrderBy(Function(s) s).ToArray())
            Assert.Equal("xHelpMarkup - Project", f.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Opening "Other" must move everything to it: the project name, the folder tree's root, the
    ''' log (now read from sOther), the list and the window title.
    ''' </summary>
    <Fact>
    Public Sub OpenProjectSwitchesLogTreeListAndTitle()
        NewProjectFolder()
        Dim sOther As String = Path.Combine(objProject.BaseFolder, "Other")
        Directory.CreateDirectory(sOther)
        File.WriteAllText(Path.Combine(sOther, "faq.xml"), "<faq/>")
        Global.xHelpMarkup.My.MySettings.Default.ShowWelcomeDialog = False
        Using f As New frmMain()
            f.Show()
            f.FolderBrowserDialog1.SelectedPath = sOther
            AcceptNextDialog()
            RunHandler(f, "mnuFileOpenProject_Click")
            Assert.Equal("Other", objProject.Name)
            Assert.Equal(objProject.CurrentFolder, f.ProjectFolderViewer.RootPath)
            Assert.Contains("Current project:     " & objProject.CurrentFolder, LogText(sOther))
            Assert.Contains("faq.xml", f.ProjectListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text.TrimStart("/"c, "\"c)))
            Assert.Equal("xHelpMarkup - Other", f.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Sizes are 325 bytes for big.xml (12 + 300 + 13 characters), 1 for small.txt and 40 for
    ''' set.h1s. One click on column 3, the size column parsed below, must make a refresh list every
    ''' top-level file, smallest first: 1, 40, 325.
    ''' </summary>
    <Fact>
    Public Sub ReloadAfterASortBySizeListsEveryFileInThatOrder()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "big.xml"), "<conceptual>" & New String("x"c, 300) & "</conceptual>")
        File.WriteAllText(Path.Combine(sFolder, "small.txt"), "s")
        File.WriteAllText(Path.Combine(sFolder, "set.h1s"), New String("h"c, 40))
        Global.xHelpMarkup.My.MySettings.Default.ShowWelcomeDialog = False
        Using f As New frmMain()
            f.Show()
            ' The handler is private, so it is invoked by reflection with a ColumnClickEventArgs
            ' for column 3.
            f.GetType().GetMethod("ProjectListView_ColumnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.ProjectListView, New ColumnClickEventArgs(3)})
            RunHandler(f, "mnuEditRefresh_Click")
            Assert.Equal(Directory.GetFiles(sFolder).Length, f.ProjectListView.Items.Count)
            Dim sizes = f.ProjectListView.Items.Cast(Of ListViewItem).Select(Function(i) CLng(i.SubItems(3).Text)).ToArray()
            Assert.Equal(sizes.OrderBy(Function(n) n), sizes)
        End Using
    End Sub

    ''' <summary>
    ''' The two files come as one string of two quoted paths separated by a space, from a folder
    ''' beside the project folder, not inside it. Both must be copied with their content and listed,
    ''' and no message box may be shown.
    ''' </summary>
    <Fact>
    Public Sub AddItemCopiesEveryChosenFileIntoTheProject()
        Dim sFolder As String = NewProjectFolder()
        Dim sSource As String = Path.Combine(Path.GetDirectoryName(sFolder), "elsewhere")
        Directory.CreateDirectory(sSource)
        File.WriteAllText(Path.Combine(sSource, "topic.xml"), "<faq/>")
        File.WriteAllText(Path.Combine(sSource, "notes.txt"), "notes")
        Using f As New frmMain()
            Dim shown As List(Of String) = DismissMessageBoxes()
            AcceptNextDialog(String.Format("""{0}"" ""{1}""", Path.Combine(sSource, "topic.xml"), Path.Combine(sSource, "notes.txt")))
            RunHandler(f, "mnuProjectAddItem_Click")
            Assert.Empty(shown)
            Assert.Equal("<faq/>", File.ReadAllText(Path.Combine(sFolder, "topic.xml")))
            Assert.Equal("notes", File.ReadAllText(Path.Combine(sFolder, "notes.txt")))
            Dim names = f.ProjectListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text.TrimStart("/"c, "\"c))
            Assert.Contains("topic.xml", names)
            Assert.Contains("notes.txt", names)
        End Using
    End Sub

    ''' <summary>
    ''' Images follow content, not extension: the two .xml files get 0 for &lt;conceptual/&gt; and
    ''' 17 for &lt;something/&gt;, and set.h1s gets 19. The file in topics is listed too, and the
    ''' form holds 21 images.
    ''' </summary>
    <Fact>
    Public Sub LoadListViewListsEveryFileWithTheImageOfItsContentType()
        Dim sFolder As String = NewProjectFolder()
        Directory.CreateDirectory(Path.Combine(sFolder, "topics"))
        File.WriteAllText(Path.Combine(sFolder, "topics", "intro.xml"), "<conceptual/>")
        File.WriteAllText(Path.Combine(sFolder, "set.h1s"), "")
        File.WriteAllText(Path.Combine(sFolder, "other.xml"), "<something/>")

        Using f As New frmMain()
            f.LoadListView()
            ' Keys turn \ into / and drop a leading separator, so the same relative path matches
            ' whichever separator the list uses.
            Dim items = f.ProjectListView.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text.Replace("\", "/").TrimStart("/"c), Function(i) i.ImageIndex)
            Assert.Equal(0, items("topics/intro.xml"))
            Assert.Equal(19, items("set.h1s"))
            Assert.Equal(17, items("other.xml"))
            Assert.Equal(3, items.Count)
            Assert.Equal(21, f.ImageList1.Images.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Setting RootPath selects the root node, so CurrentFolder is the project folder at first. The
    ''' protected OnNodeMouseClick is called by reflection; it selects "images" and raises
    ''' NodeClicked. The list must then show only shot.jpg, not root.xml.
    ''' </summary>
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

    ''' <summary>
    ''' Opening the selected first item through the context menu handler must show a "File Extension
    ''' Error .." box, as read from the list DismissMessageBoxes returns, and must log "Unknown file
    ''' extension!".
    ''' </summary>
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
