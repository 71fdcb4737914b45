Public Class about

    Private Sub ok_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok_btn.Click
        ' Setting DialogResult ends ShowDialog and hides this form without disposing it, for reuse.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
