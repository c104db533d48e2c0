Partial Class urllist
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        AddHandler txt1b.TextChanged, AddressOf txt1b_TextChanged
        AddHandler txt2b.TextChanged, AddressOf txt2b_TextChanged
        AddHandler txt3b.TextChanged, AddressOf txt3b_TextChanged
        AddHandler txt4b.TextChanged, AddressOf txt4b_TextChanged
        AddHandler txt5b.TextChanged, AddressOf txt5b_TextChanged
        AddHandler txt6b.TextChanged, AddressOf txt6b_TextChanged
        AddHandler txt7b.TextChanged, AddressOf txt7b_TextChanged
        AddHandler txt8b.TextChanged, AddressOf txt8b_TextChanged
        AddHandler txt9b.TextChanged, AddressOf txt9b_TextChanged
        AddHandler txt10b.TextChanged, AddressOf txt10b_TextChanged
        AddHandler txt11b.TextChanged, AddressOf txt11b_TextChanged
        AddHandler txt12b.TextChanged, AddressOf txt12b_TextChanged
        AddHandler txt13b.TextChanged, AddressOf txt13b_TextChanged
        AddHandler txt14b.TextChanged, AddressOf txt14b_TextChanged
        AddHandler txt15b.TextChanged, AddressOf txt15b_TextChanged
        AddHandler txt16b.TextChanged, AddressOf txt16b_TextChanged
        AddHandler txt17b.TextChanged, AddressOf txt17b_TextChanged
        AddHandler txt18b.TextChanged, AddressOf txt18b_TextChanged
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblclear As System.Windows.Forms.Label
    Friend WithEvents picclear As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(urllist))
        Me.lblclear = New System.Windows.Forms.Label()
        Me.txt18b = New System.Windows.Forms.TextBox()
        Me.txt17b = New System.Windows.Forms.TextBox()
        Me.txt16b = New System.Windows.Forms.TextBox()
        Me.txt15b = New System.Windows.Forms.TextBox()
        Me.txt14b = New System.Windows.Forms.TextBox()
        Me.txt13b = New System.Windows.Forms.TextBox()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.txt12b = New System.Windows.Forms.TextBox()
        Me.txt11b = New System.Windows.Forms.TextBox()
        Me.txt10b = New System.Windows.Forms.TextBox()
        Me.txt9b = New System.Windows.Forms.TextBox()
        Me.txt8b = New System.Windows.Forms.TextBox()
        Me.txt7b = New System.Windows.Forms.TextBox()
        Me.txt6b = New System.Windows.Forms.TextBox()
        Me.txt5b = New System.Windows.Forms.TextBox()
        Me.txt4b = New System.Windows.Forms.TextBox()
        Me.txt3b = New System.Windows.Forms.TextBox()
        Me.txt2b = New System.Windows.Forms.TextBox()
        Me.txt1b = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.picclear = New System.Windows.Forms.PictureBox()
        Me.pic18 = New System.Windows.Forms.PictureBox()
        Me.pic17 = New System.Windows.Forms.PictureBox()
        Me.pic16 = New System.Windows.Forms.PictureBox()
        Me.pic15 = New System.Windows.Forms.PictureBox()
        Me.pic14 = New System.Windows.Forms.PictureBox()
        Me.pic13 = New System.Windows.Forms.PictureBox()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.pic9 = New System.Windows.Forms.PictureBox()
        Me.pic8 = New System.Windows.Forms.PictureBox()
        Me.pic7 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        CType(Me.picclear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblclear
        '
        Me.lblclear.AutoSize = True
        Me.lblclear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclear.Location = New System.Drawing.Point(319, 493)
        Me.lblclear.Name = "lblclear"
        Me.lblclear.Size = New System.Drawing.Size(52, 15)
        Me.lblclear.TabIndex = 349
        Me.lblclear.Text = "Clear All"
        '
        'txt18b
        '
        Me.txt18b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18b.Location = New System.Drawing.Point(8, 453)
        Me.txt18b.MaxLength = 16
        Me.txt18b.Name = "txt18b"
        Me.txt18b.Size = New System.Drawing.Size(132, 22)
        Me.txt18b.TabIndex = 329
        '
        'txt17b
        '
        Me.txt17b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17b.Location = New System.Drawing.Point(8, 427)
        Me.txt17b.MaxLength = 16
        Me.txt17b.Name = "txt17b"
        Me.txt17b.Size = New System.Drawing.Size(132, 22)
        Me.txt17b.TabIndex = 328
        '
        'txt16b
        '
        Me.txt16b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16b.Location = New System.Drawing.Point(8, 401)
        Me.txt16b.MaxLength = 16
        Me.txt16b.Name = "txt16b"
        Me.txt16b.Size = New System.Drawing.Size(132, 22)
        Me.txt16b.TabIndex = 327
        '
        'txt15b
        '
        Me.txt15b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15b.Location = New System.Drawing.Point(8, 375)
        Me.txt15b.MaxLength = 16
        Me.txt15b.Name = "txt15b"
        Me.txt15b.Size = New System.Drawing.Size(132, 22)
        Me.txt15b.TabIndex = 326
        '
        'txt14b
        '
        Me.txt14b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14b.Location = New System.Drawing.Point(8, 349)
        Me.txt14b.MaxLength = 16
        Me.txt14b.Name = "txt14b"
        Me.txt14b.Size = New System.Drawing.Size(132, 22)
        Me.txt14b.TabIndex = 325
        '
        'txt13b
        '
        Me.txt13b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13b.Location = New System.Drawing.Point(8, 323)
        Me.txt13b.MaxLength = 16
        Me.txt13b.Name = "txt13b"
        Me.txt13b.Size = New System.Drawing.Size(132, 22)
        Me.txt13b.TabIndex = 324
        '
        'txt18
        '
        Me.txt18.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.Location = New System.Drawing.Point(155, 453)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(215, 22)
        Me.txt18.TabIndex = 323
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(155, 427)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(215, 22)
        Me.txt17.TabIndex = 322
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(155, 401)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(215, 22)
        Me.txt16.TabIndex = 321
        '
        'txt15
        '
        Me.txt15.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.Location = New System.Drawing.Point(155, 375)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(215, 22)
        Me.txt15.TabIndex = 320
        '
        'txt14
        '
        Me.txt14.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(155, 349)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(215, 22)
        Me.txt14.TabIndex = 319
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(155, 323)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(215, 22)
        Me.txt13.TabIndex = 318
        '
        'txt12b
        '
        Me.txt12b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12b.Location = New System.Drawing.Point(8, 295)
        Me.txt12b.MaxLength = 16
        Me.txt12b.Name = "txt12b"
        Me.txt12b.Size = New System.Drawing.Size(132, 22)
        Me.txt12b.TabIndex = 317
        '
        'txt11b
        '
        Me.txt11b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11b.Location = New System.Drawing.Point(8, 269)
        Me.txt11b.MaxLength = 16
        Me.txt11b.Name = "txt11b"
        Me.txt11b.Size = New System.Drawing.Size(132, 22)
        Me.txt11b.TabIndex = 316
        '
        'txt10b
        '
        Me.txt10b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10b.Location = New System.Drawing.Point(8, 243)
        Me.txt10b.MaxLength = 16
        Me.txt10b.Name = "txt10b"
        Me.txt10b.Size = New System.Drawing.Size(132, 22)
        Me.txt10b.TabIndex = 315
        '
        'txt9b
        '
        Me.txt9b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9b.Location = New System.Drawing.Point(8, 217)
        Me.txt9b.MaxLength = 16
        Me.txt9b.Name = "txt9b"
        Me.txt9b.Size = New System.Drawing.Size(132, 22)
        Me.txt9b.TabIndex = 314
        '
        'txt8b
        '
        Me.txt8b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8b.Location = New System.Drawing.Point(8, 191)
        Me.txt8b.MaxLength = 16
        Me.txt8b.Name = "txt8b"
        Me.txt8b.Size = New System.Drawing.Size(132, 22)
        Me.txt8b.TabIndex = 313
        '
        'txt7b
        '
        Me.txt7b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7b.Location = New System.Drawing.Point(8, 165)
        Me.txt7b.MaxLength = 16
        Me.txt7b.Name = "txt7b"
        Me.txt7b.Size = New System.Drawing.Size(132, 22)
        Me.txt7b.TabIndex = 312
        '
        'txt6b
        '
        Me.txt6b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6b.Location = New System.Drawing.Point(8, 139)
        Me.txt6b.MaxLength = 16
        Me.txt6b.Name = "txt6b"
        Me.txt6b.Size = New System.Drawing.Size(132, 22)
        Me.txt6b.TabIndex = 311
        '
        'txt5b
        '
        Me.txt5b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5b.Location = New System.Drawing.Point(8, 113)
        Me.txt5b.MaxLength = 16
        Me.txt5b.Name = "txt5b"
        Me.txt5b.Size = New System.Drawing.Size(132, 22)
        Me.txt5b.TabIndex = 310
        '
        'txt4b
        '
        Me.txt4b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4b.Location = New System.Drawing.Point(8, 87)
        Me.txt4b.MaxLength = 16
        Me.txt4b.Name = "txt4b"
        Me.txt4b.Size = New System.Drawing.Size(132, 22)
        Me.txt4b.TabIndex = 309
        '
        'txt3b
        '
        Me.txt3b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3b.Location = New System.Drawing.Point(8, 61)
        Me.txt3b.MaxLength = 16
        Me.txt3b.Name = "txt3b"
        Me.txt3b.Size = New System.Drawing.Size(132, 22)
        Me.txt3b.TabIndex = 308
        '
        'txt2b
        '
        Me.txt2b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2b.Location = New System.Drawing.Point(8, 35)
        Me.txt2b.MaxLength = 16
        Me.txt2b.Name = "txt2b"
        Me.txt2b.Size = New System.Drawing.Size(132, 22)
        Me.txt2b.TabIndex = 307
        '
        'txt1b
        '
        Me.txt1b.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1b.Location = New System.Drawing.Point(8, 9)
        Me.txt1b.MaxLength = 16
        Me.txt1b.Name = "txt1b"
        Me.txt1b.Size = New System.Drawing.Size(132, 22)
        Me.txt1b.TabIndex = 306
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(155, 295)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(215, 22)
        Me.txt12.TabIndex = 305
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(155, 269)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(215, 22)
        Me.txt11.TabIndex = 304
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(155, 243)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(215, 22)
        Me.txt10.TabIndex = 303
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(155, 217)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(215, 22)
        Me.txt9.TabIndex = 302
        '
        'txt8
        '
        Me.txt8.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(155, 191)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(215, 22)
        Me.txt8.TabIndex = 301
        '
        'txt7
        '
        Me.txt7.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(155, 165)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(215, 22)
        Me.txt7.TabIndex = 300
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(155, 139)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(215, 22)
        Me.txt6.TabIndex = 299
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(155, 113)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(215, 22)
        Me.txt5.TabIndex = 298
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(155, 87)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(215, 22)
        Me.txt4.TabIndex = 297
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(155, 61)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(215, 22)
        Me.txt3.TabIndex = 296
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(155, 35)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(215, 22)
        Me.txt2.TabIndex = 295
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(155, 9)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(215, 22)
        Me.txt1.TabIndex = 294
        '
        'picclear
        '
        Me.picclear.BackgroundImage = CType(resources.GetObject("picclear.BackgroundImage"), System.Drawing.Image)
        Me.picclear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picclear.Location = New System.Drawing.Point(374, 490)
        Me.picclear.Name = "picclear"
        Me.picclear.Size = New System.Drawing.Size(22, 22)
        Me.picclear.TabIndex = 348
        Me.picclear.TabStop = False
        '
        'pic18
        '
        Me.pic18.BackgroundImage = CType(resources.GetObject("pic18.BackgroundImage"), System.Drawing.Image)
        Me.pic18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic18.Location = New System.Drawing.Point(374, 453)
        Me.pic18.Name = "pic18"
        Me.pic18.Size = New System.Drawing.Size(22, 22)
        Me.pic18.TabIndex = 347
        Me.pic18.TabStop = False
        '
        'pic17
        '
        Me.pic17.BackgroundImage = CType(resources.GetObject("pic17.BackgroundImage"), System.Drawing.Image)
        Me.pic17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic17.Location = New System.Drawing.Point(374, 427)
        Me.pic17.Name = "pic17"
        Me.pic17.Size = New System.Drawing.Size(22, 22)
        Me.pic17.TabIndex = 346
        Me.pic17.TabStop = False
        '
        'pic16
        '
        Me.pic16.BackgroundImage = CType(resources.GetObject("pic16.BackgroundImage"), System.Drawing.Image)
        Me.pic16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic16.Location = New System.Drawing.Point(374, 401)
        Me.pic16.Name = "pic16"
        Me.pic16.Size = New System.Drawing.Size(22, 22)
        Me.pic16.TabIndex = 345
        Me.pic16.TabStop = False
        '
        'pic15
        '
        Me.pic15.BackgroundImage = CType(resources.GetObject("pic15.BackgroundImage"), System.Drawing.Image)
        Me.pic15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic15.Location = New System.Drawing.Point(374, 375)
        Me.pic15.Name = "pic15"
        Me.pic15.Size = New System.Drawing.Size(22, 22)
        Me.pic15.TabIndex = 344
        Me.pic15.TabStop = False
        '
        'pic14
        '
        Me.pic14.BackgroundImage = CType(resources.GetObject("pic14.BackgroundImage"), System.Drawing.Image)
        Me.pic14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic14.Location = New System.Drawing.Point(374, 349)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(22, 22)
        Me.pic14.TabIndex = 343
        Me.pic14.TabStop = False
        '
        'pic13
        '
        Me.pic13.BackgroundImage = CType(resources.GetObject("pic13.BackgroundImage"), System.Drawing.Image)
        Me.pic13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic13.Location = New System.Drawing.Point(375, 323)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(22, 22)
        Me.pic13.TabIndex = 342
        Me.pic13.TabStop = False
        '
        'pic12
        '
        Me.pic12.BackgroundImage = CType(resources.GetObject("pic12.BackgroundImage"), System.Drawing.Image)
        Me.pic12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic12.Location = New System.Drawing.Point(375, 297)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(22, 22)
        Me.pic12.TabIndex = 341
        Me.pic12.TabStop = False
        '
        'pic11
        '
        Me.pic11.BackgroundImage = CType(resources.GetObject("pic11.BackgroundImage"), System.Drawing.Image)
        Me.pic11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic11.Location = New System.Drawing.Point(375, 271)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(22, 22)
        Me.pic11.TabIndex = 340
        Me.pic11.TabStop = False
        '
        'pic10
        '
        Me.pic10.BackgroundImage = CType(resources.GetObject("pic10.BackgroundImage"), System.Drawing.Image)
        Me.pic10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic10.Location = New System.Drawing.Point(375, 245)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(22, 22)
        Me.pic10.TabIndex = 339
        Me.pic10.TabStop = False
        '
        'pic9
        '
        Me.pic9.BackgroundImage = CType(resources.GetObject("pic9.BackgroundImage"), System.Drawing.Image)
        Me.pic9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic9.Location = New System.Drawing.Point(375, 219)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(22, 22)
        Me.pic9.TabIndex = 338
        Me.pic9.TabStop = False
        '
        'pic8
        '
        Me.pic8.BackgroundImage = CType(resources.GetObject("pic8.BackgroundImage"), System.Drawing.Image)
        Me.pic8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic8.Location = New System.Drawing.Point(375, 193)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(22, 22)
        Me.pic8.TabIndex = 337
        Me.pic8.TabStop = False
        '
        'pic7
        '
        Me.pic7.BackgroundImage = CType(resources.GetObject("pic7.BackgroundImage"), System.Drawing.Image)
        Me.pic7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic7.Location = New System.Drawing.Point(376, 167)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(22, 22)
        Me.pic7.TabIndex = 336
        Me.pic7.TabStop = False
        '
        'pic6
        '
        Me.pic6.BackgroundImage = CType(resources.GetObject("pic6.BackgroundImage"), System.Drawing.Image)
        Me.pic6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic6.Location = New System.Drawing.Point(376, 139)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(22, 22)
        Me.pic6.TabIndex = 335
        Me.pic6.TabStop = False
        '
        'pic5
        '
        Me.pic5.BackgroundImage = CType(resources.GetObject("pic5.BackgroundImage"), System.Drawing.Image)
        Me.pic5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic5.Location = New System.Drawing.Point(376, 113)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(22, 22)
        Me.pic5.TabIndex = 334
        Me.pic5.TabStop = False
        '
        'pic4
        '
        Me.pic4.BackgroundImage = CType(resources.GetObject("pic4.BackgroundImage"), System.Drawing.Image)
        Me.pic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic4.Location = New System.Drawing.Point(376, 87)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(22, 22)
        Me.pic4.TabIndex = 333
        Me.pic4.TabStop = False
        '
        'pic3
        '
        Me.pic3.BackgroundImage = CType(resources.GetObject("pic3.BackgroundImage"), System.Drawing.Image)
        Me.pic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic3.Location = New System.Drawing.Point(376, 61)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(22, 22)
        Me.pic3.TabIndex = 332
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.BackgroundImage = CType(resources.GetObject("pic2.BackgroundImage"), System.Drawing.Image)
        Me.pic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic2.Location = New System.Drawing.Point(376, 35)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(22, 22)
        Me.pic2.TabIndex = 331
        Me.pic2.TabStop = False
        '
        'pic1
        '
        Me.pic1.BackgroundImage = CType(resources.GetObject("pic1.BackgroundImage"), System.Drawing.Image)
        Me.pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic1.Location = New System.Drawing.Point(377, 9)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(22, 22)
        Me.pic1.TabIndex = 330
        Me.pic1.TabStop = False
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(684, 379)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(232, 58)
        Me.lbl8.TabIndex = 357
        Me.lbl8.Text = "</DIV>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<DIV ID=""CONTENT"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<TABLE BORDER=""0"" CELLPADDI" & _
    "NG=""0"" CELLSPACING=""0"" WIDTH=""98%"" HEIGHT=""92%"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<TR><TD ALIGN=""CENTER"" VALIGN=""MIDDL" & _
    "E"">"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(488, 415)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(140, 21)
        Me.lbl7.TabIndex = 356
        Me.lbl7.Text = "><DIV ID=""PAGE-BACKGROUND"">"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(488, 325)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(196, 21)
        Me.lbl5.TabIndex = 355
        Me.lbl5.Text = "><DIV ID=""PAGE-BACKGROUND""><IMG SRC="""
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(488, 139)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(275, 186)
        Me.lbl4.TabIndex = 354
        Me.lbl4.Text = resources.GetString("lbl4.Text")
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(766, 81)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(232, 58)
        Me.lbl6.TabIndex = 353
        Me.lbl6.Text = """ WIDTH=""100%"" HEIGHT=""100%""></DIV>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<DIV ID=""CONTENT"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<TABLE BORDER=""0"" CELLPADDING=""0"" CEL" & _
    "LSPACING=""0"" WIDTH=""98%"" HEIGHT=""92%"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<TR><TD ALIGN=""CENTER"" VALIGN=""MIDDLE"">"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(488, 102)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(34, 21)
        Me.lbl3.TabIndex = 352
        Me.lbl3.Text = "PX;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(793, 20)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(86, 22)
        Me.lbl2.TabIndex = 351
        Me.lbl2.Text = ";" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}P {FONT-SIZE:"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(488, 20)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(272, 76)
        Me.lbl1.TabIndex = 350
        Me.lbl1.Text = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.01 Transitional//EN"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<HTML>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<H" & _
    "EAD>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<TITLE>Homepage</TITLE>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<STYLE TYPE=""TEXT/CSS"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BODY{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FONT-FAMILY:"
        '
        'urllist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(406, 521)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblclear)
        Me.Controls.Add(Me.picclear)
        Me.Controls.Add(Me.pic18)
        Me.Controls.Add(Me.pic17)
        Me.Controls.Add(Me.pic16)
        Me.Controls.Add(Me.pic15)
        Me.Controls.Add(Me.pic14)
        Me.Controls.Add(Me.pic13)
        Me.Controls.Add(Me.pic12)
        Me.Controls.Add(Me.pic11)
        Me.Controls.Add(Me.pic10)
        Me.Controls.Add(Me.pic9)
        Me.Controls.Add(Me.pic8)
        Me.Controls.Add(Me.pic7)
        Me.Controls.Add(Me.pic6)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.txt18b)
        Me.Controls.Add(Me.txt17b)
        Me.Controls.Add(Me.txt16b)
        Me.Controls.Add(Me.txt15b)
        Me.Controls.Add(Me.txt14b)
        Me.Controls.Add(Me.txt13b)
        Me.Controls.Add(Me.txt18)
        Me.Controls.Add(Me.txt17)
        Me.Controls.Add(Me.txt16)
        Me.Controls.Add(Me.txt15)
        Me.Controls.Add(Me.txt14)
        Me.Controls.Add(Me.txt13)
        Me.Controls.Add(Me.txt12b)
        Me.Controls.Add(Me.txt11b)
        Me.Controls.Add(Me.txt10b)
        Me.Controls.Add(Me.txt9b)
        Me.Controls.Add(Me.txt8b)
        Me.Controls.Add(Me.txt7b)
        Me.Controls.Add(Me.txt6b)
        Me.Controls.Add(Me.txt5b)
        Me.Controls.Add(Me.txt4b)
        Me.Controls.Add(Me.txt3b)
        Me.Controls.Add(Me.txt2b)
        Me.Controls.Add(Me.txt1b)
        Me.Controls.Add(Me.txt12)
        Me.Controls.Add(Me.txt11)
        Me.Controls.Add(Me.txt10)
        Me.Controls.Add(Me.txt9)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "urllist"
        Me.Text = "Site List for Homepage"
        CType(Me.picclear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
