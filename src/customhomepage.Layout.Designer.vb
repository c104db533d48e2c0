Partial Class customhomepage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customhomepage))
    Me.txtall = New System.Windows.Forms.TextBox()
    Me.chklogo = New System.Windows.Forms.CheckBox()
    Me.txtbgcolor = New System.Windows.Forms.TextBox()
    Me.getpic = New System.Windows.Forms.OpenFileDialog()
    Me.txtfontcolor = New System.Windows.Forms.TextBox()
    Me.txtfileimage = New System.Windows.Forms.TextBox()
    Me.chkie = New System.Windows.Forms.CheckBox()
    Me.txtbackground = New System.Windows.Forms.TextBox()
    Me.txtsearch = New System.Windows.Forms.TextBox()
    Me.txtnew = New System.Windows.Forms.TextBox()
    Me.cbosearchposition = New System.Windows.Forms.ComboBox()
    Me.cbosearchbox = New System.Windows.Forms.ComboBox()
    Me.btnlist = New System.Windows.Forms.Button()
    Me.btnadd = New System.Windows.Forms.Button()
    Me.cbourl = New System.Windows.Forms.ComboBox()
    Me.txtname = New System.Windows.Forms.TextBox()
    Me.chknewindow = New System.Windows.Forms.CheckBox()
    Me.lblname = New System.Windows.Forms.Label()
    Me.lblurl = New System.Windows.Forms.Label()
    Me.btnapply = New System.Windows.Forms.Button()
    Me.btnclose = New System.Windows.Forms.Button()
    Me.cbofontcolor = New System.Windows.Forms.ComboBox()
    Me.cbofonts = New System.Windows.Forms.ComboBox()
    Me.cbobgcolor = New System.Windows.Forms.ComboBox()
    Me.optbgcolor = New System.Windows.Forms.RadioButton()
    Me.lblfont = New System.Windows.Forms.Label()
    Me.cbofontsize = New System.Windows.Forms.ComboBox()
    Me.optbgimage = New System.Windows.Forms.RadioButton()
    Me.lblurlbg = New System.Windows.Forms.Label()
    Me.txtbgimage = New System.Windows.Forms.TextBox()
    Me.btnbrowse = New System.Windows.Forms.Button()
    Me.ttp = New System.Windows.Forms.ToolTip(Me.components)
    Me.picdonate = New System.Windows.Forms.PictureBox()
    Me.pnlbg = New System.Windows.Forms.Panel()
    Me.pictitle = New System.Windows.Forms.PictureBox()
    Me.lbltip = New System.Windows.Forms.Label()
    Me.lbl1 = New System.Windows.Forms.Label()
    Me.lbl18 = New System.Windows.Forms.Label()
    Me.picsearch = New System.Windows.Forms.PictureBox()
    Me.pic18 = New System.Windows.Forms.PictureBox()
    Me.lbl17 = New System.Windows.Forms.Label()
    Me.lbl2 = New System.Windows.Forms.Label()
    Me.pic17 = New System.Windows.Forms.PictureBox()
    Me.lbl16 = New System.Windows.Forms.Label()
    Me.lbl3 = New System.Windows.Forms.Label()
    Me.pic16 = New System.Windows.Forms.PictureBox()
    Me.lbl15 = New System.Windows.Forms.Label()
    Me.lbl4 = New System.Windows.Forms.Label()
    Me.pic15 = New System.Windows.Forms.PictureBox()
    Me.lbl14 = New System.Windows.Forms.Label()
    Me.lbl5 = New System.Windows.Forms.Label()
    Me.pic14 = New System.Windows.Forms.PictureBox()
    Me.lbl13 = New System.Windows.Forms.Label()
    Me.lbl6 = New System.Windows.Forms.Label()
    Me.pic13 = New System.Windows.Forms.PictureBox()
    Me.lbl12 = New System.Windows.Forms.Label()
    Me.lbl7 = New System.Windows.Forms.Label()
    Me.pic12 = New System.Windows.Forms.PictureBox()
    Me.lbl11 = New System.Windows.Forms.Label()
    Me.lbl8 = New System.Windows.Forms.Label()
    Me.pic11 = New System.Windows.Forms.PictureBox()
    Me.lbl10 = New System.Windows.Forms.Label()
    Me.lbl9 = New System.Windows.Forms.Label()
    Me.pic10 = New System.Windows.Forms.PictureBox()
    Me.pic1 = New System.Windows.Forms.PictureBox()
    Me.pic2 = New System.Windows.Forms.PictureBox()
    Me.pic3 = New System.Windows.Forms.PictureBox()
    Me.pic4 = New System.Windows.Forms.PictureBox()
    Me.pic5 = New System.Windows.Forms.PictureBox()
    Me.pic6 = New System.Windows.Forms.PictureBox()
    Me.pic7 = New System.Windows.Forms.PictureBox()
    Me.pic8 = New System.Windows.Forms.PictureBox()
    Me.pic9 = New System.Windows.Forms.PictureBox()
    CType(Me.picdonate, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlbg.SuspendLayout()
    CType(Me.pictitle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picsearch, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'txtall
    '
    Me.txtall.Location = New System.Drawing.Point(976, 292)
    Me.txtall.Name = "txtall"
    Me.txtall.Size = New System.Drawing.Size(100, 20)
    Me.txtall.TabIndex = 248
    Me.txtall.Text = "not all"
    '
    'chklogo
    '
    Me.chklogo.AutoSize = True
    Me.chklogo.Checked = True
    Me.chklogo.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chklogo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chklogo.Location = New System.Drawing.Point(179, 103)
    Me.chklogo.Name = "chklogo"
    Me.chklogo.Size = New System.Drawing.Size(98, 19)
    Me.chklogo.TabIndex = 246
    Me.chklogo.Text = "Display Logo"
    Me.chklogo.UseVisualStyleBackColor = True
    '
    'txtbgcolor
    '
    Me.txtbgcolor.Location = New System.Drawing.Point(976, 119)
    Me.txtbgcolor.Name = "txtbgcolor"
    Me.txtbgcolor.Size = New System.Drawing.Size(100, 20)
    Me.txtbgcolor.TabIndex = 245
    '
    'txtfontcolor
    '
    Me.txtfontcolor.Location = New System.Drawing.Point(976, 91)
    Me.txtfontcolor.Name = "txtfontcolor"
    Me.txtfontcolor.Size = New System.Drawing.Size(100, 20)
    Me.txtfontcolor.TabIndex = 244
    '
    'txtfileimage
    '
    Me.txtfileimage.Location = New System.Drawing.Point(976, 266)
    Me.txtfileimage.Name = "txtfileimage"
    Me.txtfileimage.Size = New System.Drawing.Size(100, 20)
    Me.txtfileimage.TabIndex = 243
    '
    'chkie
    '
    Me.chkie.AutoSize = True
    Me.chkie.Checked = True
    Me.chkie.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chkie.Location = New System.Drawing.Point(588, 91)
    Me.chkie.Name = "chkie"
    Me.chkie.Size = New System.Drawing.Size(201, 19)
    Me.chkie.TabIndex = 233
    Me.chkie.Text = "Set Internet Explorer Homepage"
    Me.chkie.UseVisualStyleBackColor = True
    '
    'txtbackground
    '
    Me.txtbackground.Location = New System.Drawing.Point(976, 240)
    Me.txtbackground.Name = "txtbackground"
    Me.txtbackground.Size = New System.Drawing.Size(100, 20)
    Me.txtbackground.TabIndex = 241
    '
    'txtsearch
    '
    Me.txtsearch.Location = New System.Drawing.Point(976, 42)
    Me.txtsearch.Name = "txtsearch"
    Me.txtsearch.Size = New System.Drawing.Size(100, 20)
    Me.txtsearch.TabIndex = 242
    '
    'txtnew
    '
    Me.txtnew.Location = New System.Drawing.Point(976, 6)
    Me.txtnew.Name = "txtnew"
    Me.txtnew.Size = New System.Drawing.Size(100, 20)
    Me.txtnew.TabIndex = 240
    '
    'cbosearchposition
    '
    Me.cbosearchposition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbosearchposition.FormattingEnabled = True
    Me.cbosearchposition.Items.AddRange(New Object() {"Above Links", "Below Links"})
    Me.cbosearchposition.Location = New System.Drawing.Point(699, 63)
    Me.cbosearchposition.Name = "cbosearchposition"
    Me.cbosearchposition.Size = New System.Drawing.Size(97, 22)
    Me.cbosearchposition.TabIndex = 239
    Me.cbosearchposition.Text = "Below Links"
    '
    'cbosearchbox
    '
    Me.cbosearchbox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbosearchbox.FormattingEnabled = True
    Me.cbosearchbox.Items.AddRange(New Object() {"No SearchBox", "Bing", "Google", "Yahoo"})
    Me.cbosearchbox.Location = New System.Drawing.Point(586, 63)
    Me.cbosearchbox.Name = "cbosearchbox"
    Me.cbosearchbox.Size = New System.Drawing.Size(107, 22)
    Me.cbosearchbox.TabIndex = 238
    Me.cbosearchbox.Text = "No SearchBox"
    '
    'btnlist
    '
    Me.btnlist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnlist.Location = New System.Drawing.Point(217, 52)
    Me.btnlist.Name = "btnlist"
    Me.btnlist.Size = New System.Drawing.Size(60, 40)
    Me.btnlist.TabIndex = 237
    Me.btnlist.Text = "View List"
    Me.btnlist.UseVisualStyleBackColor = True
    '
    'btnadd
    '
    Me.btnadd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnadd.Location = New System.Drawing.Point(217, 3)
    Me.btnadd.Name = "btnadd"
    Me.btnadd.Size = New System.Drawing.Size(60, 40)
    Me.btnadd.TabIndex = 236
    Me.btnadd.Text = "Add"
    Me.btnadd.UseVisualStyleBackColor = True
    '
    'cbourl
    '
    Me.cbourl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbourl.FormattingEnabled = True
    Me.cbourl.Items.AddRange(New Object() {"http://", "http://www.mivaren.com", "http://forum.mivaren.com", "http://www.bing.com", "http://www.facebook.com", "http://www.myspace.com", "http://www.microsoft.com", "http://www.deviantart.com", "http://www.lifehacker.com", "http://www.hotmail.com", "http://www.yahoo.com", "http://www.google.com", "http://wordpress.org", "https://www.blogger.com", "http://www.msn.com", "http://www.wikipedia.org", "http://www.imdb.com"})
    Me.cbourl.Location = New System.Drawing.Point(6, 59)
    Me.cbourl.Name = "cbourl"
    Me.cbourl.Size = New System.Drawing.Size(203, 22)
    Me.cbourl.TabIndex = 219
    Me.cbourl.Text = "http://"
    Me.ttp.SetToolTip(Me.cbourl, "Make sure to include the full url beginning with http:// ")
    '
    'txtname
    '
    Me.txtname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtname.Location = New System.Drawing.Point(6, 19)
    Me.txtname.Name = "txtname"
    Me.txtname.Size = New System.Drawing.Size(203, 20)
    Me.txtname.TabIndex = 218
    '
    'chknewindow
    '
    Me.chknewindow.AutoSize = True
    Me.chknewindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chknewindow.Location = New System.Drawing.Point(5, 104)
    Me.chknewindow.Name = "chknewindow"
    Me.chknewindow.Size = New System.Drawing.Size(156, 18)
    Me.chknewindow.TabIndex = 220
    Me.chknewindow.Text = "Open links in New Window"
    Me.chknewindow.UseVisualStyleBackColor = True
    '
    'lblname
    '
    Me.lblname.AutoSize = True
    Me.lblname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblname.Location = New System.Drawing.Point(11, 2)
    Me.lblname.Name = "lblname"
    Me.lblname.Size = New System.Drawing.Size(120, 14)
    Me.lblname.TabIndex = 221
    Me.lblname.Text = "Enter a Name to display"
    '
    'lblurl
    '
    Me.lblurl.AutoSize = True
    Me.lblurl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblurl.Location = New System.Drawing.Point(11, 42)
    Me.lblurl.Name = "lblurl"
    Me.lblurl.Size = New System.Drawing.Size(117, 14)
    Me.lblurl.TabIndex = 222
    Me.lblurl.Text = "Choose or Enter a URL"
    '
    'btnapply
    '
    Me.btnapply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnapply.Location = New System.Drawing.Point(807, 60)
    Me.btnapply.Name = "btnapply"
    Me.btnapply.Size = New System.Drawing.Size(60, 40)
    Me.btnapply.TabIndex = 234
    Me.btnapply.Text = "Create"
    Me.btnapply.UseVisualStyleBackColor = True
    '
    'btnclose
    '
    Me.btnclose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnclose.Location = New System.Drawing.Point(873, 60)
    Me.btnclose.Name = "btnclose"
    Me.btnclose.Size = New System.Drawing.Size(60, 40)
    Me.btnclose.TabIndex = 235
    Me.btnclose.Text = "Close"
    Me.btnclose.UseVisualStyleBackColor = True
    '
    'cbofontcolor
    '
    Me.cbofontcolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbofontcolor.FormattingEnabled = True
    Me.cbofontcolor.Items.AddRange(New Object() {"Black", "Blue", "Gray", "Green", "Orange", "Pink", "Purple", "Red", "White", "Yellow"})
    Me.cbofontcolor.Location = New System.Drawing.Point(733, 27)
    Me.cbofontcolor.Name = "cbofontcolor"
    Me.cbofontcolor.Size = New System.Drawing.Size(63, 22)
    Me.cbofontcolor.TabIndex = 232
    Me.cbofontcolor.Text = "Black"
    '
    'cbofonts
    '
    Me.cbofonts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbofonts.FormattingEnabled = True
    Me.cbofonts.Location = New System.Drawing.Point(586, 27)
    Me.cbofonts.Name = "cbofonts"
    Me.cbofonts.Size = New System.Drawing.Size(97, 22)
    Me.cbofonts.TabIndex = 229
    Me.cbofonts.Text = "Arial"
    '
    'cbobgcolor
    '
    Me.cbobgcolor.Enabled = False
    Me.cbobgcolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbobgcolor.FormattingEnabled = True
    Me.cbobgcolor.Items.AddRange(New Object() {"Black", "Blue", "Gray", "Green", "Orange", "Pink", "Purple", "Red", "White", "Yellow"})
    Me.cbobgcolor.Location = New System.Drawing.Point(432, 9)
    Me.cbobgcolor.Name = "cbobgcolor"
    Me.cbobgcolor.Size = New System.Drawing.Size(64, 22)
    Me.cbobgcolor.TabIndex = 224
    Me.cbobgcolor.Text = "White"
    '
    'optbgcolor
    '
    Me.optbgcolor.AutoSize = True
    Me.optbgcolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.optbgcolor.Location = New System.Drawing.Point(293, 11)
    Me.optbgcolor.Name = "optbgcolor"
    Me.optbgcolor.Size = New System.Drawing.Size(133, 18)
    Me.optbgcolor.TabIndex = 223
    Me.optbgcolor.Text = "Use Background Color"
    Me.optbgcolor.UseVisualStyleBackColor = True
    '
    'lblfont
    '
    Me.lblfont.AutoSize = True
    Me.lblfont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblfont.Location = New System.Drawing.Point(585, 10)
    Me.lblfont.Name = "lblfont"
    Me.lblfont.Size = New System.Drawing.Size(181, 14)
    Me.lblfont.TabIndex = 230
    Me.lblfont.Text = "Select the Font Type, Size and Color"
    '
    'cbofontsize
    '
    Me.cbofontsize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbofontsize.FormattingEnabled = True
    Me.cbofontsize.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
    Me.cbofontsize.Location = New System.Drawing.Point(689, 27)
    Me.cbofontsize.Name = "cbofontsize"
    Me.cbofontsize.Size = New System.Drawing.Size(38, 22)
    Me.cbofontsize.TabIndex = 231
    Me.cbofontsize.Text = "14"
    '
    'optbgimage
    '
    Me.optbgimage.AutoSize = True
    Me.optbgimage.Checked = True
    Me.optbgimage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.optbgimage.Location = New System.Drawing.Point(293, 42)
    Me.optbgimage.Name = "optbgimage"
    Me.optbgimage.Size = New System.Drawing.Size(136, 18)
    Me.optbgimage.TabIndex = 225
    Me.optbgimage.TabStop = True
    Me.optbgimage.Text = "Use Background Image"
    Me.optbgimage.UseVisualStyleBackColor = True
    '
    'lblurlbg
    '
    Me.lblurlbg.AutoSize = True
    Me.lblurlbg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblurlbg.Location = New System.Drawing.Point(294, 74)
    Me.lblurlbg.Name = "lblurlbg"
    Me.lblurlbg.Size = New System.Drawing.Size(202, 14)
    Me.lblurlbg.TabIndex = 228
    Me.lblurlbg.Text = "Enter URL of Image or Browse for Image"
    '
    'txtbgimage
    '
    Me.txtbgimage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtbgimage.Location = New System.Drawing.Point(293, 102)
    Me.txtbgimage.Name = "txtbgimage"
    Me.txtbgimage.Size = New System.Drawing.Size(269, 20)
    Me.txtbgimage.TabIndex = 226
    Me.ttp.SetToolTip(Me.txtbgimage, "if using image from web make sure to include the full url beginning with http://")
    '
    'btnbrowse
    '
    Me.btnbrowse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnbrowse.Location = New System.Drawing.Point(502, 55)
    Me.btnbrowse.Name = "btnbrowse"
    Me.btnbrowse.Size = New System.Drawing.Size(60, 40)
    Me.btnbrowse.TabIndex = 227
    Me.btnbrowse.Text = "Browse"
    Me.btnbrowse.UseVisualStyleBackColor = True
    '
    'picdonate
    '
    Me.picdonate.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.Donate
    Me.picdonate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.picdonate.Cursor = System.Windows.Forms.Cursors.Hand
    Me.picdonate.Location = New System.Drawing.Point(875, 6)
    Me.picdonate.Name = "picdonate"
    Me.picdonate.Size = New System.Drawing.Size(50, 50)
    Me.picdonate.TabIndex = 249
    Me.picdonate.TabStop = False
    Me.ttp.SetToolTip(Me.picdonate, "Donations go to further my projects and are not affiliated with MivaRen")
    '
    'pnlbg
    '
    Me.pnlbg.BackColor = System.Drawing.Color.Transparent
    Me.pnlbg.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.HMBG
    Me.pnlbg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pnlbg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.pnlbg.Controls.Add(Me.pictitle)
    Me.pnlbg.Controls.Add(Me.lbltip)
    Me.pnlbg.Controls.Add(Me.lbl1)
    Me.pnlbg.Controls.Add(Me.lbl18)
    Me.pnlbg.Controls.Add(Me.picsearch)
    Me.pnlbg.Controls.Add(Me.pic18)
    Me.pnlbg.Controls.Add(Me.lbl17)
    Me.pnlbg.Controls.Add(Me.lbl2)
    Me.pnlbg.Controls.Add(Me.pic17)
    Me.pnlbg.Controls.Add(Me.lbl16)
    Me.pnlbg.Controls.Add(Me.lbl3)
    Me.pnlbg.Controls.Add(Me.pic16)
    Me.pnlbg.Controls.Add(Me.lbl15)
    Me.pnlbg.Controls.Add(Me.lbl4)
    Me.pnlbg.Controls.Add(Me.pic15)
    Me.pnlbg.Controls.Add(Me.lbl14)
    Me.pnlbg.Controls.Add(Me.lbl5)
    Me.pnlbg.Controls.Add(Me.pic14)
    Me.pnlbg.Controls.Add(Me.lbl13)
    Me.pnlbg.Controls.Add(Me.lbl6)
    Me.pnlbg.Controls.Add(Me.pic13)
    Me.pnlbg.Controls.Add(Me.lbl12)
    Me.pnlbg.Controls.Add(Me.lbl7)
    Me.pnlbg.Controls.Add(Me.pic12)
    Me.pnlbg.Controls.Add(Me.lbl11)
    Me.pnlbg.Controls.Add(Me.lbl8)
    Me.pnlbg.Controls.Add(Me.pic11)
    Me.pnlbg.Controls.Add(Me.lbl10)
    Me.pnlbg.Controls.Add(Me.lbl9)
    Me.pnlbg.Controls.Add(Me.pic10)
    Me.pnlbg.Controls.Add(Me.pic1)
    Me.pnlbg.Controls.Add(Me.pic2)
    Me.pnlbg.Controls.Add(Me.pic3)
    Me.pnlbg.Controls.Add(Me.pic4)
    Me.pnlbg.Controls.Add(Me.pic5)
    Me.pnlbg.Controls.Add(Me.pic6)
    Me.pnlbg.Controls.Add(Me.pic7)
    Me.pnlbg.Controls.Add(Me.pic8)
    Me.pnlbg.Controls.Add(Me.pic9)
    Me.pnlbg.Location = New System.Drawing.Point(-8, 129)
    Me.pnlbg.Name = "pnlbg"
    Me.pnlbg.Size = New System.Drawing.Size(956, 440)
    Me.pnlbg.TabIndex = 217
    '
    'pictitle
    '
    Me.pictitle.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniLogotitle
    Me.pictitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pictitle.Location = New System.Drawing.Point(891, 404)
    Me.pictitle.Name = "pictitle"
    Me.pictitle.Size = New System.Drawing.Size(48, 10)
    Me.pictitle.TabIndex = 38
    Me.pictitle.TabStop = False
    '
    'lbltip
    '
    Me.lbltip.BackColor = System.Drawing.Color.Transparent
    Me.lbltip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbltip.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbltip.Location = New System.Drawing.Point(-2, 400)
    Me.lbltip.Name = "lbltip"
    Me.lbltip.Size = New System.Drawing.Size(956, 14)
    Me.lbltip.TabIndex = 38
    Me.lbltip.Text = "*This is just a quick preview of what the homepage will look like and does not re" & _
        "flect 100% how the homepage will appear in your browser"
    '
    'lbl1
    '
    Me.lbl1.BackColor = System.Drawing.Color.Transparent
    Me.lbl1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl1.Location = New System.Drawing.Point(326, 147)
    Me.lbl1.Name = "lbl1"
    Me.lbl1.Size = New System.Drawing.Size(42, 22)
    Me.lbl1.TabIndex = 2
    Me.lbl1.Text = "Name"
    Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl1.Visible = False
    '
    'lbl18
    '
    Me.lbl18.BackColor = System.Drawing.Color.Transparent
    Me.lbl18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl18.Location = New System.Drawing.Point(596, 255)
    Me.lbl18.Name = "lbl18"
    Me.lbl18.Size = New System.Drawing.Size(42, 22)
    Me.lbl18.TabIndex = 37
    Me.lbl18.Text = "Name"
    Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl18.Visible = False
    '
    'picsearch
    '
    Me.picsearch.BackgroundImage = CType(resources.GetObject("picsearch.BackgroundImage"), System.Drawing.Image)
    Me.picsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.picsearch.Location = New System.Drawing.Point(417, 232)
    Me.picsearch.Name = "picsearch"
    Me.picsearch.Size = New System.Drawing.Size(130, 10)
    Me.picsearch.TabIndex = 3
    Me.picsearch.TabStop = False
    '
    'pic18
    '
    Me.pic18.BackColor = System.Drawing.Color.Transparent
    Me.pic18.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic18.Location = New System.Drawing.Point(593, 232)
    Me.pic18.Name = "pic18"
    Me.pic18.Size = New System.Drawing.Size(48, 48)
    Me.pic18.TabIndex = 36
    Me.pic18.TabStop = False
    Me.pic18.Visible = False
    '
    'lbl17
    '
    Me.lbl17.BackColor = System.Drawing.Color.Transparent
    Me.lbl17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl17.Location = New System.Drawing.Point(542, 255)
    Me.lbl17.Name = "lbl17"
    Me.lbl17.Size = New System.Drawing.Size(42, 22)
    Me.lbl17.TabIndex = 35
    Me.lbl17.Text = "Name"
    Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl17.Visible = False
    '
    'lbl2
    '
    Me.lbl2.BackColor = System.Drawing.Color.Transparent
    Me.lbl2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl2.Location = New System.Drawing.Point(380, 147)
    Me.lbl2.Name = "lbl2"
    Me.lbl2.Size = New System.Drawing.Size(42, 22)
    Me.lbl2.TabIndex = 5
    Me.lbl2.Text = "Name"
    Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl2.Visible = False
    '
    'pic17
    '
    Me.pic17.BackColor = System.Drawing.Color.Transparent
    Me.pic17.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic17.Location = New System.Drawing.Point(539, 232)
    Me.pic17.Name = "pic17"
    Me.pic17.Size = New System.Drawing.Size(48, 48)
    Me.pic17.TabIndex = 34
    Me.pic17.TabStop = False
    Me.pic17.Visible = False
    '
    'lbl16
    '
    Me.lbl16.BackColor = System.Drawing.Color.Transparent
    Me.lbl16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl16.Location = New System.Drawing.Point(488, 255)
    Me.lbl16.Name = "lbl16"
    Me.lbl16.Size = New System.Drawing.Size(42, 22)
    Me.lbl16.TabIndex = 33
    Me.lbl16.Text = "Name"
    Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl16.Visible = False
    '
    'lbl3
    '
    Me.lbl3.BackColor = System.Drawing.Color.Transparent
    Me.lbl3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl3.Location = New System.Drawing.Point(434, 147)
    Me.lbl3.Name = "lbl3"
    Me.lbl3.Size = New System.Drawing.Size(42, 22)
    Me.lbl3.TabIndex = 7
    Me.lbl3.Text = "Name"
    Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl3.Visible = False
    '
    'pic16
    '
    Me.pic16.BackColor = System.Drawing.Color.Transparent
    Me.pic16.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic16.Location = New System.Drawing.Point(485, 232)
    Me.pic16.Name = "pic16"
    Me.pic16.Size = New System.Drawing.Size(48, 48)
    Me.pic16.TabIndex = 32
    Me.pic16.TabStop = False
    Me.pic16.Visible = False
    '
    'lbl15
    '
    Me.lbl15.BackColor = System.Drawing.Color.Transparent
    Me.lbl15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl15.Location = New System.Drawing.Point(434, 255)
    Me.lbl15.Name = "lbl15"
    Me.lbl15.Size = New System.Drawing.Size(42, 22)
    Me.lbl15.TabIndex = 31
    Me.lbl15.Text = "Name"
    Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl15.Visible = False
    '
    'lbl4
    '
    Me.lbl4.BackColor = System.Drawing.Color.Transparent
    Me.lbl4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl4.Location = New System.Drawing.Point(488, 147)
    Me.lbl4.Name = "lbl4"
    Me.lbl4.Size = New System.Drawing.Size(42, 22)
    Me.lbl4.TabIndex = 9
    Me.lbl4.Text = "Name"
    Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl4.Visible = False
    '
    'pic15
    '
    Me.pic15.BackColor = System.Drawing.Color.Transparent
    Me.pic15.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic15.Location = New System.Drawing.Point(431, 232)
    Me.pic15.Name = "pic15"
    Me.pic15.Size = New System.Drawing.Size(48, 48)
    Me.pic15.TabIndex = 30
    Me.pic15.TabStop = False
    Me.pic15.Visible = False
    '
    'lbl14
    '
    Me.lbl14.BackColor = System.Drawing.Color.Transparent
    Me.lbl14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl14.Location = New System.Drawing.Point(380, 255)
    Me.lbl14.Name = "lbl14"
    Me.lbl14.Size = New System.Drawing.Size(42, 22)
    Me.lbl14.TabIndex = 29
    Me.lbl14.Text = "Name"
    Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl14.Visible = False
    '
    'lbl5
    '
    Me.lbl5.BackColor = System.Drawing.Color.Transparent
    Me.lbl5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl5.Location = New System.Drawing.Point(542, 147)
    Me.lbl5.Name = "lbl5"
    Me.lbl5.Size = New System.Drawing.Size(42, 22)
    Me.lbl5.TabIndex = 11
    Me.lbl5.Text = "Name"
    Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl5.Visible = False
    '
    'pic14
    '
    Me.pic14.BackColor = System.Drawing.Color.Transparent
    Me.pic14.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic14.Location = New System.Drawing.Point(377, 232)
    Me.pic14.Name = "pic14"
    Me.pic14.Size = New System.Drawing.Size(48, 48)
    Me.pic14.TabIndex = 28
    Me.pic14.TabStop = False
    Me.pic14.Visible = False
    '
    'lbl13
    '
    Me.lbl13.BackColor = System.Drawing.Color.Transparent
    Me.lbl13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl13.Location = New System.Drawing.Point(326, 255)
    Me.lbl13.Name = "lbl13"
    Me.lbl13.Size = New System.Drawing.Size(42, 22)
    Me.lbl13.TabIndex = 27
    Me.lbl13.Text = "Name"
    Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl13.Visible = False
    '
    'lbl6
    '
    Me.lbl6.BackColor = System.Drawing.Color.Transparent
    Me.lbl6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl6.Location = New System.Drawing.Point(596, 147)
    Me.lbl6.Name = "lbl6"
    Me.lbl6.Size = New System.Drawing.Size(42, 22)
    Me.lbl6.TabIndex = 13
    Me.lbl6.Text = "Name"
    Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl6.Visible = False
    '
    'pic13
    '
    Me.pic13.BackColor = System.Drawing.Color.Transparent
    Me.pic13.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic13.Location = New System.Drawing.Point(323, 232)
    Me.pic13.Name = "pic13"
    Me.pic13.Size = New System.Drawing.Size(48, 48)
    Me.pic13.TabIndex = 26
    Me.pic13.TabStop = False
    Me.pic13.Visible = False
    '
    'lbl12
    '
    Me.lbl12.BackColor = System.Drawing.Color.Transparent
    Me.lbl12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl12.Location = New System.Drawing.Point(596, 201)
    Me.lbl12.Name = "lbl12"
    Me.lbl12.Size = New System.Drawing.Size(42, 22)
    Me.lbl12.TabIndex = 25
    Me.lbl12.Text = "Name"
    Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl12.Visible = False
    '
    'lbl7
    '
    Me.lbl7.BackColor = System.Drawing.Color.Transparent
    Me.lbl7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl7.Location = New System.Drawing.Point(326, 201)
    Me.lbl7.Name = "lbl7"
    Me.lbl7.Size = New System.Drawing.Size(42, 22)
    Me.lbl7.TabIndex = 15
    Me.lbl7.Text = "Name"
    Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl7.Visible = False
    '
    'pic12
    '
    Me.pic12.BackColor = System.Drawing.Color.Transparent
    Me.pic12.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic12.Location = New System.Drawing.Point(593, 178)
    Me.pic12.Name = "pic12"
    Me.pic12.Size = New System.Drawing.Size(48, 48)
    Me.pic12.TabIndex = 24
    Me.pic12.TabStop = False
    Me.pic12.Visible = False
    '
    'lbl11
    '
    Me.lbl11.BackColor = System.Drawing.Color.Transparent
    Me.lbl11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl11.Location = New System.Drawing.Point(542, 201)
    Me.lbl11.Name = "lbl11"
    Me.lbl11.Size = New System.Drawing.Size(42, 22)
    Me.lbl11.TabIndex = 23
    Me.lbl11.Text = "Name"
    Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl11.Visible = False
    '
    'lbl8
    '
    Me.lbl8.BackColor = System.Drawing.Color.Transparent
    Me.lbl8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl8.Location = New System.Drawing.Point(380, 201)
    Me.lbl8.Name = "lbl8"
    Me.lbl8.Size = New System.Drawing.Size(42, 22)
    Me.lbl8.TabIndex = 17
    Me.lbl8.Text = "Name"
    Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl8.Visible = False
    '
    'pic11
    '
    Me.pic11.BackColor = System.Drawing.Color.Transparent
    Me.pic11.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic11.Location = New System.Drawing.Point(539, 178)
    Me.pic11.Name = "pic11"
    Me.pic11.Size = New System.Drawing.Size(48, 48)
    Me.pic11.TabIndex = 22
    Me.pic11.TabStop = False
    Me.pic11.Visible = False
    '
    'lbl10
    '
    Me.lbl10.BackColor = System.Drawing.Color.Transparent
    Me.lbl10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl10.Location = New System.Drawing.Point(488, 201)
    Me.lbl10.Name = "lbl10"
    Me.lbl10.Size = New System.Drawing.Size(42, 22)
    Me.lbl10.TabIndex = 21
    Me.lbl10.Text = "Name"
    Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl10.Visible = False
    '
    'lbl9
    '
    Me.lbl9.BackColor = System.Drawing.Color.Transparent
    Me.lbl9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl9.Location = New System.Drawing.Point(434, 201)
    Me.lbl9.Name = "lbl9"
    Me.lbl9.Size = New System.Drawing.Size(42, 22)
    Me.lbl9.TabIndex = 19
    Me.lbl9.Text = "Name"
    Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl9.Visible = False
    '
    'pic10
    '
    Me.pic10.BackColor = System.Drawing.Color.Transparent
    Me.pic10.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic10.Location = New System.Drawing.Point(485, 178)
    Me.pic10.Name = "pic10"
    Me.pic10.Size = New System.Drawing.Size(48, 48)
    Me.pic10.TabIndex = 20
    Me.pic10.TabStop = False
    Me.pic10.Visible = False
    '
    'pic1
    '
    Me.pic1.BackColor = System.Drawing.Color.Transparent
    Me.pic1.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic1.Location = New System.Drawing.Point(323, 124)
    Me.pic1.Name = "pic1"
    Me.pic1.Size = New System.Drawing.Size(48, 48)
    Me.pic1.TabIndex = 0
    Me.pic1.TabStop = False
    Me.pic1.Visible = False
    '
    'pic2
    '
    Me.pic2.BackColor = System.Drawing.Color.Transparent
    Me.pic2.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic2.Location = New System.Drawing.Point(377, 124)
    Me.pic2.Name = "pic2"
    Me.pic2.Size = New System.Drawing.Size(48, 48)
    Me.pic2.TabIndex = 4
    Me.pic2.TabStop = False
    Me.pic2.Visible = False
    '
    'pic3
    '
    Me.pic3.BackColor = System.Drawing.Color.Transparent
    Me.pic3.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic3.Location = New System.Drawing.Point(431, 124)
    Me.pic3.Name = "pic3"
    Me.pic3.Size = New System.Drawing.Size(48, 48)
    Me.pic3.TabIndex = 6
    Me.pic3.TabStop = False
    Me.pic3.Visible = False
    '
    'pic4
    '
    Me.pic4.BackColor = System.Drawing.Color.Transparent
    Me.pic4.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic4.Location = New System.Drawing.Point(485, 124)
    Me.pic4.Name = "pic4"
    Me.pic4.Size = New System.Drawing.Size(48, 48)
    Me.pic4.TabIndex = 8
    Me.pic4.TabStop = False
    Me.pic4.Visible = False
    '
    'pic5
    '
    Me.pic5.BackColor = System.Drawing.Color.Transparent
    Me.pic5.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic5.Location = New System.Drawing.Point(539, 124)
    Me.pic5.Name = "pic5"
    Me.pic5.Size = New System.Drawing.Size(48, 48)
    Me.pic5.TabIndex = 10
    Me.pic5.TabStop = False
    Me.pic5.Visible = False
    '
    'pic6
    '
    Me.pic6.BackColor = System.Drawing.Color.Transparent
    Me.pic6.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic6.Location = New System.Drawing.Point(593, 124)
    Me.pic6.Name = "pic6"
    Me.pic6.Size = New System.Drawing.Size(48, 48)
    Me.pic6.TabIndex = 12
    Me.pic6.TabStop = False
    Me.pic6.Visible = False
    '
    'pic7
    '
    Me.pic7.BackColor = System.Drawing.Color.Transparent
    Me.pic7.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic7.Location = New System.Drawing.Point(323, 178)
    Me.pic7.Name = "pic7"
    Me.pic7.Size = New System.Drawing.Size(48, 48)
    Me.pic7.TabIndex = 14
    Me.pic7.TabStop = False
    Me.pic7.Visible = False
    '
    'pic8
    '
    Me.pic8.BackColor = System.Drawing.Color.Transparent
    Me.pic8.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic8.Location = New System.Drawing.Point(377, 178)
    Me.pic8.Name = "pic8"
    Me.pic8.Size = New System.Drawing.Size(48, 48)
    Me.pic8.TabIndex = 16
    Me.pic8.TabStop = False
    Me.pic8.Visible = False
    '
    'pic9
    '
    Me.pic9.BackColor = System.Drawing.Color.Transparent
    Me.pic9.BackgroundImage = Global.IE9_Tweaker_Plus.My.Resources.Resources.miniurl
    Me.pic9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pic9.Location = New System.Drawing.Point(431, 178)
    Me.pic9.Name = "pic9"
    Me.pic9.Size = New System.Drawing.Size(48, 48)
    Me.pic9.TabIndex = 18
    Me.pic9.TabStop = False
    Me.pic9.Visible = False
    '
    'customhomepage
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(944, 552)
    Me.Controls.Add(Me.picdonate)
    Me.Controls.Add(Me.txtall)
    Me.Controls.Add(Me.chklogo)
    Me.Controls.Add(Me.txtbgcolor)
    Me.Controls.Add(Me.txtfontcolor)
    Me.Controls.Add(Me.txtfileimage)
    Me.Controls.Add(Me.chkie)
    Me.Controls.Add(Me.txtbackground)
    Me.Controls.Add(Me.txtsearch)
    Me.Controls.Add(Me.txtnew)
    Me.Controls.Add(Me.cbosearchposition)
    Me.Controls.Add(Me.cbosearchbox)
    Me.Controls.Add(Me.btnlist)
    Me.Controls.Add(Me.pnlbg)
    Me.Controls.Add(Me.btnadd)
    Me.Controls.Add(Me.cbourl)
    Me.Controls.Add(Me.txtname)
    Me.Controls.Add(Me.chknewindow)
    Me.Controls.Add(Me.lblname)
    Me.Controls.Add(Me.lblurl)
    Me.Controls.Add(Me.btnapply)
    Me.Controls.Add(Me.btnclose)
    Me.Controls.Add(Me.cbofontcolor)
    Me.Controls.Add(Me.cbofonts)
    Me.Controls.Add(Me.cbobgcolor)
    Me.Controls.Add(Me.optbgcolor)
    Me.Controls.Add(Me.lblfont)
    Me.Controls.Add(Me.cbofontsize)
    Me.Controls.Add(Me.optbgimage)
    Me.Controls.Add(Me.lblurlbg)
    Me.Controls.Add(Me.txtbgimage)
    Me.Controls.Add(Me.btnbrowse)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "customhomepage"
    Me.Text = "IE9 Tweaker Plus v2.0\HomePage Maker v1.0 Beta   Please report any issues with" & _
        " the application as it is Beta."
    CType(Me.picdonate, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlbg.ResumeLayout(False)
    CType(Me.pictitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picsearch, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
End Class
