<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ResultTests

    <Fact>
    Public Sub StartsWithResultAndEndsWhenClosed()
        Dim app As New Global.WindowsApplication1.My.MyApplication
        Dim form As Form = Nothing
        ' Idle fires once the message loop is running and repeatedly after that; the guard makes
        ' the handler act only on its first call, when it clicks the startup form's close button.
        AddHandler Application.Idle, Sub()
                                         If form IsNot Nothing Then Return
                                         form = app.OpenForms(0)
                                         CType(form.Controls("CloseForm"), Button).PerformClick()
                                     End Sub
        ' Run blocks until the main form closes, so the assertions below see the form after
        ' shutdown.
        app.Run(New String() {})
        Assert.IsType(Of Result)(form)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CopyPutsTextOnClipboardAndSkipsEmptyText()
        Using form As New Result
            form.Show()
            Dim text = "line one" & vbCrLf & "line two"
            form.Controls("ResultText").Text = text
            CType(form.Controls("Copy"), Button).PerformClick()
            Assert.Equal(text, Clipboard.GetText())
            ' With empty text, Copy must leave the clipboard holding the earlier text.
            form.Controls("ResultText").Text = ""
            CType(form.Controls("Copy"), Button).PerformClick()
            Assert.Equal(text, Clipboard.GetText())
        End Using
    End Sub
End Class
