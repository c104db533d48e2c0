Imports Microsoft.Win32

''' <summary>
''' Each test body runs inside OnNewThread after Start, and reaches the program's form through Home.
''' </summary>
Public Class BackgroundAndCloseTests
    Inherits ProgramTest

    <Fact>
    Sub TypedPathOrAddressLoadsThePreview()
        OnNewThread(Sub()
                        Start()
                        Dim picture As String = InProgram("\Webpage Files\sky.jpg")
                        ' The picture is a copy of whatever image file the path box names after
                        ' start-up, so the test needs no image of its own.
                        File.Copy(Home.txtbgimage.Text, picture)
                        ' The preview is cleared before each change, so the NotNull checks prove
                        ' that changing the text loaded the image again.
                        Home.pnlbg.BackgroundImage = Nothing
                        Home.txtbgimage.Text = picture
                        ' The file sits directly in Webpage Files, yet the expected file text
                        ' names it under Wallpapers.
                        Assert.Equal("Wallpapers\sky.jpg", Home.txtfileimage.Text)
                        Assert.NotNull(Home.pnlbg.BackgroundImage)

                        Dim address As String = Serve(File.ReadAllBytes(picture)) & "sky.jpg"
                        Home.pnlbg.BackgroundImage = Nothing
                        Home.txtbgimage.Text = address
                        ' For a web address, the same text goes into txtbackground and the file
                        ' box is emptied.
                        Assert.Equal(address, Home.txtbackground.Text)
                        Assert.Equal("", Home.txtfileimage.Text)
                        Assert.NotNull(Home.pnlbg.BackgroundImage)
                    End Sub)
    End Sub

    <Fact>
    Sub FailedDownloadGivesTheFallbackAddress()
        OnNewThread(Sub()
                        Start()
                        ' The server is given zero bytes, so nothing usable can be downloaded from
                        ' it.
                        Dim address As String = Serve(New Byte() {})
                        Home.txtbgimage.Text = address & "missing.jpg"
                        ' After a failed download, both boxes end up holding the same fallback
                        ' address.
                        Assert.Equal("http://images.example/wallpapers/appimage.png", Home.txtbgimage.Text)
                        Assert.Equal("http://images.example/wallpapers/appimage.png", Home.txtbackground.Text)

                        ' Switching the served address to https also ends on the fallback.
                        Home.txtbgimage.Text = address.Replace("http://", "https://") & "sky.jpg"
                        Assert.Equal("http://images.example/wallpapers/appimage.png", Home.txtbgimage.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub ImageOptionAgainLocksTheColourAndTakesAnEmptyBox()
        OnNewThread(Sub()
                        Start()
                        Home.optbgcolor.Checked = True
                        ' Selecting the image option again with an empty path must not throw, and
                        ' it must still disable the colour box.
                        Home.txtbgimage.Text = ""
                        Home.optbgimage.Checked = True
                        Assert.False(Home.cbobgcolor.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Sub CloseAndClosingTheWindowSaveTheWork()
        ' Under Mono, closing one handle of a key leaves the others reading old values, so each
        ' read and write opens the key anew, as the program does.
        Dim main As String = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main"
        ' browsers opens this key with OpenSubKey, which returns Nothing when the key is missing,
        ' so the key is created first and its handle released.
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\Main").Close()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        Home.chknewindow.Checked = True
                        Home.cbosearchbox.Text = "Bing"
                        Home.cbosearchposition.Text = "Above Links"
                        ' Thirteen values in the order loadsettings reads them: new window and the
                        ' search choices come from the lines above, and the rest are the defaults.
                        Dim settings As String() = {"True", "True", "False", "White", "True", InProgram("\Webpage Files\wallpapers\HMBG.jpg"), "Arial", "14", "Black", "Bing", "Above Links", "True", "not all"}
                        Dim links As New List(Of String) From {"Mail", "http://mail.example"}
                        ' One added pair plus 34 empty lines for slots 2 to 18 gives 36 lines,
                        ' which is two lines for each of the eighteen slots.
                        links.AddRange(Linq.Enumerable.Repeat("", 34))
                        ' The same checks run once for the button and once for the window's close,
                        ' since Closing calls the button's handler.
                        For Each closing As Action In {Sub() Home.btnclose.PerformClick(), Sub() Home.Close()}
                            ' The start page and both files are reset before each pass, so the
                            ' asserts prove that this pass wrote them.
                            Registry.SetValue(main, "Start Page", "about:blank")
                            File.Delete(InProgram("\Settings.txt"))
                            File.Delete(InProgram("\Webpage Files\Links.txt"))
                            Home.Show()
                            closing()
                            Assert.Equal(settings, File.ReadAllLines(InProgram("\Settings.txt")))
                            Assert.Equal(links, File.ReadAllLines(InProgram("\Webpage Files\Links.txt")))
                            Assert.Equal(InProgram("\Webpage Files\Homepage.htm"), Registry.GetValue(main, "Start Page", Nothing))
                            ' The form must end hidden but not disposed, because Closing cancels
                            ' the close.
                            Assert.False(Home.Visible Or Home.IsDisposed)
                        Next
                    End Sub)
    End Sub
End Class
