Public Class about

    Private Sub ok_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok_btn.Click
        ' Hiding instead of closing keeps this form undisposed for reuse.
        Hide()
    End Sub
End Class
