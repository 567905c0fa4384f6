''' <summary>
''' Checks the add dialog and the restore button. An added station must appear at once in all six
''' lists and again after a new start reads the user files. An empty name adds nothing and leaves
''' the dialog open until Cancel, and restore removes user stations from the lists and empties their
''' files.
''' </summary>
Public Class StationTests
    Inherits FormTest

    <Fact>
    Public Sub AddStationShowsAtOnceAndAfterRestart()
        Dim form As Form1 = Start()
        ClickWithDialog(form.Button6, Sub(dialog As Form)
            Dim add As Form2 = dialog
            add.TextBox1.Text = "إذاعتي"
            add.TextBox2.Text = "اليمن"
            add.TextBox3.Text = "http://mine.example/live"
            add.TextBox4.Text = "mine.example"
            add.Button6.PerformClick()
        End Sub)
        Assert.Equal({"إذاعتي", "http://mine.example/live", "اليمن", "mine.example", "إذاعتي", "اليمن"},
                     {form.ListBox1.Items(4), form.ListBox2.Items(4), form.ListBox3.Items(4), form.ListBox4.Items(4), form.ListBox5.Items(4), form.ListBox6.Items(4)})
        ' The restart in English checks that the user files are read back, with the name and
        ' country reused for the English lists.
        Radio_Smart.My.MySettings.Default.language = English
        form = Start()
        Assert.Equal(5, form.ListBox2.Items.Count)
        Assert.Equal({"إذاعتي", "http://mine.example/live", "اليمن", "mine.example", "إذاعتي", "اليمن"},
                     {form.ListBox1.Items(4), form.ListBox2.Items(4), form.ListBox3.Items(4), form.ListBox4.Items(4), form.ListBox5.Items(4), form.ListBox6.Items(4)})
        form.ListBox5.SelectedIndex = 4
        Assert.Equal("إذاعتي" & vbLf & vbLf & "Country: اليمن", form.Label3.Text)
    End Sub

    <Fact>
    Public Sub AddWithEmptyNameAddsNothingAndCancelCloses()
        Dim form As Form1 = Start()
        Dim stayedOpen As Boolean
        ClickWithDialog(form.Button6, Sub(dialog As Form)
            Dim add As Form2 = dialog
            add.TextBox3.Text = "http://mine.example/live"
            add.Button6.PerformClick()
            ' Button6 returns without closing the dialog when the name is empty.
            stayedOpen = add.Visible
            add.Button1.PerformClick()
        End Sub)
        Assert.True(stayedOpen)
        Assert.Equal(4, form.ListBox1.Items.Count)
        ' Empty contents show that neither file got a line.
        Assert.Equal("", File.ReadAllText(DataFile("newnames.smr")) & File.ReadAllText(DataFile("newurls.smr")))
    End Sub

    <Fact>
    Public Sub RestoreDropsAddedStations()
        AddUserStation("إذاعتي", "http://mine.example/live", "اليمن", "mine.example")
        Dim form As Form1 = Start()
        Assert.Equal(5, form.ListBox1.Items.Count)
        form.Button9.PerformClick()
        Assert.Equal({"إذاعة النيل", "صوت الخليج", "إذاعة الأرز", "راديو الأطلس"}, Items(form.ListBox1))
        Assert.Equal({"Nile Radio", "Gulf Voice", "Cedar Radio", "Atlas Radio"}, Items(form.ListBox5))
        Assert.Equal(4, form.ListBox2.Items.Count)
        For Each name As String In {"newnames.smr", "newurls.smr", "newstates.smr", "newlinks.smr"}
            Assert.Equal("", File.ReadAllText(DataFile(name)))
        Next
    End Sub
End Class
