Public Class personal_text

    Private Sub txtpersonal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpersonal.TextChanged
        ' The save panel starts disabled and stays enabled after any edit, even if the box is
        ' cleared.
        GB2.Enabled = True
    End Sub

    Private Sub btcerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcerrar.Click
        Me.Close()
    End Sub

    Private Sub btguardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btguardar.Click
        If opt1.Checked = True Or opt2.Checked = True Or opt3.Checked = True Then
            ' config.dat holds one entry a line, so line breaks in the text become spaces.
            Dim texto As String = Replace(Replace(Replace(txtpersonal.Text, vbCrLf, " "), vbLf, " "), vbCr, " ")
            ' Personal 01-03 are lines 23-25, the indices Form1 reads them from.
            Dim linea As Integer = 23
            If opt2.Checked = True Then linea = 24
            If opt3.Checked = True Then linea = 25

            ' Rewrites config.dat in the current working folder with the text at its line, every other
            ' line kept, encoded as code page 1252.
            Dim lineas As String() = System.IO.File.ReadAllLines(CurDir() + "\config.dat", System.Text.Encoding.GetEncoding(1252))
            lineas(linea) = texto
            System.IO.File.WriteAllLines(CurDir() + "\config.dat", lineas, System.Text.Encoding.GetEncoding(1252))
            Form1.config_array(linea) = texto
        Else
            MessageBox.Show("Te falta seleccionar una ubicación", "Aviso")
        End If
    End Sub
End Class
