''' <summary>
''' Checks the link list: each link added through Add lands in a row of urllist, with the name in
''' txtNb and the address in txtN, and on a tile of the home page, picN and lblN inside pnlbg.
''' Removing rows, clearing all and filling all 18 rows switch rows, tiles and the add controls on
''' and off. Each test runs in OnNewThread, so it gets fresh default forms.
''' </summary>
Public Class LinkListTests
    Inherits ProgramTest

    <Fact>
    Sub AddPutsLinksInTheListAndOnTheirTiles()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        Add("News", "http://news.example")
                        Home.btnlist.PerformClick()
                        Assert.True(List.Visible)
                        Assert.Equal("Mail", List.txt1b.Text)
                        Assert.Equal("http://mail.example", List.txt1.Text)
                        Assert.True(List.txt1b.Enabled)
                        Assert.Equal("News", List.txt2b.Text)
                        Assert.Equal("http://news.example", List.txt2.Text)
                        Assert.True(List.txt2.Enabled)
                        Assert.False(List.txt3b.Enabled)
                        ' Row 1 shows on tile 3 and row 2 on tile 4, so tiles are not numbered
                        ' like rows.
                        Assert.True(Home.pic3.Visible And Home.lbl3.Visible And Home.pic4.Visible And Home.lbl4.Visible)
                        Assert.Equal("Mail", Home.lbl3.Text)
                        Assert.Equal("News", Home.lbl4.Text)
                        ' Editing a name in the list renames its tile at once.
                        List.txt2b.Text = "Papers"
                        Assert.Equal("Papers", Home.lbl4.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub FullListLocksAddAndRemovingARowReopensIt()
        OnNewThread(Sub()
                        Start()
                        For row As Integer = 1 To 18
                            Add("Site" & row, "http://site" & row & ".example")
                        Next
                        ' txtall reads "all" once every row is filled and "not all" otherwise, and
                        ' a full list switches off the add controls.
                        Assert.Equal("all", Home.txtall.Text)
                        Assert.False(Home.btnadd.Enabled Or Home.cbourl.Enabled Or Home.txtname.Enabled)
                        Assert.True(Home.pic18.Visible And Home.lbl13.Visible)

                        ' PictureBox has no PerformClick, so Click calls the protected OnClick by
                        ' reflection.
                        Click(List.pic2)
                        Click(List.pic17)
                        Assert.Equal("", List.txt2b.Text & List.txt2.Text & List.txt17b.Text & List.txt17.Text)
                        Assert.False(List.txt2b.Enabled Or List.txt2.Enabled Or List.txt17b.Enabled Or List.txt17.Enabled)
                        Assert.False(List.pic2.Visible Or List.pic17.Visible)
                        ' Row 2 belongs to tile 4 and row 17 to tile 13.
                        Assert.False(Home.pic4.Visible Or Home.lbl4.Visible Or Home.pic13.Visible Or Home.lbl13.Visible)
                        Assert.Equal("not all", Home.txtall.Text)
                        Assert.True(Home.btnadd.Enabled And Home.cbourl.Enabled And Home.txtname.Enabled)

                        ' A new link takes the first empty row, not the end, and the list stays
                        ' "not all" while row 17 is empty.
                        Add("Again", "http://again.example")
                        Assert.Equal("Again", List.txt2b.Text)
                        Assert.True(List.txt2b.Enabled And Home.pic4.Visible)
                        Assert.Equal("not all", Home.txtall.Text)
                        ' This fills the last gap, whose tile is 13, so the list is full again.
                        Add("Last", "http://last.example")
                        Assert.Equal("Last", Home.lbl13.Text)
                        Assert.Equal("all", Home.txtall.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub ClearAllEmptiesEveryRowAndHidesEveryTile()
        OnNewThread(Sub()
                        Start()
                        Add("Mail", "http://mail.example")
                        Add("News", "http://news.example")
                        Click(List.picclear)
                        For row As Integer = 1 To 18
                            ' Rows and tiles are looked up by name, and tiles are children of
                            ' pnlbg, not of the form.
                            Assert.Equal("", List.Controls("txt" & row & "b").Text & List.Controls("txt" & row).Text)
                            Assert.False(List.Controls("txt" & row & "b").Enabled)
                            Assert.False(Home.pnlbg.Controls("pic" & row).Visible Or Home.pnlbg.Controls("lbl" & row).Visible)
                        Next
                    End Sub)
    End Sub
End Class
