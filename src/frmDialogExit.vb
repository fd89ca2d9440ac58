''' <summary>
''' Each button stores its choice in DialogResult and closes the form, so a caller using ShowDialog
''' gets OK or Cancel back.
''' </summary>
Public Class frmDialogExit
    Private Sub OK_Button_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                            Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                Handles btnCancel.Click
        ' Cancel is set explicitly, not left to the default on close.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
