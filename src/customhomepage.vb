' Runs a form for designing a custom home page, where each handler updates a live preview (the
' panel pnlbg with its tiles, labels, search box and logo) and fills text boxes with the values
' the page needs, such as a target attribute, a BGColor attribute, a search address and a font
' color hex. The background goes through checkimagelocation for pictures and checkforcolors for
' colors. The two background option handlers switch between those paths by enabling one set of
' inputs and clearing the other. Links are added into the numbered boxes of the urllist form and
' mirrored onto preview tiles. savepage writes the chosen settings, one per line, to Settings.txt
' beside the program.
Imports System.IO
Imports System.Net

Partial Public Class customhomepage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the search box preview by the first visible row marker, checked in the order pic13,
    ''' pic7, pic1. For example, with pic13 hidden and pic7 shown, Top becomes 232. If none of the
    ''' three is visible, or the item is neither choice, the box stays where it was. "Above Links"
    ''' always gives Top 108, whatever tiles show. Left is 417 in every placed case, so only the
    ''' vertical position varies.
    ''' </summary>
    Private Sub cbosearchposition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbosearchposition.SelectedIndexChanged
        If cbosearchposition.SelectedItem = "Below Links" Then
            If pic13.Visible = True Then
                picsearch.Top = 178
                picsearch.Left = 417
            ElseIf pic13.Visible = False Then
                If pic7.Visible = True Then
                    picsearch.Top = 232
                    picsearch.Left = 417
                ElseIf pic7.Visible = False Then
                    If pic1.Visible = True Then
                        picsearch.Top = 286
                        picsearch.Left = 417
                    End If
                End If
            End If
        ElseIf cbosearchposition.SelectedItem = "Above Links" Then
            picsearch.Top = 108
            picsearch.Left = 417
        End If
    End Sub
    ''' <summary>
    ''' Any item other than "No SearchBox" shows the preview and lets its position be chosen.
    ''' txtsearch is set only for the three named search services, so choosing "No SearchBox" leaves
    ''' the previous address in the box.
    ''' </summary>
    Private Sub cbosearchbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbosearchbox.SelectedIndexChanged
        If cbosearchbox.SelectedItem = "No SearchBox" Then
            cbosearchposition.Enabled = False
            picsearch.Visible = False
        Else
            picsearch.Visible = True
            cbosearchposition.Enabled = True
        End If
        If cbosearchbox.SelectedItem = "Bing" Then
            txtsearch.Text = "http://www.bing.com/search"
        ElseIf cbosearchbox.SelectedItem = "Google" Then
            txtsearch.Text = "http://www.google.com/search"
        ElseIf cbosearchbox.SelectedItem = "Yahoo" Then
            txtsearch.Text = "http://www.search.yahoo.com/search"
        End If
    End Sub
    ''' <summary>
    ''' Branches on the Checked state of both background options rather than on the sender, so it
    ''' gives the same enabled state whichever option raised the event. Choosing an image disables
    ''' the color inputs and clears the color attribute. Choosing a color enables cbobgcolor before
    ''' calling checkforcolors, because checkforcolors writes nothing while that combo is disabled;
    ''' it then empties the web image address.
    ''' </summary>
    Private Sub optbgimage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optbgimage.CheckedChanged
        If optbgimage.Checked = True Then
            btnbrowse.Enabled = True
            txtbgcolor.Text = ""
            cbobgcolor.Enabled = False
            txtbgcolor.Enabled = False
        ElseIf optbgcolor.Checked = True Then
            cbobgcolor.Enabled = True
            checkforcolors()
            btnbrowse.Enabled = False
            txtbackground.Text = ""
            txtbackground.Enabled = False
            txtfileimage.Enabled = False
            txtbgcolor.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Mirrors optbgimage's handler, with one more step in the image branch: checkimagelocation
    ''' runs again, so the preview shows the picture named in txtbgimage instead of the plain color
    ''' that checkforcolors left on the panel.
    ''' </summary>
    Private Sub optbgcolor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optbgcolor.CheckedChanged
        If optbgimage.Checked = True Then
            btnbrowse.Enabled = True
            txtbgcolor.Text = ""
            checkimagelocation()
            cbobgcolor.Enabled = False
            txtbgcolor.Enabled = False
        ElseIf optbgcolor.Checked = True Then
            cbobgcolor.Enabled = True
            checkforcolors()
            btnbrowse.Enabled = False
            txtbackground.Text = ""
            txtbackground.Enabled = False
            txtfileimage.Enabled = False
            txtbgcolor.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Chr(34) is the double quote, so while checked the box holds target="_blank", the link
    ''' attribute that opens a link in a new window; unchecked, it holds nothing.
    ''' </summary>
    Private Sub chknewindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chknewindow.CheckedChanged
        If chknewindow.Checked = True Then
            txtnew.Text = "target=" & Chr(34) & "_blank" & Chr(34)
        ElseIf chknewindow.Checked = False Then
            txtnew.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Assigning each font combo's Text to its SelectedItem turns a name typed into the box into
    ''' the selected item when it matches one in the list. This happens before the link list form is
    ''' shown and urllist.checkurl runs.
    ''' </summary>
    Private Sub btnapply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnapply.Click
        cbofonts.SelectedItem = cbofonts.Text
        cbofontcolor.SelectedItem = cbofontcolor.Text
        cbofontsize.SelectedItem = cbofontsize.Text
        urllist.Show()
        urllist.checkurl()
    End Sub
    ''' <summary>
    ''' Puts the name and address into the first empty row of urllist and shows the row's tile and
    ''' label, by the map that loadlinks uses (row 1 on tile 3, row 2 on tile 4, and so on). Filling
    ''' the last empty row locks the add inputs, as loadsettings does for "all".
    ''' </summary>
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        ' Indexed by row minus one: row 3 reads tiles(2), which is 2, so it shows pic2 and lbl2 on
        ' the preview panel.
        Dim tiles() As Integer = {3, 4, 2, 5, 1, 6, 9, 10, 8, 11, 7, 12, 15, 16, 14, 17, 13, 18}
        Dim first As Integer = 0
        Dim empty As Integer = 0
        ' Counting down from 18 leaves first on the lowest-numbered row whose name box is empty,
        ' while empty counts every empty name box. With rows 1 and 2 named, first ends as 3 and
        ' empty as 16. Only the name box decides emptiness; the row's address box is not checked.
        For row As Integer = 18 To 1 Step -1
            If urllist.Controls("txt" & row & "b").Text = "" Then
                first = row
                empty = empty + 1
            End If
        Next
        ' Every name box is filled, so there is no row to use and nothing changes.
        If first = 0 Then
            Exit Sub
        End If
        urllist.Controls("txt" & first & "b").Text = txtname.Text
        urllist.Controls("txt" & first).Text = cbourl.Text
        urllist.Controls("txt" & first & "b").Enabled = True
        urllist.Controls("txt" & first).Enabled = True
        urllist.Controls("pic" & first).Visible = True
        pnlbg.Controls("pic" & tiles(first - 1)).Visible = True
        pnlbg.Controls("lbl" & tiles(first - 1)).Visible = True
        pnlbg.Controls("lbl" & tiles(first - 1)).Text = txtname.Text
        ' empty equal to 1 means the row just filled was the only free one, so the add inputs are
        ' shut off.
        If empty = 1 Then
            txtall.Text = "all"
            btnadd.Enabled = False
            cbourl.Enabled = False
            txtname.Enabled = False
        End If
    End Sub
    Private Sub btnlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlist.Click
        urllist.Show()
    End Sub
    ''' <summary>
    ''' Every change to the image path reloads the preview, whether the path is typed or set by code
    ''' such as btnbrowse or the replacement address in checkimagelocation.
    ''' </summary>
    Private Sub txtbgimage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbgimage.TextChanged
        checkimagelocation()
    End Sub
    ''' <summary>
    ''' Sorts the image path into a web address or a local file. It keeps exactly one of
    ''' txtbackground (web) and txtfileimage (local) filled and enabled, then loads the picture into
    ''' pnlbg.
    ''' </summary>
    Sub checkimagelocation()
        If txtbgimage.Text.Contains("http://") Or txtbgimage.Text.Contains("https://") Then
            txtbackground.Enabled = True
            txtbackground.Text = txtbgimage.Text
            txtfileimage.Text = ""
            txtfileimage.Enabled = False
            Try
                ' DownloadData blocks the form until the whole file arrives or the download fails.
                Dim WebClient As New WebClient()
                Dim ImageInBytes() As Byte = WebClient.DownloadData(txtbgimage.Text)
                ' The stream is left open because a Bitmap made from a stream needs that stream
                ' for the image's lifetime.
                Dim ms As New MemoryStream(ImageInBytes)
                pnlbg.BackgroundImage = New Bitmap(ms)
            Catch ex As Exception
                ' Setting a replacement address raises TextChanged, which calls this method again
                ' to try it.
                txtbgimage.Text = "http://images.example/wallpapers/appimage.png"
            End Try
        ElseIf txtbgimage.Text.Contains("http://") = False Then
            Dim filepath As String = txtbgimage.Text
            ' The last backslash-separated part is the file name: C:\Pics\sky.jpg gives sky.jpg,
            ' and txtfileimage becomes Wallpapers\sky.jpg, matching the folder under Webpage Files
            ' that btnbrowse copies pictures into. An empty box gives an empty name and just
            ' Wallpapers\.
            Dim fileparts() As String = filepath.Split("\")
            Dim part As String = ""
            part = fileparts(fileparts.Length - 1)
            txtfileimage.Text = "Wallpapers\" & part
            txtbackground.Text = ""
            txtbackground.Enabled = False
            txtfileimage.Enabled = True
            Try
                ' Image.FromFile keeps the file open while the image is in use, so the picture
                ' can't be replaced or deleted during that time.
                pnlbg.BackgroundImage = Image.FromFile(txtbgimage.Text)
            Catch ex As Exception
                ' An empty box, or a path typed only in part, names no picture, so the preview
                ' keeps what it showed.
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Takes the page's hex from the item's text but colors the preview labels by index. The two
    ''' agree only while the list holds its items in the alphabetical order the cases follow: Black,
    ''' Blue, Gray, Green, Orange, Pink, Purple, Red, White, Yellow. The preview uses the
    ''' framework's named colors, which need not equal the hex written, as with Color.Blue against
    ''' 306EFF.
    ''' </summary>
    Private Sub cbofontcolor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbofontcolor.SelectedIndexChanged
        If cbofontcolor.SelectedItem = "White" Then
            txtfontcolor.Text = "FFFFFF"
        ElseIf cbofontcolor.SelectedItem = "Black" Then
            txtfontcolor.Text = "000000"
        ElseIf cbofontcolor.SelectedItem = "Blue" Then
            txtfontcolor.Text = "306EFF"
        ElseIf cbofontcolor.SelectedItem = "Red" Then
            txtfontcolor.Text = "FF0000"
        ElseIf cbofontcolor.SelectedItem = "Green" Then
            txtfontcolor.Text = "4CC417"
        ElseIf cbofontcolor.SelectedItem = "Yellow" Then
            txtfontcolor.Text = "FFFF00"
        ElseIf cbofontcolor.SelectedItem = "Orange" Then
            txtfontcolor.Text = "FF8040"
        ElseIf cbofontcolor.SelectedItem = "Purple" Then
            txtfontcolor.Text = "8D38C9"
        ElseIf cbofontcolor.SelectedItem = "Gray" Then
            txtfontcolor.Text = "736F6E"
        ElseIf cbofontcolor.SelectedItem = "Pink" Then
            txtfontcolor.Text = "FF00FF"
        End If
        ' Index -1, when nothing is selected, matches no case and leaves the labels as they are.
        Select Case cbofontcolor.SelectedIndex
            Case 0
                lbl1.ForeColor = Color.Black
                lbl2.ForeColor = Color.Black
                lbl3.ForeColor = Color.Black
                lbl4.ForeColor = Color.Black
                lbl5.ForeColor = Color.Black
                lbl6.ForeColor = Color.Black
                lbl7.ForeColor = Color.Black
                lbl8.ForeColor = Color.Black
                lbl9.ForeColor = Color.Black
                lbl10.ForeColor = Color.Black
                lbl11.ForeColor = Color.Black
                lbl12.ForeColor = Color.Black
                lbl13.ForeColor = Color.Black
                lbl14.ForeColor = Color.Black
                lbl15.ForeColor = Color.Black
                lbl16.ForeColor = Color.Black
                lbl17.ForeColor = Color.Black
                lbl18.ForeColor = Color.Black
            Case 1
                lbl1.ForeColor = Color.Blue
                lbl2.ForeColor = Color.Blue
                lbl3.ForeColor = Color.Blue
                lbl4.ForeColor = Color.Blue
                lbl5.ForeColor = Color.Blue
                lbl6.ForeColor = Color.Blue
                lbl7.ForeColor = Color.Blue
                lbl8.ForeColor = Color.Blue
                lbl9.ForeColor = Color.Blue
                lbl10.ForeColor = Color.Blue
                lbl11.ForeColor = Color.Blue
                lbl12.ForeColor = Color.Blue
                lbl13.ForeColor = Color.Blue
                lbl14.ForeColor = Color.Blue
                lbl15.ForeColor = Color.Blue
                lbl16.ForeColor = Color.Blue
                lbl17.ForeColor = Color.Blue
                lbl18.ForeColor = Color.Blue
            Case 2
                lbl1.ForeColor = Color.Gray
                lbl2.ForeColor = Color.Gray
                lbl3.ForeColor = Color.Gray
                lbl4.ForeColor = Color.Gray
                lbl5.ForeColor = Color.Gray
                lbl6.ForeColor = Color.Gray
                lbl7.ForeColor = Color.Gray
                lbl8.ForeColor = Color.Gray
                lbl9.ForeColor = Color.Gray
                lbl10.ForeColor = Color.Gray
                lbl11.ForeColor = Color.Gray
                lbl12.ForeColor = Color.Gray
                lbl13.ForeColor = Color.Gray
                lbl14.ForeColor = Color.Gray
                lbl15.ForeColor = Color.Gray
                lbl16.ForeColor = Color.Gray
                lbl17.ForeColor = Color.Gray
                lbl18.ForeColor = Color.Gray
            Case 3
                lbl1.ForeColor = Color.Green
                lbl2.ForeColor = Color.Green
                lbl3.ForeColor = Color.Green
                lbl4.ForeColor = Color.Green
                lbl5.ForeColor = Color.Green
                lbl6.ForeColor = Color.Green
                lbl7.ForeColor = Color.Green
                lbl8.ForeColor = Color.Green
                lbl9.ForeColor = Color.Green
                lbl10.ForeColor = Color.Green
                lbl11.ForeColor = Color.Green
                lbl12.ForeColor = Color.Green
                lbl13.ForeColor = Color.Green
                lbl14.ForeColor = Color.Green
                lbl15.ForeColor = Color.Green
                lbl16.ForeColor = Color.Green
                lbl17.ForeColor = Color.Green
                lbl18.ForeColor = Color.Green
            Case 4
                lbl1.ForeColor = Color.Orange
                lbl2.ForeColor = Color.Orange
                lbl3.ForeColor = Color.Orange
                lbl4.ForeColor = Color.Orange
                lbl5.ForeColor = Color.Orange
                lbl6.ForeColor = Color.Orange
                lbl7.ForeColor = Color.Orange
                lbl8.ForeColor = Color.Orange
                lbl9.ForeColor = Color.Orange
                lbl10.ForeColor = Color.Orange
                lbl11.ForeColor = Color.Orange
                lbl12.ForeColor = Color.Orange
                lbl13.ForeColor = Color.Orange
                lbl14.ForeColor = Color.Orange
                lbl15.ForeColor = Color.Orange
                lbl16.ForeColor = Color.Orange
                lbl17.ForeColor = Color.Orange
                lbl18.ForeColor = Color.Orange
            Case 5
                lbl1.ForeColor = Color.Pink
                lbl2.ForeColor = Color.Pink
                lbl3.ForeColor = Color.Pink
                lbl4.ForeColor = Color.Pink
                lbl5.ForeColor = Color.Pink
                lbl6.ForeColor = Color.Pink
                lbl7.ForeColor = Color.Pink
                lbl8.ForeColor = Color.Pink
                lbl9.ForeColor = Color.Pink
                lbl10.ForeColor = Color.Pink
                lbl11.ForeColor = Color.Pink
                lbl12.ForeColor = Color.Pink
                lbl13.ForeColor = Color.Pink
                lbl14.ForeColor = Color.Pink
                lbl15.ForeColor = Color.Pink
                lbl16.ForeColor = Color.Pink
                lbl17.ForeColor = Color.Pink
                lbl18.ForeColor = Color.Pink
            Case 6
                lbl1.ForeColor = Color.Purple
                lbl2.ForeColor = Color.Purple
                lbl3.ForeColor = Color.Purple
                lbl4.ForeColor = Color.Purple
                lbl5.ForeColor = Color.Purple
                lbl6.ForeColor = Color.Purple
                lbl7.ForeColor = Color.Purple
                lbl8.ForeColor = Color.Purple
                lbl9.ForeColor = Color.Purple
                lbl10.ForeColor = Color.Purple
                lbl11.ForeColor = Color.Purple
                lbl12.ForeColor = Color.Purple
                lbl13.ForeColor = Color.Purple
                lbl14.ForeColor = Color.Purple
                lbl15.ForeColor = Color.Purple
                lbl16.ForeColor = Color.Purple
                lbl17.ForeColor = Color.Purple
                lbl18.ForeColor = Color.Purple
            Case 7
                lbl1.ForeColor = Color.Red
                lbl2.ForeColor = Color.Red
                lbl3.ForeColor = Color.Red
                lbl4.ForeColor = Color.Red
                lbl5.ForeColor = Color.Red
                lbl6.ForeColor = Color.Red
                lbl7.ForeColor = Color.Red
                lbl8.ForeColor = Color.Red
                lbl9.ForeColor = Color.Red
                lbl10.ForeColor = Color.Red
                lbl11.ForeColor = Color.Red
                lbl12.ForeColor = Color.Red
                lbl13.ForeColor = Color.Red
                lbl14.ForeColor = Color.Red
                lbl15.ForeColor = Color.Red
                lbl16.ForeColor = Color.Red
                lbl17.ForeColor = Color.Red
                lbl18.ForeColor = Color.Red
            Case 8
                lbl1.ForeColor = Color.White
                lbl2.ForeColor = Color.White
                lbl3.ForeColor = Color.White
                lbl4.ForeColor = Color.White
                lbl5.ForeColor = Color.White
                lbl6.ForeColor = Color.White
                lbl7.ForeColor = Color.White
                lbl8.ForeColor = Color.White
                lbl9.ForeColor = Color.White
                lbl10.ForeColor = Color.White
                lbl11.ForeColor = Color.White
                lbl12.ForeColor = Color.White
                lbl13.ForeColor = Color.White
                lbl14.ForeColor = Color.White
                lbl15.ForeColor = Color.White
                lbl16.ForeColor = Color.White
                lbl17.ForeColor = Color.White
                lbl18.ForeColor = Color.White
            Case 9
                lbl1.ForeColor = Color.Yellow
                lbl2.ForeColor = Color.Yellow
                lbl3.ForeColor = Color.Yellow
                lbl4.ForeColor = Color.Yellow
                lbl5.ForeColor = Color.Yellow
                lbl6.ForeColor = Color.Yellow
                lbl7.ForeColor = Color.Yellow
                lbl8.ForeColor = Color.Yellow
                lbl9.ForeColor = Color.Yellow
                lbl10.ForeColor = Color.Yellow
                lbl11.ForeColor = Color.Yellow
                lbl12.ForeColor = Color.Yellow
                lbl13.ForeColor = Color.Yellow
                lbl14.ForeColor = Color.Yellow
                lbl15.ForeColor = Color.Yellow
                lbl16.ForeColor = Color.Yellow
                lbl17.ForeColor = Color.Yellow
                lbl18.ForeColor = Color.Yellow
        End Select
    End Sub

    ''' <summary>
    ''' Reapplies the color whenever the choice changes; checkforcolors itself decides whether the
    ''' choice takes effect.
    ''' </summary>
    Private Sub cbobgcolor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbobgcolor.SelectedIndexChanged
        checkforcolors()
    End Sub
    ''' <summary>
    ''' Turns the chosen color name into a BGColor attribute that starts with two spaces, and paints
    ''' the preview panel with that color. Clearing BackgroundImage is needed because a background
    ''' picture would otherwise cover the color. A name outside the list changes nothing. A disabled
    ''' combo empties the attribute, so no color is given while an image is chosen.
    ''' </summary>
    Sub checkforcolors()
        If cbobgcolor.Enabled = True Then
            If cbobgcolor.SelectedItem = "White" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "FFFFFF" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.White
            ElseIf cbobgcolor.SelectedItem = "Black" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "000000" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Black
            ElseIf cbobgcolor.SelectedItem = "Blue" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "306EFF" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Blue
            ElseIf cbobgcolor.SelectedItem = "Red" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "FF0000" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Red
            ElseIf cbobgcolor.SelectedItem = "Green" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "4CC417" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Green
            ElseIf cbobgcolor.SelectedItem = "Yellow" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "FFFF00" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Yellow
            ElseIf cbobgcolor.SelectedItem = "Orange" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "FF8040" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Orange
            ElseIf cbobgcolor.SelectedItem = "Purple" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "8D38C9" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Purple
            ElseIf cbobgcolor.SelectedItem = "Gray" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "736F6E" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Gray
            ElseIf cbobgcolor.SelectedItem = "Pink" Then
                txtbgcolor.Text = "  BGColor=" & Chr(34) & "FF00FF" & Chr(34)
                pnlbg.BackgroundImage = Nothing
                pnlbg.BackColor = Color.Pink
            End If
        Else
            txtbgcolor.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Each chosen file becomes the image path in turn, which reloads the preview. It is then
    ''' copied, under its own name, into Webpage Files\Wallpapers beside the program, so the
    ''' Wallpapers\ path built by checkimagelocation names a file that exists. A name already in
    ''' that folder ends the handler at once, leaving that file as the path and skipping later
    ''' picks. That check also keeps File.Copy, which does not overwrite, from throwing.
    ''' </summary>
    Private Sub btnbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowse.Click
        If getpic.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each path As String In getpic.FileNames
                txtbgimage.Text = path
                Dim part As String = ""
                Dim filepath As String = txtbgimage.Text
                Dim fileparts() As String = filepath.Split("\")
                part = fileparts(fileparts.Length - 1)
                If IO.File.Exists(Application.StartupPath & "\Webpage Files\Wallpapers\" & part) = True Then
                    Exit Sub
                Else
                    IO.File.Copy(path, Application.StartupPath & "\Webpage Files\Wallpapers\" & part)
                End If
            Next path
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the logo on the preview; its state is the second line savepage writes.
    ''' </summary>
    Private Sub chklogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chklogo.CheckedChanged
        If chklogo.Checked = True Then
            pictitle.Visible = True
        ElseIf chklogo.Checked = False Then
            pictitle.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes thirteen unlabeled lines in a fixed order, so a reader of Settings.txt must take them
    ''' by position: new window, logo, color option, color name, image option, image path, font,
    ''' font size, font color, search box, search position, chkie, and the text of txtall. The
    ''' StreamWriter replaces any earlier file.
    ''' </summary>
    Sub savepage()
        Try
            Dim writer As New StreamWriter(Application.StartupPath & "\Settings.txt")
            If chknewindow.Checked = True Then
                writer.WriteLine("True")
            ElseIf chknewindow.Checked = False Then
                writer.WriteLine("False")
            End If
            If chklogo.Checked = True Then
                writer.WriteLine("True")
            ElseIf chklogo.Checked = False Then
                writer.WriteLine("False")
            End If
            If optbgcolor.Checked = True Then
                writer.WriteLine("True")
            ElseIf optbgcolor.Checked = False Then
                writer.WriteLine("False")
            End If
            ' The color goes in by its name as shown in the combo, not as the hex that
            ' checkforcolors builds.
            writer.WriteLine(cbobgcolor.Text)
            If optbgimage.Checked = True Then
                writer.WriteLine("True")
            ElseIf optbgimage.Checked = False Then
                writer.WriteLine("False")
            End If
            writer.WriteLine(txtbgimage.Text)
            writer.WriteLine(cbofonts.Text)
            writer.WriteLine(cbofontsize.Text)
            writer.WriteLine(cbofontcolor.Text)
            writer.WriteLine(cbosearchbox.Text)
            writer.WriteLine(cbosearchposition.Text)
            If chkie.Checked = True Then
                writer.WriteLine("True")
            ElseIf chkie.Checked = False Then
                writer.WriteLine("False")
            End If
            ' txtall holds "all" once btnadd has filled the last free row, so this line records
            ' whether every link row was in use.
            writer.WriteLine(txtall.Text)
            writer.Close()
        Catch ex As Exception
            ' Any failure in opening or writing the file ends in this one message box.
            MsgBox("Error Saving Settings")
        End Try
    End Sub
End Class
