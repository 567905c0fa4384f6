''' <summary>
''' Collects a new station's name, country, play URL and website link, appends each to its own data
''' file, and adds them to the owning main form's six lists so the station shows at once without a
''' restart.
''' </summary>
Public Class Form2

    Const savepath As String = "C:\Program Files\Radio Smart\data\"

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Name and URL are required. An empty country or link still writes an empty line, so the
        ' four files keep one line per station.
        If TextBox1.Text = "" Or TextBox3.Text = "" Then Exit Sub
        AddLine("newnames.smr", TextBox1.Text)
        AddLine("newurls.smr", TextBox3.Text)
        AddLine("newstates.smr", TextBox2.Text)
        AddLine("newlinks.smr", TextBox4.Text)
        ' The dialog must be shown with the main form as its owner, or these list updates have no
        ' form to reach.
        Dim main As Form1 = Me.Owner
        main.ListBox1.Items.Add(TextBox1.Text)   'name
        main.ListBox2.Items.Add(TextBox3.Text)   'url
        main.ListBox3.Items.Add(TextBox2.Text)   'state
        main.ListBox4.Items.Add(TextBox4.Text)   'link
        main.ListBox5.Items.Add(TextBox1.Text)   'en names
        main.ListBox6.Items.Add(TextBox2.Text)   'en states
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        Me.Close()
    End Sub

    Private Sub AddLine(ByVal file As String, ByVal text As String)
        Dim w As New System.IO.StreamWriter(savepath & file, True)
        w.WriteLine(text)
        w.Close()
    End Sub

End Class
