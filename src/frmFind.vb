''' <summary>
''' Find and replace in the editor's text (frmEditor.RichTextBoxFR1). A text that is not found is
''' reported in the status line.
''' </summary>
Public Class frmFind

    ''' <summary>
    ''' Each button passes its search result to ShowFound, which clears the status line on success
    ''' or names the text that was not found.
    ''' </summary>
    Private Sub btnFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindNext.Click
        ShowFound(frmEditor.RichTextBoxFR1.FindNext(txtFind.Text))
    End Sub

    Private Sub btnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        ShowFound(frmEditor.RichTextBoxFR1.Replace(txtFind.Text, txtReplace.Text))
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        Dim iCount As Integer = frmEditor.RichTextBoxFR1.ReplaceAll(txtFind.Text, txtReplace.Text)
        ' ShowFound(True) clears the status before the count is written, so three matches leave "3
        ' replaced."; zero matches leave "Text not found: " and the search text.
        ShowFound(iCount > 0)
        If iCount > 0 Then lblStatus.Text = iCount.ToString & " replaced."
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ShowFound(ByVal bFound As Boolean)
        If bFound Then
            lblStatus.Text = ""
        Else
            lblStatus.Text = "Text not found: " & txtFind.Text
        End If
    End Sub

End Class
