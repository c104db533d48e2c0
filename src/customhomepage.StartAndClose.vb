Partial Public Class customhomepage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the eighteen link slots from Links.txt. The file is read as pairs of lines, a tile
    ''' label into txtNb and then its URL into txtN, for slots 1 to 18 in order.
    ''' </summary>
    Sub loadlinks()
        Try

            ' The path is relative to the executable's folder, so the Webpage Files folder has to
            ' sit beside the program.
            Dim file1 As String = Application.StartupPath + "\Webpage Files\Links.txt"
            Dim reader As New System.IO.StreamReader(file1)
            With urllist
                ' Past the end of the file ReadLine returns Nothing, which leaves the box empty,
                ' so a short file leaves the remaining slots blank.
                .txt1b.Text = reader.ReadLine
                .txt1.Text = reader.ReadLine
                .txt2b.Text = reader.ReadLine
                .txt2.Text = reader.ReadLine
                .txt3b.Text = reader.ReadLine
                .txt3.Text = reader.ReadLine
                .txt4b.Text = reader.ReadLine
                .txt4.Text = reader.ReadLine
                .txt5b.Text = reader.ReadLine
                .txt5.Text = reader.ReadLine
                .txt6b.Text = reader.ReadLine
                .txt6.Text = reader.ReadLine
                .txt7b.Text = reader.ReadLine
                .txt7.Text = reader.ReadLine
                .txt8b.Text = reader.ReadLine
                .txt8.Text = reader.ReadLine
                .txt9b.Text = reader.ReadLine
                .txt9.Text = reader.ReadLine
                .txt10b.Text = reader.ReadLine
                .txt10.Text = reader.ReadLine
                .txt11b.Text = reader.ReadLine
                .txt11.Text = reader.ReadLine
                .txt12b.Text = reader.ReadLine
                .txt12.Text = reader.ReadLine
                .txt13b.Text = reader.ReadLine
                .txt13.Text = reader.ReadLine
                .txt14b.Text = reader.ReadLine
                .txt14.Text = reader.ReadLine
                .txt15b.Text = reader.ReadLine
                .txt15.Text = reader.ReadLine
                .txt16b.Text = reader.ReadLine
                .txt16.Text = reader.ReadLine
                .txt17b.Text = reader.ReadLine
                .txt17.Text = reader.ReadLine
                .txt18b.Text = reader.ReadLine
                .txt18.Text = reader.ReadLine

            End With
            reader.Close()

            ' Only the first slot whose URL is empty is cleared and disabled, because the ElseIf
            ' chain stops at the first match. Slots after it are left as they are.
            If urllist.txt1.Text = "" Then
                urllist.txt1.Clear()
                urllist.txt1.Enabled = False
                urllist.txt1b.Clear()
                urllist.txt1b.Enabled = False
            ElseIf urllist.txt2.Text = "" Then
                urllist.txt2.Clear()
                urllist.txt2.Enabled = False
                urllist.txt2b.Clear()
                urllist.txt2b.Enabled = False
            ElseIf urllist.txt3.Text = "" Then
                urllist.txt3.Clear()
                urllist.txt3.Enabled = False
                urllist.txt3b.Clear()
                urllist.txt3b.Enabled = False
            ElseIf urllist.txt4.Text = "" Then
                urllist.txt4.Clear()
                urllist.txt4.Enabled = False
                urllist.txt4b.Clear()
                urllist.txt4b.Enabled = False
            ElseIf urllist.txt5.Text = "" Then
                urllist.txt5.Clear()
                urllist.txt5.Enabled = False
                urllist.txt5b.Clear()
                urllist.txt5b.Enabled = False
            ElseIf urllist.txt6.Text = "" Then
                urllist.txt6.Clear()
                urllist.txt6.Enabled = False
                urllist.txt6b.Clear()
                urllist.txt6b.Enabled = False
            ElseIf urllist.txt7.Text = "" Then
                urllist.txt7.Clear()
                urllist.txt7.Enabled = False
                urllist.txt7b.Clear()
                urllist.txt7b.Enabled = False
            ElseIf urllist.txt8.Text = "" Then
                urllist.txt8.Clear()
                urllist.txt8.Enabled = False
                urllist.txt8b.Clear()
                urllist.txt8b.Enabled = False
            ElseIf urllist.txt9.Text = "" Then
                urllist.txt9.Clear()
                urllist.txt9.Enabled = False
                urllist.txt9b.Clear()
                urllist.txt9b.Enabled = False
            ElseIf urllist.txt10.Text = "" Then
                urllist.txt10.Clear()
                urllist.txt10.Enabled = False
                urllist.txt10b.Clear()
                urllist.txt10b.Enabled = False
            ElseIf urllist.txt11.Text = "" Then
                urllist.txt11.Clear()
                urllist.txt11.Enabled = False
                urllist.txt11b.Clear()
                urllist.txt11b.Enabled = False
            ElseIf urllist.txt12.Text = "" Then
                urllist.txt12.Clear()
                urllist.txt12.Enabled = False
                urllist.txt12b.Clear()
                urllist.txt12b.Enabled = False
            ElseIf urllist.txt13.Text = "" Then
                urllist.txt13.Clear()
                urllist.txt13.Enabled = False
                urllist.txt13b.Clear()
                urllist.txt13b.Enabled = False
            ElseIf urllist.txt14.Text = "" Then
                urllist.txt14.Clear()
                urllist.txt14.Enabled = False
                urllist.txt14b.Clear()
                urllist.txt14b.Enabled = False
            ElseIf urllist.txt15.Text = "" Then
                urllist.txt15.Clear()
                urllist.txt15.Enabled = False
                urllist.txt15b.Clear()
                urllist.txt15b.Enabled = False
            ElseIf urllist.txt16.Text = "" Then
                urllist.txt16.Clear()
                urllist.txt16.Enabled = False
                urllist.txt16b.Clear()
                urllist.txt16b.Enabled = False
            ElseIf urllist.txt17.Text = "" Then
                urllist.txt17.Clear()
                urllist.txt17.Enabled = False
                urllist.txt17b.Clear()
                urllist.txt17b.Enabled = False
            ElseIf urllist.txt18.Text = "" Then
                urllist.txt18.Clear()
                urllist.txt18.Enabled = False
                urllist.txt18b.Clear()
                urllist.txt18b.Enabled = False
            End If

            ' A string compares greater than "" whenever it is non-empty, so a tile is shown only
            ' for a slot with a label. The slot-to-tile order is not sequential: slot 1 goes to
            ' tile 3, slot 2 to tile 4, slot 3 to tile 2, slot 5 to tile 1. Keep this mapping when
            ' renumbering either side.
            If urllist.txt1b.Text > "" Then
                ' Tiles are only ever made visible here, never hidden, so a tile shown earlier
                ' stays visible after a reload.
                pic3.Visible = True
                lbl3.Visible = True
                lbl3.Text = urllist.txt1b.Text
            End If
            If urllist.txt2b.Text > "" Then
                pic4.Visible = True
                lbl4.Visible = True
                lbl4.Text = urllist.txt2b.Text
            End If
            If urllist.txt3b.Text > "" Then
                pic2.Visible = True
                lbl2.Visible = True
                lbl2.Text = urllist.txt3b.Text
            End If
            If urllist.txt4b.Text > "" Then
                pic5.Visible = True
                lbl5.Visible = True
                lbl5.Text = urllist.txt4b.Text
            End If
            If urllist.txt5b.Text > "" Then
                pic1.Visible = True
                lbl1.Visible = True
                lbl1.Text = urllist.txt5b.Text
            End If
            If urllist.txt6b.Text > "" Then
                pic6.Visible = True
                lbl6.Visible = True
                lbl6.Text = urllist.txt6b.Text
            End If
            If urllist.txt7b.Text > "" Then
                pic9.Visible = True
                lbl9.Visible = True
                lbl9.Text = urllist.txt7b.Text
            End If
            If urllist.txt8b.Text > "" Then
                pic10.Visible = True
                lbl10.Visible = True
                lbl10.Text = urllist.txt8b.Text
            End If
            If urllist.txt9b.Text > "" Then
                pic8.Visible = True
                lbl8.Visible = True
                lbl8.Text = urllist.txt9b.Text
            End If
            If urllist.txt10b.Text > "" Then
                pic11.Visible = True
                lbl11.Visible = True
                lbl11.Text = urllist.txt10b.Text
            End If
            If urllist.txt11b.Text > "" Then
                pic7.Visible = True
                lbl7.Visible = True
                lbl7.Text = urllist.txt11b.Text
            End If
            If urllist.txt12b.Text > "" Then
                pic12.Visible = True
                lbl12.Visible = True
                lbl12.Text = urllist.txt12b.Text
            End If
            If urllist.txt13b.Text > "" Then
                pic15.Visible = True
                lbl15.Visible = True
                lbl15.Text = urllist.txt13b.Text
            End If
            If urllist.txt14b.Text > "" Then
                pic16.Visible = True
                lbl16.Visible = True
                lbl16.Text = urllist.txt14b.Text
            End If
            If urllist.txt15b.Text > "" Then
                pic14.Visible = True
                lbl14.Visible = True
                lbl14.Text = urllist.txt15b.Text
            End If
            If urllist.txt16b.Text > "" Then
                pic17.Visible = True
                lbl17.Visible = True
                lbl17.Text = urllist.txt16b.Text
            End If
            If urllist.txt17b.Text > "" Then
                pic13.Visible = True
                lbl13.Visible = True
                lbl13.Text = urllist.txt17b.Text
            End If
            If urllist.txt18b.Text > "" Then
                pic18.Visible = True
                lbl18.Visible = True
                lbl18.Text = urllist.txt18b.Text
            End If


        Catch oEX As Exception
            ' A missing or unreadable Links.txt, or any failure while filling the slots or tiles,
            ' lands here.
            MsgBox("Error Loading Links, Default Settings are being loaded")
            urllist.clearemall()
        End Try
    End Sub

    ''' <summary>
    ''' Restores every page option to its starting value. The background colour box is disabled
    ''' because the image option is the one selected. The search position box is disabled because no
    ''' search box is chosen.
    ''' </summary>
    Public Sub loaddefaults()
        txtname.Text = ""
        cbourl.Text = "http://"
        chknewindow.Checked = False
        chklogo.Checked = True
        optbgcolor.Checked = False
        cbobgcolor.Enabled = False
        cbobgcolor.Text = "White"
        optbgimage.Checked = True
        ' The default wallpaper is looked up under the program folder, the same base as Links.txt.
        txtbgimage.Text = Application.StartupPath + "\Webpage Files\wallpapers\HMBG.jpg"
        cbofonts.Text = "Arial"
        cbofontsize.Text = "14"
        cbofontcolor.Text = "Black"
        cbosearchbox.Text = "No Searchbox"
        cbosearchposition.Enabled = False
        cbosearchposition.Text = "Below Links"
        chkie.Checked = True
        txtall.Text = "not all"
    End Sub
    ''' <summary>
    ''' When chkie is checked, points the current user's Internet Explorer start page at the
    ''' generated Homepage.htm. When it is unchecked, the registry is left untouched.
    ''' </summary>
    Public Sub browsers()
        Dim inter As Object
        If chkie.Checked = True Then
            ' OpenSubKey is asked for write access. It returns Nothing if the Main key does not
            ' exist, so the key has to be present before GetValue is reached.
            Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True)
            inter = key.GetValue("Start Page")
            key.Close()
            If chkie.Checked = True Then
                If inter Is Nothing Then
                    ' Both branches write the same path, so any existing start page is replaced
                    ' whether or not one was set.
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Start Page", Application.StartupPath + "\Webpage Files\Homepage.htm")
                Else
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Start Page", Application.StartupPath + "\Webpage Files\Homepage.htm")
                End If
            ElseIf chkie.Checked = False Then
                Exit Sub
            End If
        End If
    End Sub

    Private Sub customhomepage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadpage()
    End Sub

    ''' <summary>
    ''' Saving runs first, then the registry update, and only then is the form hidden. Hiding rather
    ''' than closing keeps this instance and its control values for the next time it is shown.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        savepage()
        savelinks()
        browsers()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Closing the window keeps the user's work as btnclose does, and the close is cancelled so that
    ''' the instance is hidden, not disposed.
    ''' </summary>
    Private Sub customhomepage_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        e.Cancel = True
        btnclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The font list is built on click from the fonts installed at that moment, adding each family
    ''' name that the items do not hold yet.
    ''' </summary>
    Private Sub cbofonts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbofonts.Click
        Dim font As System.Drawing.FontFamily
        Dim fnt As New System.Drawing.Text.InstalledFontCollection
        Dim ffinfo() As System.Drawing.FontFamily = fnt.Families
        For Each font In ffinfo
            If Not cbofonts.Items.Contains(font.Name) Then
                cbofonts.Items.Add(font.Name)
            End If
        Next
        ' Selects the entry in the font colour box that matches the text it currently shows.
        cbofontcolor.SelectedItem = cbofontcolor.Text
    End Sub

    ''' <summary>
    ''' Process.Start hands the URL to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub picdonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picdonate.Click
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=owner@mail.example&item_name=Image//www.paypal.com/cgi-bin/webscr?cmd=_donations&business=owner@mail.example&item_name=IE9 Tweaker Plus\Homepage Maker v1.0 Donation Page    Thank You for your Contribution&&no_shipping=0&no_note=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")
    End Sub
End Class
