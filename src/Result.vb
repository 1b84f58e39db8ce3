''' <summary>
''' A result window whose Copy button puts any non-empty ResultText onto the clipboard and whose
''' CloseForm button closes the form.
''' </summary>
Public Class Result

    Private Sub CloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseForm.Click
        Me.Close()
    End Sub

    Private Sub Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy.Click
        If Me.ResultText.Text <> "" Then Clipboard.SetText(Me.ResultText.Text)
    End Sub
End Class
