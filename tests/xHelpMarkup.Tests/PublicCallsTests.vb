Imports System.IO
Imports System.Xml

Public Class PublicCallsTests

    ''' <summary>
    ''' The schema requires the conceptual element to hold exactly one string title; bad.xml breaks
    ''' this with a para child where the title should be.
    ''' </summary>
    Private Const Schema As String = "<xs:schema xmlns:xs=""http://www.w3.org/2001/XMLSchema""><xs:element name=""conceptual""><xs:complexType><xs:sequence><xs:element name=""title"" type=""xs:string""/></xs:sequence></xs:complexType></xs:element></xs:schema>"

    <Fact>
    Public Sub ValidateLogsTheFirstErrorOnlyForAnInvalidFile()
        Dim sFolder As String = NewProjectFolder()
        Dim sSchema As String = Path.Combine(sFolder, "topic.xsd")
        File.WriteAllText(sSchema, Schema)
        File.WriteAllText(Path.Combine(sFolder, "good.xml"), "<conceptual><title>t</title></conceptual>")
        File.WriteAllText(Path.Combine(sFolder, "bad.xml"), "<conceptual><para/></conceptual>")
        ' Validate shows a message box for the invalid file, and its caption is collected here.
        Dim shown As List(Of String) = DismissMessageBoxes()

        Features.Validate(Path.Combine(sFolder, "good.xml"), sSchema)
        ' A valid file writes nothing to the log, so the log file is not even created.
        Assert.False(File.Exists(Path.Combine(sFolder, "xHelpMarkup.log")))
        Features.Validate(Path.Combine(sFolder, "bad.xml"), sSchema)
        Assert.Contains("Validation Error ..", shown)
        Assert.Contains("Validation Error:", LogText(sFolder))
    End Sub

    <Fact>
    Public Sub TransformWritesTheStylesheetsOutput()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "t.xml"), "<conceptual><title>Hello</title></conceptual>")
        ' The stylesheet is read from the xsl folder beside the running assembly, and the test
        ' expects it to render the title as an h2 heading.
        Features.Transform(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xsl", "maml2html.xsl"), Path.Combine(sFolder, "t.xml"), Path.Combine(sFolder, "t.htm"))
        Assert.Contains("<h2>Hello</h2>", File.ReadAllText(Path.Combine(sFolder, "t.htm")))
    End Sub

    <Fact>
    Public Sub TaskDataListsOnlyTheJpgFiles()
        Dim sFolder As String = NewProjectFolder()
        ' The list holds an empty name, Nothing, an upper-case JPG and a png. Only a.jpg is
        ' expected in either output, so blanks are skipped and the extension match is
        ' case-sensitive.
        Dim files() As String = {"a.jpg", "", Nothing, "b.JPG", "c.png"}
        Call New FileService.Project().WriteTaskData(Path.Combine(sFolder, "project.xml"), files)
        Call New FileService.File().WriteTaskData(Path.Combine(sFolder, "file.xml"), files)
        For Each sName As String In {"project.xml", "file.xml"}
            Dim doc As New XmlDocument()
            doc.Load(Path.Combine(sFolder, sName))
            Assert.Equal({"a.jpg"}, doc.SelectNodes("/taskdata/resources/resource/displayName").Cast(Of XmlNode).Select(Function(n) n.InnerText).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub ContentTypeComesFromTheRootElementOrTheExtension()
        Dim sFolder As String = NewProjectFolder()
        Dim contentType As New FileService.File()
        ' Each tuple holds a file name, the file's contents and the expected content-type number.
        ' XML files are judged by their root element and the other files by their extension; a
        ' prefixed root element is included.
        For Each pair In {Tuple.Create("t.xml", "<procedural/>", 3), Tuple.Create("h.xml", "<HelpTOC/>", 12),
                          Tuple.Create("s.XSD", "", 14), Tuple.Create("p.css", "", 15), Tuple.Create("l.txt", "", 16),
                          Tuple.Create("i.gif", "", 20), Tuple.Create("x:faq.xml", "<x:faq xmlns:x=""urn:x""/>", 17)}
            ' A colon cannot appear in a Windows file name, so x:faq.xml is written as x_faq.xml.
            Dim sFile As String = Path.Combine(sFolder, pair.Item1.Replace(":", "_"))
            File.WriteAllText(sFile, pair.Item2)
            ' The File service is called through its default member, with the path as the
            ' argument.
            Assert.Equal(pair.Item3, contentType(sFile))
        Next
    End Sub

    <Fact>
    Public Sub ProjectFoldersAreCreatedFoundAndDeleted()
        Dim sFolder As String = Path.Combine(NewProjectFolder(), "new")
        Assert.True(objProject.CreateFolder(sFolder))
        ' Creating a folder that already exists returns False.
        Assert.False(objProject.CreateFolder(sFolder))
        File.WriteAllText(Path.Combine(sFolder, "x.xml"), "")
        Assert.True(FileService.Project.FolderExist(sFolder))
        ' Delete removes the folder together with its file, and a second Delete of the removed
        ' folder returns False.
        Assert.True(objProject.Delete(sFolder))
        Assert.False(FileService.Project.FolderExist(sFolder))
        Assert.False(objProject.Delete(sFolder))
    End Sub

    <Fact>
    Public Sub GetAllFilesWalksEverySubfolder()
        Dim sFolder As String = NewProjectFolder()
        Directory.CreateDirectory(Path.Combine(sFolder, "a", "b"))
        File.WriteAllText(Path.Combine(sFolder, "root.xml"), "")
        File.WriteAllText(Path.Combine(sFolder, "a", "b", "deep.xml"), "")
        ' Only the file names are compared, after sorting, so the temporary paths and the walk
        ' order do not matter.
        Assert.Equal({"deep.xml", "root.xml"}, F_GetAllFiles(sFolder).Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub WriteIndentedXmlIndentsTheDocument()
        Dim doc As New XmlDocument()
        doc.LoadXml("<a><b>t</b></a>")
        ' The expected result uses two-space indentation and the platform newline, with no XML
        ' declaration.
        Assert.Equal("<a>" & Environment.NewLine & "  <b>t</b>" & Environment.NewLine & "</a>", WriteIndentedXML(doc))
    End Sub

End Class
