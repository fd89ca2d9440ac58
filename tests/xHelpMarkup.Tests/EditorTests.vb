Imports System.IO

Public Class EditorTests

    ''' <summary>
    ''' "Run" occurs twice and nowhere else, so replace-all counts (length - length without "Run") \
    ''' 3 = 6 \ 3 = 2 matches; &lt;title&gt; follows &lt;conceptual&gt; directly for the
    ''' pretty-format check.
    ''' </summary>
    Private Const Topic As String = "<conceptual><title>Setup</title><para>Run setup.</para><para>Run it again.</para></conceptual>"

    ''' <summary>
    ''' Showing the editor must load objProject.CurrentFile unchanged and place xsl/maml2html.xsl in
    ''' the project folder. After formatting and saving, the title must start a new line indented by
    ''' two spaces, and the transform must write out/html/transformed.htm.
    ''' </summary>
    <Fact>
    Public Sub EditorCopiesTemplatesFormatsSavesAndTransforms()
        Dim sFolder As String = NewProjectFolder()
        objProject.CurrentFile = Path.Combine(sFolder, "setup.xml")
        File.WriteAllText(objProject.CurrentFile, Topic)

        Using f As New frmEditor()
            f.Show()
            Assert.Equal(Topic, f.RichTextBoxFR1.Text)
            Assert.True(File.Exists(Path.Combine(sFolder, "xsl", "maml2html.xsl")))

            RunHandler(f, "tsButtonPrettyFormat_Click")
            RunHandler(f, "tsEditorSaveFile_Click")
            Assert.Contains(vbLf & "  <title>Setup</title>", File.ReadAllText(objProject.CurrentFile))

            f.txtEditorXslFile.Text = Path.Combine(sFolder, "xsl", "maml2html.xsl")
            RunHandler(f, "btnEditorTransform_Click")
            Dim sHtml As String = File.ReadAllText(Path.Combine(sFolder, "out", "html", "transformed.htm"))
            Assert.Contains("<h2>Setup</h2>", sHtml)
            Assert.Contains("<p>Run it again.</p>", sHtml)
        End Using
    End Sub

    ''' <summary>
    ''' frmFind works on frmEditor's default instance, so the test fills that instance rather than a
    ''' new frmEditor. A search text that is missing must leave the editor's text as it was.
    ''' </summary>
    <Fact>
    Public Sub FindReplaceAllChangesEveryMatchAndNothingWhenNotFound()
        Dim editor As frmEditor = Global.xHelpMarkup.My.MyProject.Forms.frmEditor
        editor.RichTextBoxFR1.Text = Topic
        Using f As New frmFind()
            f.txtFind.Text = "Run"
            f.txtReplace.Text = "Start"
            RunHandler(f, "btnReplaceAll_Click")
            Assert.Equal(Topic.Replace("Run", "Start"), editor.RichTextBoxFR1.Text)

            f.txtFind.Text = "missing"
            RunHandler(f, "btnReplaceAll_Click")
            Assert.Equal(Topic.Replace("Run", "Start"), editor.RichTextBoxFR1.Text)
            Assert.Equal("Text not found: missing", f.lblStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Trace on "a-b-a": FindNext selects index 0, and Replace puts "c" there, so the search
    ''' resumes at 1 and finds the next "a" at 4. The second Replace makes "c-b-c", and the search
    ''' from 5 finds nothing.
    ''' </summary>
    <Fact>
    Public Sub FindNextAndReplaceWalkTheMatches()
        Dim editor As frmEditor = Global.xHelpMarkup.My.MyProject.Forms.frmEditor
        editor.RichTextBoxFR1.Text = "a-b-a"
        editor.RichTextBoxFR1.Select(0, 0)
        Using f As New frmFind()
            f.txtFind.Text = "a"
            f.txtReplace.Text = "c"
            RunHandler(f, "btnFindNext_Click")
            Assert.Equal(0, editor.RichTextBoxFR1.SelectionStart)
            RunHandler(f, "btnReplace_Click")
            Assert.Equal("c-b-a", editor.RichTextBoxFR1.Text)
            Assert.Equal(4, editor.RichTextBoxFR1.SelectionStart)
            RunHandler(f, "btnReplace_Click")
            Assert.Equal("c-b-c", editor.RichTextBoxFR1.Text)
            Assert.Equal("Text not found: a", f.lblStatus.Text)
        End Using
    End Sub

End Class
