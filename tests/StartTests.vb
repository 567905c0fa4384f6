''' <summary>
''' Covers what the main form shows at start: shipped and user stations, plus volume and language
''' from settings. It also covers hiding to the notification icon and coming back, and opening a
''' station's website link only when it is a web address.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartLoadsStationsVolumeAndLanguage()
        Radio_Smart.My.MySettings.Default.MyValue = 30
        Radio_Smart.My.MySettings.Default.language = English
        ' The user station is appended after the four shipped ones, so it comes fifth. The English
        ' list shows its name as written.
        AddUserStation("إذاعتي", "http://mine.example/", "اليمن", "mine.example")
        Dim form As Form1 = Start()
        Assert.Equal({"Nile Radio", "Gulf Voice", "Cedar Radio", "Atlas Radio", "إذاعتي"}, Items(form.ListBox5))
        Assert.Equal("http://mine.example/", form.ListBox2.Items(4))
        Assert.Equal("اليمن", form.ListBox3.Items(4))
        Assert.Equal("mine.example", form.ListBox4.Items(4))
        Assert.Equal(30, form.TrackBar1.Value)
        Assert.Equal(30, form.smartw.settings.volume)
        Assert.Equal("30%", form.Label6.Text)
        Assert.Equal(English, form.Button10.Text)
        Assert.Equal("Stop", form.Button1.Text)
        Assert.True(form.ListBox5.Visible)
        Assert.False(form.ListBox1.Visible)
    End Sub

    <Fact>
    Public Sub MinimizeToTrayAndBack()
        Dim form As Form1 = Start()
        ' With index 1 selected, the tray tooltip carries that station's Arabic name.
        form.ListBox1.SelectedIndex = 1
        form.Button4.PerformClick()
        Assert.False(form.Visible)
        Assert.True(form.NotifyIcon1.Visible)
        Assert.Equal("Radio Smart - صوت الخليج", form.NotifyIcon1.Text)
        ' A left click on the icon must bring the form back and hide the icon.
        Raise(form.NotifyIcon1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.True(form.Visible)
        Assert.False(form.NotifyIcon1.Visible)
    End Sub

    ' This Mono hands no web address to a browser: Process.Start runs the file of that name below
    ' the current folder, so a script laid at that path records each address it is given.
    <Fact>
    Public Sub WebsiteLinkOpensWebAddressesOnly()
        AddUserStation("بلا مخطط", "http://a.example/", "مصر", "www.mine.example/listen")
        AddUserStation("آمن", "http://b.example/", "مصر", "https://mine.example/live")
        AddUserStation("بلا موقع", "http://c.example/", "مصر", "no web address")
        Dim opened As String = Path.Combine(folder, "opened.txt")
        For Each page As String In {"http:/www.mine.example/listen", "https:/mine.example/live"}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, page)))
            File.WriteAllText(Path.Combine(folder, page), "#!/bin/sh" & vbLf & "echo ""$0"" >> '" & opened & "'" & vbLf)
            Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("chmod", "+x '" & Path.Combine(folder, page) & "'") With {.UseShellExecute = False}).WaitForExit()
        Next
        Dim form As Form1 = Start()
        ' Stations 4, 5 and 6 are the three added ones. The third has no web address and must open
        ' nothing.
        For Each i As Integer In {4, 5, 6}
            form.ListBox1.SelectedIndex = i
            Raise(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
        Next
        ' The scripts run as separate processes, so the test polls for up to ten seconds for two
        ' lines. It then waits a little longer so a late extra line would fail the assertion.
        Dim deadline As Date = Now.AddSeconds(10)
        While Now < deadline AndAlso (Not File.Exists(opened) OrElse File.ReadAllLines(opened).Length < 2)
            Threading.Thread.Sleep(100)
        End While
        Threading.Thread.Sleep(300)
        Assert.Equal({folder & "/http://www.mine.example/listen", folder & "/https://mine.example/live"}, File.ReadAllLines(opened))
    End Sub
End Class
