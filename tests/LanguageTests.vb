''' <summary>
''' Checks that the language button switches captions, layout direction, status text and station
''' details between Arabic and English in both directions. It covers the main form, the add dialog
''' and the about box, and checks that the about box shows the program details in each language. The
''' choice must be saved in settings, so a main form started afterwards opens in it.
''' </summary>
Public Class LanguageTests
    Inherits FormTest

    ''' <summary>
    ''' Opens the about box with its button and reads its five fields in order. OK closes the box,
    ''' so the click returns.
    ''' </summary>
    Private Function ShowAbout(ByVal form As Form1) As String()
        Dim shown As String() = Nothing
        ClickWithDialog(form.Button3, Sub(dialog As Form)
            Dim about As AboutBox1 = dialog
            shown = {about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text}
            about.OKButton.PerformClick()
        End Sub)
        Return shown
    End Function

    <Fact>
    Public Sub AboutShowsProgramInformationInEachLanguage()
        Dim form As Form1 = Start()
        Dim arabic As String() = ShowAbout(form)
        ' Only the first four fields are compared exactly. The description is checked by what it
        ' contains.
        Assert.Equal({"Radio Smart", "الإصدار 1.0.0.0", "Copyright © Sami Khaled Nasser", "Sami Khaled Nasser"}, arabic.Take(4))
        Assert.Contains("من تصميم: سامي خالد ناصر", arabic(4))
        ' Starting from Arabic, one click on the toggle switches to English.
        form.Button10.PerformClick()
        Dim english As String() = ShowAbout(form)
        Assert.Equal("Version 1.0.0.0", english(1))
        Assert.StartsWith("Radio Smart holds many Arab radio stations", english(4))
    End Sub

    <Fact>
    Public Sub SwitchLanguageBothWays()
        Dim form As Form1 = Start()
        ' The default Form2 and AboutBox1 instances are checked without being shown, so the switch
        ' must update them too.
        Dim f2 As Form2 = Radio_Smart.My.MyProject.Forms.Form2
        Dim about As AboutBox1 = Radio_Smart.My.MyProject.Forms.AboutBox1
        ' Selecting the first station fills Label3, so its text can be compared in both languages.
        form.ListBox1.SelectedIndex = 0
        ' Label2 starts with the Arabic not-available text so that its translation can be seen.
        form.Label2.Text = NotAvailable
        form.Button10.PerformClick()
        Assert.Equal({"Stop", "Play", "About Radio Smart", "Minimize to Tray", "Exit", "Add", "Restore", "Update Lists", English},
                     {form.Button1.Text, form.Button2.Text, form.Button3.Text, form.Button4.Text, form.Button5.Text, form.Button6.Text, form.Button9.Text, form.Button11.Text, form.Button10.Text})
        Assert.Equal({":Station Name", ":Country", ":Play URL", ":Official Website", "Add", "Cancel", "OK"},
                     {f2.Label1.Text, f2.Label2.Text, f2.Label3.Text, f2.Label4.Text, f2.Button6.Text, f2.Button1.Text, about.OKButton.Text})
        Assert.Equal(RightToLeft.No, f2.RightToLeft)
        Assert.Equal(RightToLeft.No, about.RightToLeft)
        Assert.Equal(RightToLeft.No, form.Label3.RightToLeft)
        Assert.False(form.ListBox1.Visible)
        Assert.True(form.ListBox5.Visible)
        Assert.Equal("The station is not available now • Try again later", form.Label2.Text)
        Assert.Equal("Nile Radio" & vbLf & vbLf & "Country: Egypt", form.Label3.Text)
        Assert.Equal(English, Radio_Smart.My.MySettings.Default.language)
        ' A main form started now must read the saved English choice.
        Assert.Equal("Stop", Start().Button1.Text)

        form.Button10.PerformClick()
        Assert.Equal({"توقف", "إغلاق البرنامج", "تحديث الإذاعات", "Switch to English", "كتم الصوت"},
                     {form.Button1.Text, form.Button5.Text, form.Button11.Text, form.Button10.Text, form.CheckBox1.Text})
        Assert.Equal({"اسم الإذاعة:", "إلغاء الأمر", "موافق"}, {f2.Label1.Text, f2.Button1.Text, about.OKButton.Text})
        Assert.Equal(RightToLeft.Yes, f2.RightToLeft)
        Assert.True(about.RightToLeftLayout)
        Assert.True(form.ListBox1.Visible)
        Assert.False(form.ListBox5.Visible)
        Assert.Equal(NotAvailable, form.Label2.Text)
        Assert.Equal("إذاعة النيل" & vbLf & vbLf & "الدولة: مصر", form.Label3.Text)
        Assert.Equal("Switch to English", Radio_Smart.My.MySettings.Default.language)
    End Sub
End Class
