''' <summary>
''' Provides shared XML helpers: Validate reads a file through a schema-validating reader and
''' reports the first failure by message box and el.WriteToErrorLog instead of throwing, while
''' Transform compiles an XSLT stylesheet and writes its output for an XML file, letting errors
''' reach the caller.
''' </summary>
Public Class Features
    Public Shared Sub Validate(ByVal sXmlFile As String, ByVal sXmlSchemaFile As String)
        Dim schema As New Xml.Schema.XmlSchemaSet

        schema.Add(Nothing, sXmlSchemaFile)
        Dim sr As Xml.XmlReader = Nothing
        Try
            Dim sr_settings As New Xml.XmlReaderSettings
            sr_settings.ValidationType = Xml.ValidationType.Schema

            If sXmlSchemaFile.EndsWith(".dtd") Then
                sr_settings.ProhibitDtd = False
            End If

            sr_settings.Schemas = schema
            sr = Xml.XmlReader.Create(sXmlFile, sr_settings)
            ' The loop body is empty because reading to the end is what triggers validation.
            While sr.Read()
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Validation Error ..", MessageBoxButtons.OK, MessageBoxIcon.Error)
            el.WriteToErrorLog("Validation Error:", ex.Message, TraceLevel.Error.ToString)
        Finally
            If sr IsNot Nothing Then sr.Close()
        End Try

    End Sub

    Public Shared Sub Transform(ByVal sXsltFile As String, ByVal sXmlFile As String, ByVal sOutputFile As String)
        Dim xsl As New Xml.Xsl.XslCompiledTransform
        xsl.Load(sXsltFile)
        xsl.Transform(sXmlFile, sOutputFile)
    End Sub
End Class
