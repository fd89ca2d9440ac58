' Stand-in for Windows Notepad, which xHelpMarkup starts as "Notepad.exe" with a file name. It shows
' the file's text in a window, or the error when it can't read the file. The start command runs in
' this program's folder.
Imports System.IO
Imports System.Windows.Forms

Module Notepad

    Sub Main(ByVal args() As String)
        ' The caller quotes the path, so it arrives whole as the first argument.
        Dim sFile As String = args(0)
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
