Imports System.IO
Imports System.Net
Public Class Form1

    Const filenames As String = "C:\Program Files\Radio Smart\data\files.txt"
    Const url As String = "http://lists.example/data/"
    Const savepath As String = "C:\Program Files\Radio Smart\data\"
    Dim w1, n1, n2, n3, n4, w2, w3, w4, w5, w6 As StreamWriter
    Dim r1, m1, m2, m3, m4, m5, m6, r2, r3, r4, r5, r6 As StreamReader
    Dim link As String

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        My.Settings.Save()
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        smartw.Ctlcontrols.stop()
        Button1.Enabled = False
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        smartw.Ctlcontrols.play()
        Button2.Enabled = False
        Button1.Enabled = True
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        CheckBox1.Checked = False
        smartw.settings.volume = TrackBar1.Value
        Label6.Text = TrackBar1.Value & "%"
        My.Settings.MyValue = TrackBar1.Value
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ListBox2.SelectedIndex = ListBox1.SelectedIndex
        ListBox3.SelectedIndex = ListBox1.SelectedIndex
        ListBox4.SelectedIndex = ListBox1.SelectedIndex
        ListBox6.SelectedIndex = ListBox1.SelectedIndex
        ListBox5.SelectedIndex = ListBox1.SelectedIndex
        LinkLabel1.Visible = True
        smartw.URL = ListBox2.SelectedItem
        link = ListBox4.SelectedItem
        If Button10.Text = "التبديل إلى العربية" Then
            Label3.Text = ListBox5.SelectedItem & Chr(10) & Chr(10) & "Country: " & ListBox6.SelectedItem
        Else
            Label3.Text = ListBox1.SelectedItem & Chr(10) & Chr(10) & "الدولة: " & ListBox3.SelectedItem
        End If
    End Sub

    Private Sub smartw_StatusChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smartw.StatusChange
        If smartw.status = "Ready" Then
            If Button10.Text = "التبديل إلى العربية" Then
                Label2.Text = "The station is not available now • Try again later"
            Else
                Label2.Text = "الإذاعة غير متوفرة حاليا • حاول في وقت آخر"
            End If
        Else
            Label2.Text = smartw.status
        End If
    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        Me.Visible = True
        NotifyIcon1.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Visible = False
        If Button10.Text = "التبديل إلى العربية" Then
            NotifyIcon1.Text = "Radio Smart - " & ListBox5.SelectedItem
        Else
            NotifyIcon1.Text = "Radio Smart - " & ListBox1.SelectedItem
        End If
        NotifyIcon1.Visible = True
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form2.ShowDialog(Me)
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TrackBar1.Value = My.Settings.MyValue
        smartw.settings.volume = TrackBar1.Value
        If Button10.Text = "التبديل إلى العربية" Then
            Button1.Text = "Stop"
            Button2.Text = "Play"
            Button3.Text = "About Radio Smart"
            Button4.Text = "Minimize to Tray"
            Button5.Text = "Exit"
            Button6.Text = "Add"
            Button9.Text = "Restore"
            Button11.Text = "Update Lists"
            Label1.Text = "Listen to the Best Arab Radio Stations"
            CheckBox1.Text = "Mute Sound"
            LinkLabel1.Text = "The Station's Official website"
            CheckBox1.RightToLeft = Windows.Forms.RightToLeft.No
            Label3.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.RightToLeftLayout = False
            Form2.Label1.Text = ":Station Name"
            Form2.Label2.Text = ":Country"
            Form2.Label3.Text = ":Play URL"
            Form2.Label4.Text = ":Official Website"
            Form2.TextBox1.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.TextBox2.RightToLeft = Windows.Forms.RightToLeft.No
            AboutBox1.RightToLeft = Windows.Forms.RightToLeft.No
            AboutBox1.RightToLeftLayout = False
            Form2.Button6.Text = "Add"
            Form2.Button1.Text = "Cancel"
            AboutBox1.OKButton.Text = "OK"
            ListBox1.Visible = False
            ListBox5.Visible = True
            AboutBox1.LabelProductName.Text = My.Application.Info.ProductName
            AboutBox1.LabelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
            AboutBox1.LabelCopyright.Text = My.Application.Info.Copyright
            AboutBox1.LabelCompanyName.Text = My.Application.Info.CompanyName
            AboutBox1.TextBoxDescription.Text = My.Application.Info.Description
        Else
            Button1.Text = "توقف"
            Button2.Text = "تشغيل"
            Button3.Text = "عن البرنامج"
            Button4.Text = "تصغير بجانب الساعة"
            Button5.Text = "إغلاق البرنامج"
            Button6.Text = "إضافة"
            Button9.Text = "استعادة"
            Button11.Text = "تحديث الإذاعات"
            Label1.Text = "متعة الاستماع إلى أفضل الإذاعات العربية"
            CheckBox1.Text = "كتم الصوت"
            LinkLabel1.Text = "اضغط هنا لزيارة موقع الإذاعة على الإنترنت"
            CheckBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            Label3.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.Label1.Text = "اسم الإذاعة:"
            Form2.Label2.Text = "الدولة:"
            Form2.Label3.Text = "رابط الإذاعة:"
            Form2.Label4.Text = "موقع الإذاعة:"
            Form2.Button6.Text = "إضافة"
            Form2.Button1.Text = "إلغاء الأمر"
            AboutBox1.OKButton.Text = "موافق"
            Form2.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.TextBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.TextBox2.RightToLeft = Windows.Forms.RightToLeft.Yes
            AboutBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            AboutBox1.RightToLeftLayout = True
            Form2.RightToLeftLayout = True
            ListBox1.Visible = True
            ListBox5.Visible = False
            AboutBox1.LabelProductName.Text = My.Application.Info.ProductName
            AboutBox1.LabelVersion.Text = System.String.Format("الإصدار {0}", My.Application.Info.Version.ToString)
            AboutBox1.LabelCopyright.Text = My.Application.Info.Copyright
            AboutBox1.LabelCompanyName.Text = My.Application.Info.CompanyName
            AboutBox1.TextBoxDescription.Text = "راديو سمارت يحتوي على العديد من الإذاعات العربية التي يمكن الاستماع إليها بمجرد اختيارها." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & " من تصميم: سامي خالد ناصر"
        End If

        Label6.Text = TrackBar1.Value & "%"
        r1 = New StreamReader("C:\Program Files\Radio Smart\data\names.smr")         'التبديل
        r2 = New StreamReader("C:\Program Files\Radio Smart\data\urls.smr")           'ثابتة
        r3 = New StreamReader("C:\Program Files\Radio Smart\data\states.smr")        'التبديل
        r4 = New StreamReader("C:\Program Files\Radio Smart\data\links.smr")          'ثابتة
        r5 = New StreamReader("C:\Program Files\Radio Smart\data\ennames.smr")     'التبديل
        r6 = New StreamReader("C:\Program Files\Radio Smart\data\enstates.smr")    'التبديل

        m1 = New StreamReader("C:\Program Files\Radio Smart\data\newnames.smr")    'التبديل
        m2 = New StreamReader("C:\Program Files\Radio Smart\data\newstates.smr")   'التبديل
        m3 = New StreamReader("C:\Program Files\Radio Smart\data\newurls.smr")    'ثابتة
        m4 = New StreamReader("C:\Program Files\Radio Smart\data\newlinks.smr")    'ثابتة
        m5 = New StreamReader("C:\Program Files\Radio Smart\data\newnames.smr")     'التبديل
        m6 = New StreamReader("C:\Program Files\Radio Smart\data\newstates.smr")    'التبديل

        While r1.Peek > -1
            ListBox1.Items.Add(r1.ReadLine)   'name 
            ListBox2.Items.Add(r2.ReadLine)   'url
            ListBox3.Items.Add(r3.ReadLine)   'state
            ListBox4.Items.Add(r4.ReadLine)   'link
            ListBox5.Items.Add(r5.ReadLine)   'en names
            ListBox6.Items.Add(r6.ReadLine)   'en states
        End While

        Try
            While m1.Peek > -1
                ListBox1.Items.Add(m1.ReadLine)
                ListBox2.Items.Add(m3.ReadLine)
                ListBox5.Items.Add(m5.ReadLine)
                ListBox6.Items.Add(m6.ReadLine)
                ListBox3.Items.Add(m2.ReadLine)
                ListBox4.Items.Add(m4.ReadLine)
            End While
        Catch ex As Exception
        End Try

        r1.Close()
        r2.Close()
        r3.Close()
        r4.Close()
        r5.Close()
        r6.Close()
        m1.Close()
        m2.Close()
        m3.Close()
        m4.Close()
        m5.Close()
        m6.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ListBox5.Items.Clear()
        ListBox6.Items.Clear()
        w1 = New StreamWriter("C:\Program Files\Radio Smart\data\newnames.smr")
        w2 = New StreamWriter("C:\Program Files\Radio Smart\data\newurls.smr")
        w3 = New StreamWriter("C:\Program Files\Radio Smart\data\newstates.smr")
        w4 = New StreamWriter("C:\Program Files\Radio Smart\data\newlinks.smr")
        For i As Integer = 0 To ListBox1.Items.Count - 1
            w1.WriteLine(ListBox1.Items.Item(i))
            w2.WriteLine(ListBox2.Items.Item(i))
            w3.WriteLine(ListBox3.Items.Item(i))
            w4.WriteLine(ListBox4.Items.Item(i))
        Next
        r1 = New StreamReader("C:\Program Files\Radio Smart\data\names.smr")
        r2 = New StreamReader("C:\Program Files\Radio Smart\data\urls.smr")
        r3 = New StreamReader("C:\Program Files\Radio Smart\data\states.smr")
        r4 = New StreamReader("C:\Program Files\Radio Smart\data\links.smr")
        r5 = New StreamReader("C:\Program Files\Radio Smart\data\ennames.smr")
        r6 = New StreamReader("C:\Program Files\Radio Smart\data\enstates.smr")
        While r1.Peek > -1
            ListBox1.Items.Add(r1.ReadLine)   'name 
            ListBox2.Items.Add(r2.ReadLine)   'url
            ListBox3.Items.Add(r3.ReadLine)   'state
            ListBox4.Items.Add(r4.ReadLine)   'link      
            ListBox5.Items.Add(r5.ReadLine)   'en names
            ListBox6.Items.Add(r6.ReadLine)   'en states
        End While
        w1.Close()
        w2.Close()
        w3.Close()
        w4.Close()
        r1.Close()
        r2.Close()
        r3.Close()
        r4.Close()
        r5.Close()
        r6.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            smartw.settings.mute = True
        Else
            smartw.settings.mute = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AboutBox1.ShowDialog(Me)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim target As Uri = Nothing
        If TryGetWebUri(link, target) OrElse TryGetWebUri("http://" & link, target) Then
            System.Diagnostics.Process.Start(target.AbsoluteUri)
        End If
    End Sub

    Private Function TryGetWebUri(ByVal value As String, ByRef result As Uri) As Boolean
        If Not Uri.TryCreate(value, UriKind.Absolute, result) Then Return False
        Return result.Scheme = Uri.UriSchemeHttp OrElse result.Scheme = Uri.UriSchemeHttps
    End Function

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        ListBox1.SelectedIndex = ListBox5.SelectedIndex
        ListBox6.SelectedIndex = ListBox1.SelectedIndex
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Button10.Text = "Switch to English" Then
            Button1.Text = "Stop"
            Button2.Text = "Play"
            Button3.Text = "About Radio Smart"
            Button4.Text = "Minimize to Tray"
            Button5.Text = "Exit"
            Button6.Text = "Add"
            Button9.Text = "Restore"
            Button11.Text = "Update Lists"
            Button10.Text = "التبديل إلى العربية"
            Label1.Text = "Listen to the Best Arab Radio Stations"
            CheckBox1.Text = "Mute Sound"
            LinkLabel1.Text = "The Station's Official website"
            CheckBox1.RightToLeft = Windows.Forms.RightToLeft.No
            Label3.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.RightToLeftLayout = False
            Form2.Label1.Text = ":Station Name"
            Form2.Label2.Text = ":Country"
            Form2.Label3.Text = ":Play URL"
            Form2.Label4.Text = ":Official Website"
            Form2.TextBox1.RightToLeft = Windows.Forms.RightToLeft.No
            Form2.TextBox2.RightToLeft = Windows.Forms.RightToLeft.No
            AboutBox1.RightToLeft = Windows.Forms.RightToLeft.No
            AboutBox1.RightToLeftLayout = False
            Form2.Button6.Text = "Add"
            Form2.Button1.Text = "Cancel"
            AboutBox1.OKButton.Text = "OK"
            ListBox1.Visible = False
            ListBox5.Visible = True
            AboutBox1.LabelProductName.Text = My.Application.Info.ProductName
            AboutBox1.LabelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
            AboutBox1.LabelCopyright.Text = My.Application.Info.Copyright
            AboutBox1.LabelCompanyName.Text = My.Application.Info.CompanyName
            AboutBox1.TextBoxDescription.Text = My.Application.Info.Description
        Else
            Button1.Text = "توقف"
            Button2.Text = "تشغيل"
            Button3.Text = "عن البرنامج"
            Button4.Text = "تصغير بجانب الساعة"
            Button5.Text = "إغلاق البرنامج"
            Button6.Text = "إضافة"
            Button9.Text = "استعادة"
            Button11.Text = "تحديث الإذاعات"
            Button10.Text = "Switch to English"
            Label1.Text = "متعة الاستماع إلى أفضل الإذاعات العربية"
            CheckBox1.Text = "كتم الصوت"
            LinkLabel1.Text = "اضغط هنا لزيارة موقع الإذاعة على الإنترنت"
            CheckBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            Label3.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.Label1.Text = "اسم الإذاعة:"
            Form2.Label2.Text = "الدولة:"
            Form2.Label3.Text = "رابط الإذاعة:"
            Form2.Label4.Text = "موقع الإذاعة:"
            Form2.Button6.Text = "إضافة"
            Form2.Button1.Text = "إلغاء الأمر"
            AboutBox1.OKButton.Text = "موافق"
            Form2.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.TextBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            Form2.TextBox2.RightToLeft = Windows.Forms.RightToLeft.Yes
            AboutBox1.RightToLeft = Windows.Forms.RightToLeft.Yes
            AboutBox1.RightToLeftLayout = True
            Form2.RightToLeftLayout = True
            ListBox1.Visible = True
            ListBox5.Visible = False
            AboutBox1.LabelProductName.Text = My.Application.Info.ProductName
            AboutBox1.LabelVersion.Text = System.String.Format("الإصدار {0}", My.Application.Info.Version.ToString)
            AboutBox1.LabelCopyright.Text = My.Application.Info.Copyright
            AboutBox1.LabelCompanyName.Text = My.Application.Info.CompanyName
            AboutBox1.TextBoxDescription.Text = "راديو سمارت يحتوي على العديد من الإذاعات العربية التي يمكن الاستماع إليها بمجرد اختيارها." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & " من تصميم: سامي خالد ناصر"
        End If

        If Label2.Text = "The station is not available now • Try again later" Then
            Label2.Text = "الإذاعة غير متوفرة حاليا • حاول في وقت آخر"
        ElseIf Label2.Text = "الإذاعة غير متوفرة حاليا • حاول في وقت آخر" Then
            Label2.Text = "The station is not available now • Try again later"
        End If

        If Label3.Text = ListBox5.SelectedItem & Chr(10) & Chr(10) & "Country: " & ListBox6.SelectedItem Then
            Label3.Text = ListBox1.SelectedItem & Chr(10) & Chr(10) & "الدولة: " & ListBox3.SelectedItem
        ElseIf Label3.Text = ListBox1.SelectedItem & Chr(10) & Chr(10) & "الدولة: " & ListBox3.SelectedItem Then
            Label3.Text = ListBox5.SelectedItem & Chr(10) & Chr(10) & "Country: " & ListBox6.SelectedItem
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Button10.Text = "Switch to English" Then
            Button11.Text = "جاري التحديث"
        Else
            Button11.Text = "Updating..."
        End If
        Button11.Enabled = False

        Dim reader As New StreamReader(filenames)     'reading from text file
        Dim text As String
        text = reader.ReadLine

        While text IsNot Nothing
            Dim reqstr As System.Net.WebRequest              ' create a new request Object
            Dim resStream As IO.Stream
            Try
                reqstr = WebRequest.Create(url & text)             'assign a url to it
                resStream = reqstr.GetResponse.GetResponseStream      'getting a reply stream
            Catch ex As Exception
                If Dir(savepath & "tmp*.smr") <> "" Then Kill(savepath & "tmp*.smr")    'remove the lists downloaded before the failure
                If Button10.Text = "Switch to English" Then
                    MsgBox("تعذر التحديث • حاول في وقت آخر", MsgBoxStyle.MsgBoxRtlReading, "تحديث")
                Else
                    MsgBox("Lists could not be updated • Try again later", , "Update")
                End If
                GoTo q
            End Try
            Dim bw As New BinaryWriter(New FileStream(savepath & text, FileMode.OpenOrCreate))  'prepara filestream
            Dim buffer(4096) As Byte
            Dim count As Integer = resStream.Read(buffer, 0, 4096)
            While count > 0
                bw.Write(buffer, 0, count)
                count = resStream.Read(buffer, 0, 4096)
            End While
            resStream.Close()                  'clean up
            bw.Close()
            text = reader.ReadLine
        End While

        If Button10.Text = "Switch to English" Then
            MsgBox("تم التحديث بنجاح", MsgBoxStyle.MsgBoxRtlReading, "تحديث")
            Button11.Text = "تحديث الإذاعات"
        Else
            MsgBox("Lists updated successfully", , "Update")
            Button11.Text = "Update Lists"
        End If

        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ListBox5.Items.Clear()
        ListBox6.Items.Clear()
        r1 = New StreamReader("C:\Program Files\Radio Smart\data\tmpnames.smr")         'التبديل
        r2 = New StreamReader("C:\Program Files\Radio Smart\data\tmpurls.smr")           'ثابتة
        r3 = New StreamReader("C:\Program Files\Radio Smart\data\tmpstates.smr")        'التبديل
        r4 = New StreamReader("C:\Program Files\Radio Smart\data\tmplinks.smr")          'ثابتة
        r5 = New StreamReader("C:\Program Files\Radio Smart\data\tmpennames.smr")     'التبديل
        r6 = New StreamReader("C:\Program Files\Radio Smart\data\tmpenstates.smr")    'التبديل
        While r1.Peek > -1
            ListBox1.Items.Add(r1.ReadLine)   'name 
            ListBox2.Items.Add(r2.ReadLine)   'url
            ListBox3.Items.Add(r3.ReadLine)   'state
            ListBox4.Items.Add(r4.ReadLine)   'link
            ListBox5.Items.Add(r5.ReadLine)   'en
            ListBox6.Items.Add(r6.ReadLine)   'en
        End While
        w1 = New StreamWriter("C:\Program Files\Radio Smart\data\names.smr")
        w2 = New StreamWriter("C:\Program Files\Radio Smart\data\urls.smr")
        w3 = New StreamWriter("C:\Program Files\Radio Smart\data\states.smr")
        w4 = New StreamWriter("C:\Program Files\Radio Smart\data\links.smr")
        w5 = New StreamWriter("C:\Program Files\Radio Smart\data\ennames.smr")
        w6 = New StreamWriter("C:\Program Files\Radio Smart\data\enstates.smr")
        For i As Integer = 0 To ListBox1.Items.Count - 1
            w1.WriteLine(ListBox1.Items.Item(i))
            w2.WriteLine(ListBox2.Items.Item(i))
            w3.WriteLine(ListBox3.Items.Item(i))
            w4.WriteLine(ListBox4.Items.Item(i))
            w5.WriteLine(ListBox5.Items.Item(i))
            w6.WriteLine(ListBox6.Items.Item(i))
        Next

        m1 = New StreamReader("C:\Program Files\Radio Smart\data\newnames.smr")
        m2 = New StreamReader("C:\Program Files\Radio Smart\data\newstates.smr")
        m3 = New StreamReader("C:\Program Files\Radio Smart\data\newurls.smr")
        m4 = New StreamReader("C:\Program Files\Radio Smart\data\newlinks.smr")
        m5 = New StreamReader("C:\Program Files\Radio Smart\data\newnames.smr")
        m6 = New StreamReader("C:\Program Files\Radio Smart\data\newstates.smr")

        While m1.Peek > -1
            Try
                ListBox1.Items.Add(m1.ReadLine)
                ListBox2.Items.Add(m3.ReadLine)
                ListBox3.Items.Add(m2.ReadLine)
                ListBox4.Items.Add(m4.ReadLine)
                ListBox5.Items.Add(m5.ReadLine)
                ListBox6.Items.Add(m6.ReadLine)
            Catch ex As Exception
            End Try
        End While

        w1.Close()
        w2.Close()
        w3.Close()
        w4.Close()
        w5.Close()
        w6.Close()
        r1.Close()
        r2.Close()
        r3.Close()
        r4.Close()
        r5.Close()
        r6.Close()
        m1.Close()
        m2.Close()
        m3.Close()
        m4.Close()
        m5.Close()
        m6.Close()
        Kill("C:\Program Files\Radio Smart\data\tmpnames.smr")
        Kill("C:\Program Files\Radio Smart\data\tmpstates.smr")
        Kill("C:\Program Files\Radio Smart\data\tmpurls.smr")
        Kill("C:\Program Files\Radio Smart\data\tmplinks.smr")
        Kill("C:\Program Files\Radio Smart\data\tmpennames.smr")
        Kill("C:\Program Files\Radio Smart\data\tmpenstates.smr")
q:
        reader.Close()
        If Button10.Text = "Switch to English" Then
            Button11.Text = "تحديث الإذاعات"
        Else
            Button11.Text = "Update Lists"
        End If

        Button11.Enabled = True
    End Sub

End Class
