''' <summary>
''' Help window that opens a web page from its link and hides itself when its text is clicked.
''' </summary>
Public Class ayuda

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.it-txartela.net/KZ/usuario/Estaticos.do?req=mod_Mecanografia")
    End Sub

    Private Sub RichTextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseClick
        ' Hide keeps this form instance alive so it can be shown again, unlike Close.
        Me.Hide()

    End Sub
End Class
