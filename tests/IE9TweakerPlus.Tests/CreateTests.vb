Public Class CreateTests
    Inherits ProgramTest

    <Fact>
    Sub CreateWritesTheHomepageWithTheGoodLinks()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        Add("Nowhere", "www.nowhere.example")
                        Add("News", "http://news.example")
                        Home.chknewindow.Checked = True
                        Home.optbgcolor.Checked = True
                        Home.cbobgcolor.Text = "Blue"
                        Home.cbofonts.Text = "Verdana"
                        Home.cbofontsize.Text = "18"
                        Home.cbofontcolor.Text = "Red"
                        Dim messages As List(Of String) = AnswerMessages()
                        Dim page As String = Create()
                        ' Blue becomes the hex 306EFF, Red becomes FF0000, and size 18 becomes
                        ' 18PX.
                        For Each part As String In {"http://mail.example", ">Mail<", "http://news.example", ">News<", "target=""_blank""", "BGColor=""306EFF""", "Verdana", "18PX", "FF0000"}
                            Assert.Contains(part, page)
                        Next
                        Assert.DoesNotContain("Nowhere", page)
                        Assert.Equal({"Make sure Nowhere address begins with http://"}, messages)
                    End Sub)
    End Sub

    <Fact>
    Sub ImageOptionWritesTheWallpaperCopyOrTheWebAddress()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        ' The default wallpaper appears as a path relative to Webpage Files.
                        Assert.Contains("<IMG SRC=""Wallpapers\HMBG.jpg""", Create())
                        Dim address As String = Serve(File.ReadAllBytes(Home.txtbgimage.Text)) & "sky.jpg"
                        Home.txtbgimage.Text = address
                        ' A web address is written into the image tag exactly as it was typed.
                        Assert.Contains("<IMG SRC=""" & address & """", Create())
                    End Sub)
    End Sub

    <Fact>
    Sub SearchBoxAndLogoFollowTheirOptions()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        Dim page As String = Create()
                        ' With the defaults of no search box and the logo checked, there is no
                        ' form and the logo image is present.
                        Assert.DoesNotContain("<FORM", page)
                        Assert.Contains("<IMG SRC=""logo.png""", page)

                        Home.cbosearchbox.Text = "Google"
                        Home.cbosearchposition.Text = "Above Links"
                        Home.chklogo.Checked = False
                        page = Create()
                        Assert.DoesNotContain("logo.png", page)
                        ' The form must come before the first link, and IndexOf returning -1 for a
                        ' missing form would fall outside the range.
                        Assert.InRange(page.IndexOf("<FORM ACTION=""http://www.google.com/search"""), 0, page.IndexOf("http://mail.example"))
                        Home.cbosearchposition.Text = "Below Links"
                        page = Create()
                        Assert.True(page.IndexOf("<FORM ACTION=""http://www.google.com/search""") > page.IndexOf("http://mail.example"))
                    End Sub)
    End Sub

    <Fact>
    Sub TilesGoSixToALine()
        OnNewThread(Sub()
                        Start()
                        For row As Integer = 1 To 7
                            Add("Site" & row, "http://site" & row & ".example")
                        Next
                        Dim tiles As String = Create()
                        ' Cutting the page at the first link skips any <BR> that comes before the
                        ' tiles.
                        tiles = tiles.Substring(tiles.IndexOf("http://site1.example"))
                        ' With seven links, the first break falls between the sixth and seventh,
                        ' so a line holds six tiles.
                        Assert.InRange(tiles.IndexOf("<BR>"), tiles.IndexOf("http://site6.example"), tiles.IndexOf("http://site7.example"))
                    End Sub)
    End Sub

    <Fact>
    Sub NoAddressWithHttpWritesNoPage()
        OnNewThread(Sub()
                        Start()
                        Add("Plain", "www.plain.example")
                        Add("Files", "ftp://files.example")
                        Dim messages As List(Of String) = AnswerMessages()
                        Home.btnapply.PerformClick()
                        ' Each refused address gives one message, and no page file is created.
                        Assert.Equal(2, messages.Count)
                        Assert.False(File.Exists(InProgram("\Webpage Files\Homepage.htm")))
                    End Sub)
    End Sub
End Class
