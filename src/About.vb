Public Class About

    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Name and version as the main window's title shows them (config.dat's first line), and the
        ' author credit of its status bar.
        lblnombre.Text = Form1.Text
        lblautor.Text = Form1.tsautor.Text
    End Sub

    Private Sub btcerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcerrar.Click
        Me.Close()
    End Sub
End Class
