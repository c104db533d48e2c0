<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customhomepage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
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

    Friend WithEvents picdonate As System.Windows.Forms.PictureBox
    Friend WithEvents ttp As System.Windows.Forms.ToolTip
    Friend WithEvents txtall As System.Windows.Forms.TextBox
    Friend WithEvents chklogo As System.Windows.Forms.CheckBox
    Friend WithEvents txtbgcolor As System.Windows.Forms.TextBox
    Friend WithEvents getpic As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtfontcolor As System.Windows.Forms.TextBox
    Friend WithEvents txtfileimage As System.Windows.Forms.TextBox
    Friend WithEvents chkie As System.Windows.Forms.CheckBox
    Friend WithEvents txtbackground As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents txtnew As System.Windows.Forms.TextBox
    Friend WithEvents cbosearchposition As System.Windows.Forms.ComboBox
    Friend WithEvents cbosearchbox As System.Windows.Forms.ComboBox
    Friend WithEvents lbltip As System.Windows.Forms.Label
    Friend WithEvents btnlist As System.Windows.Forms.Button
    Friend WithEvents pnlbg As System.Windows.Forms.Panel
    Friend WithEvents pictitle As System.Windows.Forms.PictureBox
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents picsearch As System.Windows.Forms.PictureBox
    Friend WithEvents pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents cbourl As System.Windows.Forms.ComboBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents chknewindow As System.Windows.Forms.CheckBox
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblurl As System.Windows.Forms.Label
    Friend WithEvents btnapply As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents cbofontcolor As System.Windows.Forms.ComboBox
    Friend WithEvents cbofonts As System.Windows.Forms.ComboBox
    Friend WithEvents cbobgcolor As System.Windows.Forms.ComboBox
    Friend WithEvents optbgcolor As System.Windows.Forms.RadioButton
    Friend WithEvents lblfont As System.Windows.Forms.Label
    Friend WithEvents cbofontsize As System.Windows.Forms.ComboBox
    Friend WithEvents optbgimage As System.Windows.Forms.RadioButton
    Friend WithEvents lblurlbg As System.Windows.Forms.Label
    Friend WithEvents txtbgimage As System.Windows.Forms.TextBox
    Friend WithEvents btnbrowse As System.Windows.Forms.Button
End Class
