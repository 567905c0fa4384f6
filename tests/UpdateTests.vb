''' <summary>
''' Tests the update button that downloads the station lists. With the server reachable, the six
''' list files are replaced by the downloaded copies, user stations stay after them, and no
''' temporary downloads remain. With no server, nothing changes, and in both cases the button comes
''' back enabled with its caption.
''' </summary>
Public Class UpdateTests
    Inherits FormTest

    Private Shared ReadOnly ListFiles As String() = {"names.smr", "urls.smr", "states.smr", "links.smr", "ennames.smr", "enstates.smr"}

    ''' <summary>
    ''' Requests go through a proxy on the given port, so the program's fixed lists address reaches
    ''' the local server. The dialog the update opens is closed, and the old proxy is restored even
    ''' if the click throws.
    ''' </summary>
    Private Sub Update(ByVal form As Form1, ByVal proxyPort As Integer)
        Dim before As IWebProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & proxyPort)
        Try
            ClickWithDialog(form.Button11, Sub(box As Form) box.Close())
        Finally
            WebRequest.DefaultWebProxy = before
        End Try
    End Sub

    <Fact>
    Public Sub UpdateListsFromServerKeepsAddedStations()
        AddUserStation("إذاعتي", "http://mine.example/live", "اليمن", "mine.example")
        Dim form As Form1 = Start()
        Update(form, ListsServerPort())
        Assert.Equal({"إذاعة دجلة", "إذاعة الشام", "صوت الصحراء", "إذاعتي"}, Items(form.ListBox1))
        Assert.Equal({"Tigris Radio", "Sham Radio", "Desert Voice", "إذاعتي"}, Items(form.ListBox5))
        Assert.Equal({"Iraq", "Syria", "Algeria", "اليمن"}, Items(form.ListBox6))
        Assert.Equal("http://mine.example/live", form.ListBox2.Items(3))
        For Each name As String In ListFiles
            ' Line endings are normalized, so files that differ only in them compare equal.
            Assert.Equal(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lists", "tmp" & name)).Replace(vbCrLf, vbLf),
                         File.ReadAllText(DataFile(name)).Replace(vbCrLf, vbLf))
        Next
        Assert.Empty(Directory.GetFiles(DataFile(""), "tmp*"))
        Assert.Equal("تحديث الإذاعات", form.Button11.Text)
        Assert.True(form.Button11.Enabled)
    End Sub

    <Fact>
    Public Sub UpdateListsWithServerDownChangesNothing()
        Dim shipped As String() = ListFiles.Select(Function(name) File.ReadAllText(DataFile(name))).ToArray()
        Radio_Smart.My.MySettings.Default.language = English
        Dim form As Form1 = Start()
        ' A proxy on port 1 makes every download fail.
        Update(form, 1)
        Assert.Equal({"Nile Radio", "Gulf Voice", "Cedar Radio", "Atlas Radio"}, Items(form.ListBox5))
        Assert.Equal(shipped, ListFiles.Select(Function(name) File.ReadAllText(DataFile(name))))
        Assert.Equal("Update Lists", form.Button11.Text)
        Assert.True(form.Button11.Enabled)
    End Sub
End Class
