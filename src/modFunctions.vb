Option Explicit On

Imports ErrorsAndEvents
Imports System.IO

Module modFunctions

    ''' <summary>
    ''' Any exception from creating or reading the request counts as no connection. The call blocks
    ''' until the host answers or fails.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        ' Returns True if connection is available
        ' Replace www.yoursite.com with one of your sites
        '
        Dim objUrl As New System.Uri("http://www.sample-host.example/")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)
        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            objWebReq = Nothing
            Return False
        End Try
    End Function

    Public Function F_GetAllFiles(ByVal sPath As String) As String()
        ' recursive read of all files from base folder down beneath
        Dim ssFiles() As String
        Dim ssTempFiles() As String
        Dim ii As Integer
        Dim arrFolders() As String

        ssFiles = Directory.GetFiles(sPath)
        arrFolders = Directory.GetDirectories(sPath)

        For i As Integer = 0 To arrFolders.Length - 1
            ' hole alle Dateien unterhalb eines Pfads, rekursiv
            ssTempFiles = F_GetAllFiles(arrFolders(i))
            ' Example: 2 files here and 3 in a subfolder give ii = 2. The array is resized to 5
            ' and the new files are copied from index 2.
            If ssFiles Is Nothing Then
                ' Erster Durchlauf
                ssFiles = ssTempFiles
            Else
                ' Arraygrenze ermitteln
                ii = ssFiles.Length
                ' Grenze neu definieren
                ReDim Preserve ssFiles(ii + ssTempFiles.Length - 1)
                ' temporäres Array dazukopieren
                ssTempFiles.CopyTo(ssFiles, ii)
            End If
        Next

        ' Files of sPath come first, then those of each subfolder in GetDirectories order.
        Return ssFiles

    End Function

    ''' <summary>
    ''' Starts a new xHelpMarkup.log in the logger's project folder, whatever its log level.
    ''' </summary>
    Public Sub CreateNewLog(ByVal el As ErrorLogger)
        File.WriteAllText(My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " xHelpMarkup log started" & Environment.NewLine)
    End Sub

    Function WriteIndentedXML(ByVal doc As Xml.XmlDocument) As String
        Dim strm As New System.IO.StringWriter
        Dim xmlWriter As New System.Xml.XmlTextWriter(strm)

        xmlWriter.Formatting = System.Xml.Formatting.Indented

        doc.WriteTo(xmlWriter)
        ' Flush before reading strm, or buffered output is lost.
        xmlWriter.Flush()
        strm.Flush()

        Return strm.ToString

    End Function

End Module
