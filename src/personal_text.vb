Public Class personal_text

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The save panel starts disabled and stays enabled after any edit, even if the box is
        ' cleared.
        GB2.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If opt1.Checked = True Or opt2.Checked = True Or opt3.Checked = True Then
            Dim texto As String = TextBox1.Text

            ' Appends to config.dat in the current working folder, creating it if missing, encoded
            ' as code page 1252.
            Dim StreamWriter As New System.IO.StreamWriter(CurDir() + "\config.dat", True, System.Text.Encoding.GetEncoding(1252))

            If opt1.Checked = True Then
                StreamWriter.Close()
            End If
        Else
            MessageBox.Show("Te falta seleccionar una ubicación", "Aviso")
        End If
    End Sub
End Class
