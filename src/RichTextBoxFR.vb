''' <summary>
''' A RichTextBox that finds and replaces text. The search is case-sensitive and starts after the
''' current selection.
''' </summary>
Public Class RichTextBoxFR
    Inherits RichTextBox

    ''' <summary>
    ''' Selects the next match after the selection; False when there is none.
    ''' </summary>
    Public Function FindNext(ByVal sFind As String) As Boolean
        If sFind = "" Then Return False
        Dim iPos As Integer = Me.Text.IndexOf(sFind, Me.SelectionStart + Me.SelectionLength, StringComparison.Ordinal)
        If iPos < 0 Then Return False
        Me.Select(iPos, sFind.Length)
        Return True
    End Function

    ''' <summary>
    ''' Replaces the selected match, if the selection is one, then selects the next match.
    ''' </summary>
    Public Function Replace(ByVal sFind As String, ByVal sReplace As String) As Boolean
        If sFind <> "" And Me.SelectedText = sFind Then
            Me.SelectedText = sReplace
        End If
        Return FindNext(sFind)
    End Function

    ''' <summary>
    ''' Replaces every match and returns how many there were.
    ''' </summary>
    Public Function ReplaceAll(ByVal sFind As String, ByVal sReplace As String) As Integer
        If sFind = "" Then Return 0
        Dim iCount As Integer = (Me.Text.Length - Me.Text.Replace(sFind, "").Length) \ sFind.Length
        If iCount > 0 Then Me.Text = Me.Text.Replace(sFind, sReplace)
        Return iCount
    End Function

End Class
