Public Class Form1
    Public Property FileSource As String
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        OF0.ShowDialog()
        KapatToolStripMenuItem_Click(sender, e)
        'Reading an account file.
        'It will look like this
        'account_id: , account_password: , account_type:
        'Each line is checked for these words and its value is shown.
        Try
            ' If the read fails, FileSource is emptied, so no earlier file's values show.
            FileSource = My.Computer.FileSystem.ReadAllText(OF0.FileName)
        Catch ex As Exception
            FileSource = ""
            Refresh()
        End Try
        Dim FakeTextBox As New TextBox
        FakeTextBox.Multiline = True
        FakeTextBox.Text = FileSource
        Dim LineList As New ListBox
        LineList.Items.AddRange(FakeTextBox.Lines)
        ' Labels were reset above, as Kapat does; a repeated key overwrites, last line wins.
        For i = 0 To LineList.Items.Count - 1
            Dim c As String = CStr(LineList.Items(i))
            ' Split at the first space only: "account_id: ab cd" gives "ab cd".
            Dim Parts() = Split(c, " ", 2)

            ' The key must be the first word, exact case, with a space after the colon.
            If Parts(0) = "account_id:" Then
                'first part
                'look for information
                Try
                    Label1.Text = "Hesap ID : "
                    ' With no value, Parts(1) throws; the label keeps just its prefix.
                    Label1.Text = Label1.Text + Parts(1)
                    'succesfuly got the account Id
                Catch ex As Exception
                    Refresh()
                End Try

            End If

            If Parts(0) = "account_password:" Then
                'look for information
                Try
                    'Then look for account password
                    Label2.Text = "Hesap Sifresi : "
                    Label2.Text = Label2.Text + Parts(1)

                Catch ex As Exception
                    Refresh()
                End Try

            End If


            If Parts(0) = "account_type:" Then
                'look for information
                Try
                    Label3.Text = "Hesap Türü : "
                    Label3.Text = Label3.Text + Parts(1)

                Catch ex As Exception
                    Refresh()
                End Try

            End If

        Next
    End Sub


    Private Sub YeniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniToolStripMenuItem.Click
        HesapOlustur.ShowDialog()
    End Sub

    Private Sub KapatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KapatToolStripMenuItem.Click
        Label1.Text = "Hesap ID : "
        Label2.Text = "Hesap Sifresi : "
        Label3.Text = "Hesap Türü : "
    End Sub

    Private Sub HakkındaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HakkındaToolStripMenuItem.Click
        About.ShowDialog()
    End Sub
End Class
