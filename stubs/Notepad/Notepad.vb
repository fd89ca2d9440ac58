' Stand-in for Windows Notepad, which xHelpMarkup starts as "Notepad.exe" with a file name. It shows
' the file's text in a window. The start command puts this program's folder on PATH.
Imports System.IO
Imports System.Windows.Forms

Module Notepad

    Sub Main(ByVal args() As String)
        ' The caller passes the path unquoted, so a path with spaces arrives as several arguments.
        Dim sFile As String = String.Join(" ", args)
        Dim box As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}
        Try
            box.Text = File.ReadAllText(sFile)
        Catch ex As IOException
            box.Text = ex.Message
        End Try
        Dim frm As New Form With {.Text = Path.GetFileName(sFile) & " - Notepad", .Width = 640, .Height = 480}
        frm.Controls.Add(box)
        Application.Run(frm)
    End Sub

End Module
