Partial Public Class urllist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each picN is the remove control for row N; Load hides it when the row starts without a name,
    ''' and clicking it frees that row.
    ''' </summary>
    Friend WithEvents pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Row N is the pair txtNb, the name shown on the tile and in checkurl's warnings, and txtN,
    ''' its web address; the name box's Enabled flag is what checkurl and buttonmaker test to decide
    ''' whether the row is in use.
    ''' </summary>
    Friend WithEvents txt18b As System.Windows.Forms.TextBox
    Friend WithEvents txt17b As System.Windows.Forms.TextBox
    Friend WithEvents txt16b As System.Windows.Forms.TextBox
    Friend WithEvents txt15b As System.Windows.Forms.TextBox
    Friend WithEvents txt14b As System.Windows.Forms.TextBox
    Friend WithEvents txt13b As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents txt12b As System.Windows.Forms.TextBox
    Friend WithEvents txt11b As System.Windows.Forms.TextBox
    Friend WithEvents txt10b As System.Windows.Forms.TextBox
    Friend WithEvents txt9b As System.Windows.Forms.TextBox
    Friend WithEvents txt8b As System.Windows.Forms.TextBox
    Friend WithEvents txt7b As System.Windows.Forms.TextBox
    Friend WithEvents txt6b As System.Windows.Forms.TextBox
    Friend WithEvents txt5b As System.Windows.Forms.TextBox
    Friend WithEvents txt4b As System.Windows.Forms.TextBox
    Friend WithEvents txt3b As System.Windows.Forms.TextBox
    Friend WithEvents txt2b As System.Windows.Forms.TextBox
    Friend WithEvents txt1b As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lbl1 to lbl8 are read only by buttonmaker; lbl5 and lbl6 serve the background-image case
    ''' alone, and lbl7 and lbl8 the background-colour case alone.
    ''' </summary>
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Frees row 3 and hides pic2 and lbl2 on customhomepage, so row 3 pairs with tile 2, not tile
    ''' 3; keep this pairing in step if rows or tiles are renumbered.
    ''' </summary>
    Private Sub pic3_Click(sender As System.Object, e As System.EventArgs) Handles pic3.Click
        ' The = "" and > "" tests together cover every text, since any non-empty string compares
        ' greater than the empty string, so exactly one branch runs.
        If (txt3b.Text = "") Then
            txt3b.Enabled = False
            txt3.Enabled = False
            pic3.Visible = False
            customhomepage.pic2.Visible = False
            customhomepage.lbl2.Visible = False
            ' Freeing a row reopens customhomepage's add button, name box and address list and
            ' sets txtall to "not all", the same values clearemall leaves.
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        ElseIf (txt3b.Text > "") Then
            ' Both boxes are emptied before disabling, so Load, which tests the name text, and
            ' checkurl and buttonmaker, which test Enabled, all see the row as free.
            txt3b.Text = ""
            txt3.Text = ""
            txt3b.Enabled = False
            txt3.Enabled = False
            pic3.Visible = False
            customhomepage.pic2.Visible = False
            customhomepage.lbl2.Visible = False
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        End If

    End Sub

    ''' <summary>
    ''' Frees row 2; its tile on customhomepage is pic4 with lbl4.
    ''' </summary>
    Private Sub pic2_Click(sender As System.Object, e As System.EventArgs) Handles pic2.Click
        If (txt2b.Text = "") Then
            txt2b.Enabled = False
            txt2.Enabled = False
            pic2.Visible = False
            customhomepage.pic4.Visible = False
            customhomepage.lbl4.Visible = False
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        ElseIf (txt2b.Text > "") Then
            txt2b.Text = ""
            txt2.Text = ""
            txt2b.Enabled = False
            txt2.Enabled = False
            pic2.Visible = False
            customhomepage.pic4.Visible = False
            customhomepage.lbl4.Visible = False
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        End If
    End Sub

    ''' <summary>
    ''' Frees row 1; its tile on customhomepage is pic3 with lbl3.
    ''' </summary>
    Private Sub pic1_Click(sender As System.Object, e As System.EventArgs) Handles pic1.Click
        If (txt1b.Text = "") Then
            txt1b.Enabled = False
            txt1.Enabled = False
            pic1.Visible = False
            customhomepage.pic3.Visible = False
            customhomepage.lbl3.Visible = False
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        ElseIf (txt1b.Text > "") Then
            txt1b.Text = ""
            txt1.Text = ""
            txt1b.Enabled = False
            txt1.Enabled = False
            pic1.Visible = False
            customhomepage.pic3.Visible = False
            customhomepage.lbl3.Visible = False
            customhomepage.btnadd.Enabled = True
            customhomepage.txtname.Enabled = True
            customhomepage.cbourl.Enabled = True
            customhomepage.txtall.Text = "not all"
        End If
    End Sub

    ''' <summary>
    ''' The steps of pic1_Click to pic3_Click for one row: empties and disables the row, hides its
    ''' remove picture and its tile and label on customhomepage, and reopens the add inputs there.
    ''' pic4_Click to pic18_Click call it with their own row.
    ''' </summary>
    Private Sub removerow(ByVal name As TextBox, ByVal address As TextBox, ByVal remove As PictureBox, ByVal tile As PictureBox, ByVal label As Label)
        ' Only a row with a name is emptied; a row with an empty name keeps whatever its address
        ' box holds, but both boxes are disabled either way.
        If (name.Text > "") Then
            name.Text = ""
            address.Text = ""
        End If
        ' Disabling the name box is what drops the row from checkurl and buttonmaker, which skip
        ' any row whose name box is disabled.
        name.Enabled = False
        address.Enabled = False
        remove.Visible = False
        tile.Visible = False
        label.Visible = False
        customhomepage.btnadd.Enabled = True
        customhomepage.txtname.Enabled = True
        customhomepage.cbourl.Enabled = True
        customhomepage.txtall.Text = "not all"
    End Sub

    ''' <summary>
    ''' Rows from 4 on pair with customhomepage tiles as follows: 4 with 5, 5 with 1, 6 with 6, 7
    ''' with 9, 8 with 10, 9 with 8, 10 with 11, 11 with 7, 12 with 12, 13 with 15, 14 with 16, 15
    ''' with 14, 16 with 17, 17 with 13, 18 with 18.
    ''' </summary>
    Private Sub pic4_Click(sender As System.Object, e As System.EventArgs) Handles pic4.Click
        removerow(txt4b, txt4, pic4, customhomepage.pic5, customhomepage.lbl5)
    End Sub

    Private Sub pic5_Click(sender As System.Object, e As System.EventArgs) Handles pic5.Click
        ' Row 5 hides tile 1, the first tile on customhomepage.
        removerow(txt5b, txt5, pic5, customhomepage.pic1, customhomepage.lbl1)
    End Sub

    Private Sub pic6_Click(sender As System.Object, e As System.EventArgs) Handles pic6.Click
        removerow(txt6b, txt6, pic6, customhomepage.pic6, customhomepage.lbl6)
    End Sub

    Private Sub pic7_Click(sender As System.Object, e As System.EventArgs) Handles pic7.Click
        removerow(txt7b, txt7, pic7, customhomepage.pic9, customhomepage.lbl9)
    End Sub

    Private Sub pic8_Click(sender As System.Object, e As System.EventArgs) Handles pic8.Click
        removerow(txt8b, txt8, pic8, customhomepage.pic10, customhomepage.lbl10)
    End Sub

    Private Sub pic9_Click(sender As System.Object, e As System.EventArgs) Handles pic9.Click
        removerow(txt9b, txt9, pic9, customhomepage.pic8, customhomepage.lbl8)
    End Sub

    Private Sub pic10_Click(sender As System.Object, e As System.EventArgs) Handles pic10.Click
        removerow(txt10b, txt10, pic10, customhomepage.pic11, customhomepage.lbl11)
    End Sub

    Private Sub pic11_Click(sender As System.Object, e As System.EventArgs) Handles pic11.Click
        removerow(txt11b, txt11, pic11, customhomepage.pic7, customhomepage.lbl7)
    End Sub

    Private Sub pic12_Click(sender As System.Object, e As System.EventArgs) Handles pic12.Click
        removerow(txt12b, txt12, pic12, customhomepage.pic12, customhomepage.lbl12)
    End Sub

    Private Sub pic13_Click(sender As System.Object, e As System.EventArgs) Handles pic13.Click
        removerow(txt13b, txt13, pic13, customhomepage.pic15, customhomepage.lbl15)
    End Sub

    Private Sub pic14_Click(sender As System.Object, e As System.EventArgs) Handles pic14.Click
        removerow(txt14b, txt14, pic14, customhomepage.pic16, customhomepage.lbl16)
    End Sub

    Private Sub pic15_Click(sender As System.Object, e As System.EventArgs) Handles pic15.Click
        removerow(txt15b, txt15, pic15, customhomepage.pic14, customhomepage.lbl14)
    End Sub

    Private Sub pic16_Click(sender As System.Object, e As System.EventArgs) Handles pic16.Click
        removerow(txt16b, txt16, pic16, customhomepage.pic17, customhomepage.lbl17)
    End Sub

    Private Sub pic17_Click(sender As System.Object, e As System.EventArgs) Handles pic17.Click
        removerow(txt17b, txt17, pic17, customhomepage.pic13, customhomepage.lbl13)
    End Sub

    Private Sub pic18_Click(sender As System.Object, e As System.EventArgs) Handles pic18.Click
        ' Rows 6, 12 and 18 are the only rows whose tile number matches the row number.
        removerow(txt18b, txt18, pic18, customhomepage.pic18, customhomepage.lbl18)
    End Sub


    ''' <summary>
    ''' Disables every row whose name box is empty and hides its remove picture. Only the name is
    ''' tested, so a row with a name but no address stays enabled and will draw a warning from
    ''' checkurl.
    ''' </summary>
    Private Sub URL_List_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If txt1b.Text = "" Then
            txt1b.Enabled = False
            txt1.Enabled = False
            pic1.Visible = False
        End If

        If (txt2b.Text = "") Then
            txt2b.Enabled = False
            txt2.Enabled = False
            pic2.Visible = False
        End If

        If (txt3b.Text = "") Then
            txt3b.Enabled = False
            txt3.Enabled = False
            pic3.Visible = False
        End If

        If (txt4b.Text = "") Then
            txt4b.Enabled = False
            txt4.Enabled = False
            pic4.Visible = False
        End If

        If (txt5b.Text = "") Then
            txt5b.Enabled = False
            txt5.Enabled = False
            pic5.Visible = False
        End If

        If (txt6b.Text = "") Then
            txt6b.Enabled = False
            txt6.Enabled = False
            pic6.Visible = False
        End If


        If (txt7b.Text = "") Then
            txt7b.Enabled = False
            txt7.Enabled = False
            pic7.Visible = False
        End If

        If (txt8b.Text = "") Then
            txt8b.Enabled = False
            txt8.Enabled = False
            pic8.Visible = False
        End If

        If (txt9b.Text = "") Then
            txt9b.Enabled = False
            txt9.Enabled = False
            pic9.Visible = False
        End If

        If (txt10b.Text = "") Then
            txt10b.Enabled = False
            txt10.Enabled = False
            pic10.Visible = False
        End If

        If (txt11b.Text = "") Then
            txt11b.Enabled = False
            txt11.Enabled = False
            pic11.Visible = False
        End If

        If (txt12b.Text = "") Then
            txt12b.Enabled = False
            txt12.Enabled = False
            pic12.Visible = False
        End If


        If (txt13b.Text = "") Then
            txt13b.Enabled = False
            txt13.Enabled = False
            pic13.Visible = False
        End If

        If (txt14b.Text = "") Then
            txt14b.Enabled = False
            txt14.Enabled = False
            pic14.Visible = False
        End If

        If (txt15b.Text = "") Then
            txt15b.Enabled = False
            txt15.Enabled = False
            pic15.Visible = False
        End If

        If (txt16b.Text = "") Then
            txt16b.Enabled = False
            txt16.Enabled = False
            pic16.Visible = False
        End If

        If (txt17b.Text = "") Then
            txt17b.Enabled = False
            txt17.Enabled = False
            pic17.Visible = False
        End If

        If (txt18b.Text = "") Then
            txt18b.Enabled = False
            txt18.Enabled = False
            pic18.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Empties all 18 rows and hides every tile picN and label lblN on customhomepage, then reopens
    ''' the add inputs. It is Public, so it can be called from outside this form as well as from
    ''' picclear_Click.
    ''' </summary>
    Public Sub clearemall()

        ' Clear empties the text, and disabling the name box is what marks the row free for
        ' checkurl and buttonmaker.
        txt1.Clear()
        txt1b.Clear()
        txt1.Enabled = False
        txt1b.Enabled = False
        pic1.Visible = False

        ' Here tile N is hidden for row N; since all 18 tiles are hidden, the row-to-tile pairing
        ' used by the remove handlers makes no difference.
        customhomepage.pic1.Visible = False
        customhomepage.lbl1.Visible = False

        txt2.Clear()
        txt2b.Clear()
        txt2.Enabled = False
        txt2b.Enabled = False
        pic2.Visible = False
        customhomepage.pic2.Visible = False
        customhomepage.lbl2.Visible = False


        txt3.Clear()
        txt3b.Clear()
        txt3.Enabled = False
        txt3b.Enabled = False
        pic3.Visible = False
        pic3.Visible = False
        customhomepage.pic3.Visible = False
        customhomepage.lbl3.Visible = False

        txt4.Clear()
        txt4b.Clear()
        txt4.Enabled = False
        txt4b.Enabled = False
        pic4.Visible = False
        customhomepage.pic4.Visible = False
        customhomepage.lbl4.Visible = False

        txt5.Clear()
        txt5b.Clear()
        txt5.Enabled = False
        txt5b.Enabled = False
        pic5.Visible = False
        customhomepage.pic5.Visible = False
        customhomepage.lbl5.Visible = False

        txt6.Clear()
        txt6b.Clear()
        txt6.Enabled = False
        txt6b.Enabled = False
        pic6.Visible = False


        customhomepage.pic6.Visible = False
        customhomepage.lbl6.Visible = False

        txt7.Clear()
        txt7b.Clear()
        txt7.Enabled = False
        txt7b.Enabled = False
        pic7.Visible = False
        customhomepage.pic7.Visible = False
        customhomepage.lbl7.Visible = False

        txt8.Clear()
        txt8b.Clear()
        txt8.Enabled = False
        txt8b.Enabled = False
        pic8.Visible = False
        customhomepage.pic8.Visible = False
        customhomepage.lbl8.Visible = False


        txt9.Clear()
        txt9b.Clear()
        txt9.Enabled = False
        txt9b.Enabled = False
        pic9.Visible = False
        customhomepage.pic9.Visible = False
        customhomepage.lbl9.Visible = False

        txt10.Clear()
        txt10b.Clear()
        txt10.Enabled = False
        txt10b.Enabled = False
        pic10.Visible = False
        customhomepage.pic10.Visible = False
        customhomepage.lbl10.Visible = False


        txt11.Clear()
        txt11b.Clear()
        txt11.Enabled = False
        txt11b.Enabled = False
        pic11.Visible = False
        customhomepage.pic11.Visible = False
        customhomepage.lbl11.Visible = False

        txt12.Clear()
        txt12b.Clear()
        txt12.Enabled = False
        txt12b.Enabled = False
        pic12.Visible = False
        customhomepage.pic12.Visible = False
        customhomepage.lbl12.Visible = False

        txt13.Clear()
        txt13b.Clear()
        txt13.Enabled = False
        txt13b.Enabled = False
        pic13.Visible = False
        customhomepage.pic13.Visible = False
        customhomepage.lbl13.Visible = False

        txt14.Clear()
        txt14b.Clear()
        txt14.Enabled = False
        txt14b.Enabled = False
        pic14.Visible = False
        customhomepage.pic14.Visible = False
        customhomepage.lbl14.Visible = False

        txt15.Clear()
        txt15b.Clear()
        txt15.Enabled = False
        txt15b.Enabled = False
        pic15.Visible = False
        customhomepage.pic15.Visible = False
        customhomepage.lbl15.Visible = False

        txt16.Clear()
        txt16b.Clear()
        txt16.Enabled = False
        txt16b.Enabled = False
        pic16.Visible = False
        customhomepage.pic16.Visible = False
        customhomepage.lbl16.Visible = False

        txt17.Clear()
        txt17b.Clear()
        txt17.Enabled = False
        txt17b.Enabled = False
        pic17.Visible = False
        customhomepage.pic17.Visible = False
        customhomepage.lbl17.Visible = False

        txt18.Clear()
        txt18b.Clear()
        txt18.Enabled = False
        txt18b.Enabled = False
        pic18.Visible = False
        customhomepage.pic18.Visible = False
        customhomepage.lbl18.Visible = False

        customhomepage.btnadd.Enabled = True
        customhomepage.txtname.Enabled = True
        customhomepage.cbourl.Enabled = True

        ' picsearch on customhomepage is set back to Top 108 and Left 417; no other method in this
        ' class moves it.
        customhomepage.picsearch.Top = 108
        customhomepage.picsearch.Left = 417

        ' txtall gets the same "not all" that each remove handler writes.
        customhomepage.txtall.Text = "not all"


    End Sub


    ''' <summary>
    ''' Clearing the whole list goes through clearemall so that the rows and the tiles on
    ''' customhomepage are reset together.
    ''' </summary>
    Private Sub picclear_Click(sender As System.Object, e As System.EventArgs) Handles picclear.Click
        clearemall()
    End Sub

    Public Sub checkurl()


        ' An exception from any row, including one thrown while buttonmaker writes the page, ends
        ' the checks at that row and shows one general message, so later rows are not checked.
        Try


            If txt1b.Enabled = True Then
                If Not txt1.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt1b.Text & " address begins with http://")
                Else : buttonmaker()
                End If

            End If

            If txt2b.Enabled = True Then
                If Not txt2.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt2b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt3b.Enabled = True Then
                If Not txt3.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt3b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt4b.Enabled = True Then
                If Not txt4.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt4b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt5b.Enabled = True Then
                If Not txt5.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt5b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt6b.Enabled = True Then
                If Not txt6.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt6b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt7b.Enabled = True Then
                If Not txt7.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt7b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt8b.Enabled = True Then
                If Not txt8.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt8b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt9b.Enabled = True Then
                If Not txt9.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt9b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt10b.Enabled = True Then
                If Not txt10.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt10b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt11b.Enabled = True Then
                If Not txt11.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt11b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt12b.Enabled = True Then
                If Not txt12.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt12b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt13b.Enabled = True Then
                If Not txt13.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt13b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt14b.Enabled = True Then
                If Not txt14.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt14b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt15b.Enabled = True Then
                If Not txt15.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt15b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt16b.Enabled = True Then
                If Not txt16.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt16b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            If txt17b.Enabled = True Then
                If Not txt17.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt17b.Text & " address begins with http://")

                Else : buttonmaker()
                End If
            End If

            ' A warning for one row does not stop the page being written for the valid rows
            ' checked before or after it, and buttonmaker leaves the warned row off the page by
            ' its own test.
            If txt18b.Enabled = True Then
                If Not txt18.Text.Contains("http://") Then
                    MsgBox("Make sure " & txt18b.Text & " address begins with http://")
                Else : buttonmaker()
                End If
            End If


        Catch ex As Exception : MsgBox("Error with Web Addresses")

        End Try


    End Sub

    ''' <summary>
    ''' Writes Webpage Files\Homepage.htm whole: the HTML pieces in lbl1 to lbl8 with the values
    ''' chosen on customhomepage between them, the logo and search box, then a tile for every
    ''' enabled row whose address holds http://, six to a line. checkurl calls it once for each such
    ''' row, and every call writes the same page.
    ''' </summary>
    Public Sub buttonmaker()
        ' Opening a StreamWriter on a path creates or overwrites the file, so each call replaces
        ' the whole page. The Webpage Files folder must already exist under the startup folder, or
        ' the constructor throws, which checkurl's Try catches.
        Dim page As New System.IO.StreamWriter(Application.StartupPath & "\Webpage Files\Homepage.htm")
        With customhomepage
            ' lbl4 ends with the open BODY tag, which the background's attribute or lbl5 and lbl7
            ' close.
            page.Write(lbl1.Text & .cbofonts.Text & lbl2.Text & .cbofontsize.Text & lbl3.Text & lbl4.Text)
            ' In the colour case, txtbgcolor goes between lbl4 and lbl7, then lbl8 follows; in the
            ' image case, lbl5 and lbl6 wrap the image instead. At most one branch runs.
            If .optbgcolor.Checked = True Then
                page.WriteLine(.txtbgcolor.Text & lbl7.Text & lbl8.Text)
            ElseIf .optbgimage.Checked = True Then
                ' A web address is used as it is; a file on disk by its copy under Wallpapers.
                If .txtbackground.Text.Contains("http://") Or .txtbackground.Text.Contains("https://") Then
                    page.WriteLine(lbl5.Text & .txtbackground.Text & lbl6.Text)
                Else
                    ' Any other text, including an empty txtbackground, makes txtfileimage supply
                    ' the image path.
                    page.WriteLine(lbl5.Text & .txtfileimage.Text & lbl6.Text)
                End If
            End If
            If .chklogo.Checked = True Then
                ' logo.png is a relative reference, so the browser looks for it beside
                ' Homepage.htm.
                page.WriteLine("<IMG SRC=""logo.png""><BR>")
            End If
            ' search stays empty when "No SearchBox" is chosen, so the position checks below then
            ' write only a blank line.
            Dim search As String = ""
            If .cbosearchbox.Text <> "No SearchBox" Then
                ' The form sends the typed text as query field q to the address in txtsearch by
                ' GET, with searchbutton.png as the submit image, also relative to the page.
                search = "<FORM ACTION=""" & .txtsearch.Text & """ METHOD=""GET""><INPUT TYPE=""TEXT"" NAME=""q""><INPUT TYPE=""IMAGE"" SRC=""searchbutton.png""></FORM>"
            End If
            ' A position other than "Above Links" or "Below Links" leaves the search box out even
            ' when one was built.
            If .cbosearchposition.Text = "Above Links" Then
                page.WriteLine(search)
            End If
            ' tiles counts tiles written, not row numbers. With rows 1, 3, 5, 6, 7, 8 and 9 valid,
            ' row 8 gives the sixth tile, so a BR follows it and row 9 starts the next line.
            Dim tiles As Integer = 0
            For row As Integer = 1 To 18
                ' The lookup by Name searches this form's own Controls collection, so every row's
                ' boxes must be direct children named txtN and txtNb. Otherwise it yields Nothing,
                ' reading Enabled throws, and checkurl shows its error message.
                Dim name As Control = Controls("txt" & row & "b")
                Dim address As Control = Controls("txt" & row)
                If name.Enabled = True And address.Text.Contains("http://") Then
                    ' txtnew is written inside the A tag as extra attributes, txtfontcolor follows
                    ' a # in the style, and the name and address go in as typed.
                    page.WriteLine("<A HREF=""" & address.Text & """ " & .txtnew.Text & "><SPAN CLASS=""TILE""><P STYLE=""COLOR:#" & .txtfontcolor.Text & """>" & name.Text & "</P></SPAN></A>")
                    tiles = tiles + 1
                    If tiles Mod 6 = 0 Then
                        page.WriteLine("<BR>")
                    End If
                End If
            Next
            ' When the box goes below, it follows the last tile, after any BR written by the
            ' six-per-line rule.
            If .cbosearchposition.Text = "Below Links" Then
                page.WriteLine(search)
            End If
        End With
        ' Closes the table and the CONTENT layer that lbl6 and lbl8 open.
        page.WriteLine("</TD></TR></TABLE>")
        ' These closing tags are written whatever options were chosen, so every page written here
        ' ends the same way.
        page.WriteLine("</DIV>")
        page.WriteLine("</BODY>")
        page.WriteLine("</HTML>")
        ' Close flushes the buffered text to Homepage.htm and releases the file, so the next call
        ' can open it again.
        page.Close()
    End Sub


End Class
