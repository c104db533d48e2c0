' Keeps the custom home page's files and form controls in step. savelinks writes the link fields
' of urllist to Links.txt; loadpage either restores settings and links from disk or, when the
' Webpage Files folder is missing, builds that folder from embedded images and empty files.
' loadsettings fills this form's controls from Settings.txt by reading one line per control in a
' fixed order. Both files are positional, so their readers and writers must keep the same line
' order.
Imports System.Drawing
Imports System.Drawing.Text
Imports System.IO
Imports System.Diagnostics.FileVersionInfo

Imports Microsoft.Win32

Partial Public Class customhomepage
    Inherits System.Windows.Forms.Form

    Public Sub savelinks()
        Try
            ' The StreamWriter path constructor replaces any existing Links.txt, so each save
            ' rewrites the whole list rather than appending to it.
            Dim writelinks As New StreamWriter(Application.StartupPath & "\Webpage Files\Links.txt")

            'link #1
            If urllist.txt1b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                ' Only the Enabled flag of the txtNb box picks the branch. The txtN box is written
                ' as it stands.
                writelinks.WriteLine(urllist.txt1b.Text)
                writelinks.WriteLine(urllist.txt1.Text)
            End If

            'link #2
            If urllist.txt2b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt2b.Text)
                writelinks.WriteLine(urllist.txt2.Text)
            End If

            'link #3
            If urllist.txt3b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt3b.Text)
                writelinks.WriteLine(urllist.txt3.Text)
            End If

            'link #4
            If urllist.txt4b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt4b.Text)
                writelinks.WriteLine(urllist.txt4.Text)
            End If

            'link #5
            If urllist.txt5b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt5b.Text)
                writelinks.WriteLine(urllist.txt5.Text)
            End If

            'link #6
            If urllist.txt6b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt6b.Text)
                writelinks.WriteLine(urllist.txt6.Text)
            End If

            'link #7
            If urllist.txt7b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt7b.Text)
                writelinks.WriteLine(urllist.txt7.Text)
            End If

            'link #8
            If urllist.txt8b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt8b.Text)
                writelinks.WriteLine(urllist.txt8.Text)
            End If

            'link #9
            If urllist.txt9b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt9b.Text)
                writelinks.WriteLine(urllist.txt9.Text)
            End If

            'link #10
            If urllist.txt10b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt10b.Text)
                writelinks.WriteLine(urllist.txt10.Text)
            End If

            'link #11
            If urllist.txt11b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt11b.Text)
                writelinks.WriteLine(urllist.txt11.Text)
            End If

            'link #12
            If urllist.txt12b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt12b.Text)
                writelinks.WriteLine(urllist.txt12.Text)
            End If

            'link #13
            If urllist.txt13b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt13b.Text)
                writelinks.WriteLine(urllist.txt13.Text)
            End If

            'link #14
            If urllist.txt14b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt14b.Text)
                writelinks.WriteLine(urllist.txt14.Text)
            End If

            'link #15
            If urllist.txt15b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt15b.Text)
                writelinks.WriteLine(urllist.txt15.Text)
            End If

            'link #16
            If urllist.txt16b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt16b.Text)
                writelinks.WriteLine(urllist.txt16.Text)
            End If

            'link #17
            If urllist.txt17b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt17b.Text)
                writelinks.WriteLine(urllist.txt17.Text)
            End If

            'link #18
            If urllist.txt18b.Enabled = False Then
                writelinks.WriteLine("")
                writelinks.WriteLine("")
            Else
                writelinks.WriteLine(urllist.txt18b.Text)
                writelinks.WriteLine(urllist.txt18.Text)
            End If

            ' Closing flushes the buffered lines to the file. Without it the file may stay empty
            ' or incomplete.
            writelinks.Close()
        Catch ex As Exception
            ' Any failure, such as a missing Webpage Files folder or a locked file, only shows
            ' this message. No partial cleanup is done.
            MsgBox("Error Saving Links")
        End Try
    End Sub
    ''' <summary>
    ''' The existence of the Webpage Files folder alone decides between a normal load and a
    ''' first-run setup. Settings.txt and Links.txt are not checked on their own.
    ''' </summary>
    Public Sub loadpage()
        Try
            'check to see if directory exists
            If Directory.Exists(Application.StartupPath & "\Webpage Files") Then
                'it does, so we don't have to
                loadsettings()
                ' Settings load before links, so the checkforcolors call inside loadsettings runs
                ' before any link data is read.
                loadlinks()
                'it doesn't so we need to create it and populate it with files
            Else
                ' One writer variable is reused to create both empty files below.
                Dim sw As StreamWriter

                ' CreateDirectory does nothing if the folder is already there. Wallpapers is
                ' created second because it sits inside Webpage Files.
                Directory.CreateDirectory(Application.StartupPath & "\Webpage Files")
                Directory.CreateDirectory(Application.StartupPath & "\Webpage Files\Wallpapers")
                'extract embedded webpage items
                embeddeditems.SaveToDisk("icon.png", Application.StartupPath & "\Webpage Files\icon.png")
                ' Each embedded resource is extracted under a fixed file name. Other code may look
                ' for these images at exactly these paths.
                embeddeditems.SaveToDisk("searchbutton.png", Application.StartupPath & "\Webpage Files\searchbutton.png")
                embeddeditems.SaveToDisk("underlay.png", Application.StartupPath & "\Webpage Files\underlay.png")
                embeddeditems.SaveToDisk("logo.png", Application.StartupPath & "\Webpage Files\logo.png")
                embeddeditems.SaveToDisk("HMBG.jpg", Application.StartupPath & "\Webpage Files\wallpapers\HMBG.jpg")
                'create blank settings file
                sw = New StreamWriter(Application.StartupPath & "\Settings.txt")
                ' The settings file is created empty, not filled with defaults. On the next start,
                ' loadsettings reads it as end-of-file on every line.
                sw.Close()
                'set default settings
                loaddefaults()
                'create default link file
                sw = New StreamWriter(Application.StartupPath & "\Webpage Files\Links.txt")
                ' An empty Links.txt lets later reads open the file without failing on a missing
                ' path.
                sw.Close()
                'set background image
                txtbgimage.Text = Application.StartupPath & "\Webpage Files\wallpapers\HMBG.jpg"
            End If
        Catch ex As Exception
            ' Any exception during either branch falls back to default settings. Links are not
            ' loaded in that case.
            loaddefaults()

        End Try
    End Sub
    ''' <summary>
    ''' Reads 13 lines in this order: new window, logo, colour option, colour, image option, image
    ''' path, font, font size, font colour, search box, search position, ie flag and the all/not all
    ''' mode. This order must match whatever writes Settings.txt.
    ''' </summary>
    Public Sub loadsettings()
        Try
            Dim path As String = Application.StartupPath & "\Settings.txt"
            Dim sr As New StreamReader(path)

            ' At end of file ReadLine returns Nothing, and VB compares Nothing to "True" as an
            ' empty string. A short or empty file therefore unchecks the remaining boxes instead
            ' of throwing.
            If sr.ReadLine = "True" Then
                chknewindow.Checked = True
            Else
                chknewindow.Checked = False
            End If

            If sr.ReadLine = "True" Then
                chklogo.Checked = True
            Else
                chklogo.Checked = False
            End If
            If sr.ReadLine = "True" Then
                optbgcolor.Checked = True
            Else
                optbgcolor.Checked = False
            End If

            ' Text values are taken as read. A Nothing from end of file leaves the box empty.
            cbobgcolor.Text = sr.ReadLine

            If sr.ReadLine = "True" Then
                optbgimage.Checked = True
            Else
                optbgimage.Checked = False
            End If

            txtbgimage.Text = sr.ReadLine

            cbofonts.Text = sr.ReadLine
            cbofontsize.Text = sr.ReadLine
            cbofontcolor.Text = sr.ReadLine
            cbosearchbox.Text = sr.ReadLine
            cbosearchposition.Text = sr.ReadLine

            If sr.ReadLine = "True" Then
                chkie.Checked = True
            Else
                chkie.Checked = False
            End If

            ' The last line holds the link-entry mode, which is applied below after the reader is
            ' closed.
            txtall.Text = sr.ReadLine

            ' The reader is closed before the controls are adjusted, which frees Settings.txt for
            ' other code.
            sr.Close()

            ' Only the exact strings "not all" and "all" change the entry controls. Any other
            ' value, including an empty one, leaves btnadd, cbourl and txtname as they were.
            If txtall.Text = "not all" Then
                'enable boxes
                btnadd.Enabled = True
                cbourl.Enabled = True
                txtname.Enabled = True
            ElseIf txtall.Text = "all" Then
                btnadd.Enabled = False
                cbourl.Enabled = False
                txtname.Enabled = False
            End If
            ' checkforcolors runs only in colour mode, after cbobgcolor has already been filled
            ' from the file.
            If optbgcolor.Checked Then
                checkforcolors()
            End If
        Catch ex As Exception
            ' A missing or unreadable Settings.txt shows this message and then falls back to
            ' loaddefaults. Controls filled before the failure keep their values unless
            ' loaddefaults overwrites them.
            MsgBox("Error loading Application Settings, Loading Default Settings")
            loaddefaults()
        End Try
    End Sub
End Class
