Public Class Result

    Private Sub CloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseForm.Click
        Me.Close()
    End Sub

    Private Sub Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy.Click
        ' Clipboard.SetText throws on an empty string, so an empty ResultText fails here.
        Clipboard.SetText(Me.ResultText.Text)
    End Sub
End Class
