' Editor form for the project's current XML file: the file is loaded into a rich text box, and the
' form can reformat, save, validate or XSLT-transform that text, showing the HTML result in an
' embedded browser. Every action reads or writes the shared objProject.CurrentFile and
' CurrentFolder paths. The transform and validation steps each write the editor text to disk
' first, so they act on unsaved edits.
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports System.Windows.Forms

Public Class frmEditor

    Private Sub frmEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The file is decoded as UTF-8 regardless of any encoding declared inside the XML.
        Dim textReader As New StreamReader(objProject.CurrentFile, System.Text.Encoding.UTF8)

        RichTextBoxFR1.[Text] = textReader.ReadToEnd()
        textReader.Close()

        ' The out and xsl folders are seeded from the application directory only when missing, so
        ' existing project copies are never overwritten; the transform later writes into out\html.
        If Not Directory.Exists(objProject.CurrentFolder + "/out") Then
            Directory.CreateDirectory(objProject.CurrentFolder + "/out")
            My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath + "/out", objProject.CurrentFolder + "/out")
        End If

        If Not Directory.Exists(objProject.CurrentFolder + "/xsl") Then
            Directory.CreateDirectory(objProject.CurrentFolder + "/xsl")
            My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath + "/xsl", objProject.CurrentFolder + "/xsl")
        End If

    End Sub

    Private Sub tsButtonPrettyFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsButtonPrettyFormat.Click

        Dim doc As XmlDocument = New XmlDocument()
        ' With no resolver, LoadXml does not fetch external DTDs or entities referenced by the
        ' text.
        doc.XmlResolver = Nothing

        Try
            ' LoadXml throws on malformed text, so the replacement on the next line never runs in
            ' that case.
            doc.LoadXml(RichTextBoxFR1.Text)
            RichTextBoxFR1.Text = WriteIndentedXML(doc)
        Catch ex As System.Exception
            ' On malformed XML the editor text is left unchanged; the error is shown and logged.
            MessageBox.Show(ex.Message, "Pretty Format Error ..", MessageBoxButtons.OK, MessageBoxIcon.Error)
            el.WriteToErrorLog("tsButtonPrettyFormat_Click Error", ex.Message, TraceLevel.Error.ToString)
        End Try

    End Sub

    Private Sub tsEditorSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEditorSaveFile.Click

        My.Computer.FileSystem.WriteAllText(objProject.CurrentFile, RichTextBoxFR1.Text, False)

    End Sub

    Private Sub btnEditorTransform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditorTransform.Click
        Try
            ' Execute the transformation and save the output.
            Dim myXslTrans As New XslCompiledTransform

            ' Loading the stylesheet first means a bad or missing XSL file throws before the
            ' project file is overwritten.
            myXslTrans.Load(txtEditorXslFile.Text)

            ' Transform reads from the file path rather than the editor, so current edits must be
            ' saved first.
            My.Computer.FileSystem.WriteAllText(objProject.CurrentFile, RichTextBoxFR1.Text, False)

            ' Each run overwrites the same fixed output file.
            myXslTrans.Transform(objProject.CurrentFile, objProject.CurrentFolder + "\out\html\transformed.htm")

            WebBrowser1.Navigate(objProject.CurrentFolder + "\out\html\transformed.htm")

        Catch ex As XsltException
            MessageBox.Show("XSL-Error: " & ex.Message)
            el.WriteToErrorLog(ex.Message, "", TraceLevel.Error.ToString)
        Catch ex1 As SystemException
            MessageBox.Show("Error: " & ex1.Message)
            el.WriteToErrorLog(ex1.Message, "", TraceLevel.Error.ToString)
        End Try

    End Sub

    Private Sub btnEditorBrowseXslFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditorBrowseXslFile.Click

        With OpenFileDialog1
            .DefaultExt = "xsl"
            .FileName = ""
            .Filter = "XSLT Files (*.xsl; *.xslt)|*.xsl;*.xslt|All Files (*.*)|*.*"
            ' A name that does not exist yet is accepted here; it fails later when the transform
            ' loads it.
            .CheckFileExists = False
            .InitialDirectory = My.Settings.TemplateBaseFolder
            .Title = "Enter XSL file name"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtEditorXslFile.Text = OpenFileDialog1.FileName
            End If
        End With

    End Sub

    Private Sub cmdEditXsl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditXsl.Click

        ' Quotes keep paths containing spaces as a single argument.
        Process.Start("Notepad.exe", Chr(34) & txtEditorXslFile.Text & Chr(34))
    End Sub

    Private Sub tsButtonFindReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsButtonFindReplace.Click, lnkLabelFindReplace.Click

        frmFind.ShowDialog()

    End Sub

    Private Sub tsButtonValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsButtonValidate.Click
        Try
            ' Validation runs on a plain-text copy under the startup folder's tmp directory,
            ' leaving the project file untouched; failures writing that copy are caught below too.
            RichTextBoxFR1.SaveFile(Application.StartupPath & "\tmp" & "\validate.txt", System.Windows.Forms.RichTextBoxStreamType.PlainText)
            Features.Validate(Application.StartupPath & "\tmp" & "\validate.txt", My.Settings.XmlSchemaFile)
        Catch ex As Exception
            MessageBox.Show("Validation Error!" & vbCrLf & ex.Message)
        End Try

    End Sub

End Class
