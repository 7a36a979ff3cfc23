Public Class afflinks

    Private Sub afflinks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's RichTextBox breaks a line at LF only, not at the bare CRs that end each link; Windows keeps no CR in Text.
        If RichTextBox1.Text.Contains(vbCr) Then RichTextBox1.Text = RichTextBox1.Text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
    End Sub

End Class
