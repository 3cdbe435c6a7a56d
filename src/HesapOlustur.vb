Public Class HesapOlustur

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Writing an account file in the form that Dosya > Aç reads.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName,
                "account_id: " + TextBox1.Text + vbCrLf +
                "account_password: " + TextBox2.Text + vbCrLf +
                "account_type: " + TextBox3.Text + vbCrLf, False)
            Close()
        End If
    End Sub
End Class
