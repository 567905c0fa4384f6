''' <summary>
''' Exercises playback on the main form. Selecting a station in either language's list moves every
''' parallel list to that index and sets the player URL. The status label follows the player's
''' status, Stop and Play swap their enabled states, and the controls drive volume and mute.
''' </summary>
Public Class PlayerTests
    Inherits FormTest

    <Fact>
    Public Sub PickInArabicThenEnglishListFollowsIndexAndPlays()
        Dim form As Form1 = Start()
        ' Index 2 in the Arabic list; the other five lists must follow it.
        form.ListBox1.SelectedIndex = 2
        For Each list As ListBox In {form.ListBox2, form.ListBox3, form.ListBox4, form.ListBox5, form.ListBox6}
            Assert.Equal(2, list.SelectedIndex)
        Next
        Assert.Equal("http://stream.example/cedar", form.smartw.URL)
        Assert.Equal("إذاعة الأرز" & vbLf & vbLf & "الدولة: لبنان", form.Label3.Text)
        Assert.True(form.LinkLabel1.Visible)
        form.Button10.PerformClick()
        form.ListBox5.SelectedIndex = 3
        Assert.Equal({3, 3, 3, 3, 3}, {form.ListBox1.SelectedIndex, form.ListBox2.SelectedIndex, form.ListBox3.SelectedIndex, form.ListBox4.SelectedIndex, form.ListBox6.SelectedIndex})
        Assert.Equal("http://stream.example/atlas", form.smartw.URL)
        Assert.Equal("Atlas Radio" & vbLf & vbLf & "Country: Morocco", form.Label3.Text)
    End Sub

    <Fact>
    Public Sub StatusShowsPlayingOrNotAvailable()
        ' The first added station points at a file the local lists server serves, so it opens. The
        ' second uses port 1, where nothing is expected to listen, so opening fails. After the
        ' four shipped stations they sit at indices 4 and 5.
        AddUserStation("محلية", "http://127.0.0.1:" & ListsServerPort() & "/tmpnames.smr", "مصر", "")
        AddUserStation("مغلقة", "http://127.0.0.1:1/", "مصر", "")
        Dim form As Form1 = Start()
        form.ListBox1.SelectedIndex = 4
        Assert.Equal("Playing", form.Label2.Text)
        form.ListBox1.SelectedIndex = 5
        Assert.Equal(NotAvailable, form.Label2.Text)
        ' A form started in English must show the English not-available text.
        Radio_Smart.My.MySettings.Default.language = English
        form = Start()
        form.ListBox5.SelectedIndex = 5
        Assert.Equal("The station is not available now • Try again later", form.Label2.Text)
    End Sub

    <Fact>
    Public Sub StopAndPlay()
        AddUserStation("محلية", "http://127.0.0.1:" & ListsServerPort() & "/tmpnames.smr", "مصر", "")
        Dim form As Form1 = Start()
        form.ListBox1.SelectedIndex = 4
        form.Button1.PerformClick()
        Assert.Equal("Stopped", form.smartw.status)
        Assert.Equal("Stopped", form.Label2.Text)
        Assert.False(form.Button1.Enabled)
        Assert.True(form.Button2.Enabled)
        form.Button2.PerformClick()
        Assert.Equal("Playing", form.smartw.status)
        Assert.False(form.Button2.Enabled)
        Assert.True(form.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub VolumeAndMute()
        Dim form As Form1 = Start()
        ' Moving the volume must store the value in settings and turn mute off again.
        form.CheckBox1.Checked = True
        Assert.True(form.smartw.settings.mute)
        form.TrackBar1.Value = 70
        Raise(form.TrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(70, form.smartw.settings.volume)
        Assert.Equal("70%", form.Label6.Text)
        Assert.Equal(70, Radio_Smart.My.MySettings.Default.MyValue)
        Assert.False(form.CheckBox1.Checked)
        Assert.False(form.smartw.settings.mute)
    End Sub
End Class
