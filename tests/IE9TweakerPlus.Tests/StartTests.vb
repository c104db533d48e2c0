''' <summary>
''' Checks program start. On a folder where it never ran, the program writes its webpage files,
''' empty Settings.txt and Links.txt, and default choices. On a later start it reads both files back
''' into the forms. The last test runs startup.Main itself and closes the form with a timer so Main
''' returns.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Sub FirstStartCreatesWebpageFilesAndDefaults()
        OnNewThread(Sub()
                        Start()
                        For Each name As String In {"\Webpage Files\icon.png", "\Webpage Files\searchbutton.png", "\Webpage Files\underlay.png", "\Webpage Files\logo.png", "\Webpage Files\wallpapers\HMBG.jpg"}
                            Assert.True(File.Exists(InProgram(name)), name)
                        Next
                        Assert.Equal("", File.ReadAllText(InProgram("\Settings.txt")))
                        Assert.Equal("", File.ReadAllText(InProgram("\Webpage Files\Links.txt")))
                        Assert.True(Home.chklogo.Checked)
                        Assert.Equal("Arial", Home.cbofonts.Text)
                        Assert.Equal("14", Home.cbofontsize.Text)
                        Assert.Equal("not all", Home.txtall.Text)
                        Assert.Equal(InProgram("\Webpage Files\wallpapers\HMBG.jpg"), Home.txtbgimage.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub SecondStartLoadsSavedSettingsAndLinks()
        ' This first run creates Webpage Files, so writing Links.txt below does not fail for a
        ' missing folder.
        OnNewThread(AddressOf Start)
        ' The file has thirteen lines, the count the program itself saves.
        File.WriteAllLines(InProgram("\Settings.txt"), {"True", "True", "True", "Blue", "False", InProgram("\Webpage Files\wallpapers\HMBG.jpg"), "Verdana", "18", "Red", "Google", "Above Links", "True", "not all"})
        ' Each link takes two lines, name then address.
        File.WriteAllLines(InProgram("\Webpage Files\Links.txt"), {"Mail", "http://mail.example", "News", "http://news.example"})
        ' A new thread means new default forms, so this start reads the files afresh.
        OnNewThread(Sub()
                        Start()
                        Assert.True(Home.chknewindow.Checked)
                        Assert.True(Home.optbgcolor.Checked)
                        Assert.Equal("Blue", Home.cbobgcolor.Text)
                        Assert.Equal("Verdana", Home.cbofonts.Text)
                        Assert.Equal("18", Home.cbofontsize.Text)
                        Assert.Equal("Mail", List.txt1b.Text)
                        Assert.Equal("http://mail.example", List.txt1.Text)
                        Assert.Equal("News", List.txt2b.Text)
                        Assert.Equal("http://news.example", List.txt2.Text)
                        Assert.True(Home.lbl3.Visible)
                        Assert.Equal("Mail", Home.lbl3.Text)
                        Assert.True(Home.lbl4.Visible)
                        Assert.Equal("News", Home.lbl4.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub MainShowsTheFormUntilCloseHidesIt()
        ' CreateSubKey opens or makes the key, so Main runs with it present.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\Main").Close()
        OnNewThread(Sub()
                        ' The forms timer ticks on Main's message loop and stops itself so close
                        ' is clicked once.
                        Dim closer As New Timer()
                        closer.Interval = 200
                        AddHandler closer.Tick, Sub()
                                                    closer.Stop()
                                                    Home.btnclose.PerformClick()
                                                End Sub
                        closer.Start()
                        startup.Main()
                        ' Closing hides the form, and Main returns with all thirteen settings
                        ' saved.
                        Assert.False(Home.Visible)
                        Assert.Equal(13, File.ReadAllLines(InProgram("\Settings.txt")).Length)
                    End Sub)
    End Sub
End Class
