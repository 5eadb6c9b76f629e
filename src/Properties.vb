Public Class Properties
    Private Sub GSJSButton_Click(sender As Object, e As EventArgs) Handles GSJSButton.Click
        ' The default instance is the one GSJS hides on 选取, so its entries stay for the next opening.
        My.Forms.GSJS.Show()
    End Sub
End Class
