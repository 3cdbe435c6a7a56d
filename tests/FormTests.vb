''' <summary>
''' Drives the account forms through their menu items and buttons, and answers each modal dialog
''' from a timer because the click that opens it does not return until it closes. Yeni nests two
''' answers: the outer one fills in the creation form, and the inner one is queued before Button1 is
''' clicked so it can handle the save dialog. Each test uses a random temp path and checks the three
''' labels of Form1 or the file contents.
''' </summary>
Public Class FormTests

    ' Answers the next modal dialog from a timer, since ShowDialog blocks the click that opens it.
    Private Shared Sub Answer(answer As Action(Of Form))
        ' This Tick-based timer fires on the UI thread, and the modal dialog's message loop keeps
        ' it ticking while ShowDialog blocks.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' If no visible modal form exists yet, this tick does nothing and
                               ' polling repeats every 100 ms.
                               Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                               If dialog IsNot Nothing Then
                                   ' Stopping first matters because answer may open a nested modal
                                   ' loop, and without the stop the timer would keep ticking and
                                   ' answer the same dialog again.
                                   t.Stop()
                                   answer(dialog)
                               End If
                           End Sub
        t.Start()
    End Sub

    ' Dosya > Aç on a path; the open dialog is cancelled and the handler reads OF0.FileName.
    Private Shared Sub Open(form As Form1, path As String)
        form.OF0.FileName = path
        ' The Cancel answer is queued before the click because PerformClick blocks while the open
        ' dialog is shown.
        Answer(Sub(d) d.DialogResult = DialogResult.Cancel)
        form.OpenToolStripMenuItem.PerformClick()
    End Sub

    Private Shared Function Labels(form As Form1) As String()
        Return {form.Label1.Text, form.Label2.Text, form.Label3.Text}
    End Function

    Private Shared Function TempAccount() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".account")
    End Function

    ' Dosya > Yeni: the three values typed, Kaydet, the save dialog answered; tells whether the form stayed open.
    Private Shared Function Yeni(form As Form1, path As String, save As DialogResult) As Boolean
        ' The lambda sets this during the PerformClick below, so it is read only after that call
        ' returns.
        Dim stayedOpen As Boolean
        Answer(Sub(d)
                   Dim olustur = CType(d, HesapOlustur)
                   olustur.TextBox1.Text = "ali"
                   olustur.TextBox2.Text = "gizli"
                   olustur.TextBox3.Text = "admin"
                   olustur.SaveFileDialog1.FileName = path
                   Answer(Sub(s)
                              ' With OK the dialog's AcceptButton is clicked; any other result
                              ' closes the dialog by setting DialogResult directly.
                              If save = DialogResult.OK Then s.AcceptButton.PerformClick() Else s.DialogResult = save
                          End Sub)
                   olustur.Button1.PerformClick()
                   ' HesapOlustur closes itself only after a confirmed save, so a cancelled save
                   ' leaves it visible and it is closed here to let the menu click return.
                   stayedOpen = olustur.Visible
                   If stayedOpen Then olustur.Close()
               End Sub)
        form.YeniToolStripMenuItem.PerformClick()
        Return stayedOpen
    End Function

    <Fact>
    Public Sub Kapat_PutsBackTheBarePrefixes()
        Dim form As New Form1()
        form.Label1.Text = "Hesap ID : ali"
        form.Label2.Text = "Hesap Sifresi : gizli"
        form.Label3.Text = "Hesap Türü : admin"
        form.KapatToolStripMenuItem.PerformClick()
        Assert.Equal({"Hesap ID : ", "Hesap Sifresi : ", "Hesap Türü : "}, Labels(form))
    End Sub

    <Fact>
    Public Sub Hakkinda_OpensAboutWithItsPicture_TamamClosesIt()
        Dim form As New Form1()
        Dim about As About = Nothing
        Dim picture As Drawing.Image = Nothing
        Answer(Sub(d)
                   about = TryCast(d, About)
                   picture = about?.PictureBox1.Image
                   about?.Button1.PerformClick()
               End Sub)
        form.HakkındaToolStripMenuItem.PerformClick()
        Assert.NotNull(about)
        Assert.NotNull(picture)
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub Yeni_KaydetWritesTheFileThatAcShows()
        Dim form As New Form1()
        Dim path = TempAccount()
        Assert.False(Yeni(form, path, DialogResult.OK))
        ' Each value is followed by CRLF, so the file reads back as exactly three lines with no
        ' trailing empty one.
        Assert.Equal({"account_id: ali", "account_password: gizli", "account_type: admin"}, IO.File.ReadAllLines(path))
        Open(form, path)
        Assert.Equal({"Hesap ID : ali", "Hesap Sifresi : gizli", "Hesap Türü : admin"}, Labels(form))
    End Sub

    <Fact>
    Public Sub Yeni_CancelledSaveWritesNothing()
        Dim path = TempAccount()
        Yeni(New Form1(), path, DialogResult.Cancel)
        Assert.False(IO.File.Exists(path))
    End Sub

    <Fact>
    Public Sub Ac_ShowsOnlyTheOpenedFilesValues()
        Dim form As New Form1()
        Dim first = TempAccount()
        ' An unrelated line and a value containing a space check that only the known keys are read
        ' and the whole remainder is kept.
        IO.File.WriteAllLines(first, {"account_id: ab cd", "baska bir satir", "account_password: pw", "account_type: admin"})
        Open(form, first)
        Assert.Equal({"Hesap ID : ab cd", "Hesap Sifresi : pw", "Hesap Türü : admin"}, Labels(form))
        Dim second = TempAccount()
        ' This file lacks account_type, so the label must fall back to its bare prefix instead of
        ' keeping the earlier "admin".
        IO.File.WriteAllLines(second, {"account_id: z", "account_password:"})
        Open(form, second)
        Assert.Equal({"Hesap ID : z", "Hesap Sifresi : ", "Hesap Türü : "}, Labels(form))
        ' The test expects that opening a path never written leaves all three labels with only
        ' their prefixes.
        Open(form, TempAccount())
        Assert.Equal({"Hesap ID : ", "Hesap Sifresi : ", "Hesap Türü : "}, Labels(form))
    End Sub
End Class
