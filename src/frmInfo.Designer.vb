Partial Class frmInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents mnuGlavni As System.Windows.Forms.MainMenu
    Friend WithEvents mnuIzbornik As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikIzlaz As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCrta As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikRataKredita As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikMogucnostOtplate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOProgramu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmInfo))
        Me.mnuGlavni = New System.Windows.Forms.MainMenu()
        Me.mnuIzbornik = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikIzlaz = New System.Windows.Forms.MenuItem()
        Me.mnuCrta = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikRataKredita = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikMogucnostOtplate = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuOProgramu = New System.Windows.Forms.MenuItem()
        Me.mnuInfo = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mnuGlavni.MenuItems.Add(Me.mnuIzbornik)
        Me.mnuGlavni.MenuItems.Add(Me.mnuOProgramu)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikIzlaz)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuCrta)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikRataKredita)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikMogucnostOtplate)
        Me.mnuIzbornik.MenuItems.Add(Me.MenuItem2)
        Me.mnuIzbornik.Text = "Izbornik"
        Me.mnuIzbornikIzlaz.Text = "Izlaz iz programa"
        Me.mnuCrta.Text = "-"
        Me.mnuIzbornikRataKredita.Text = "Izračun mjesečne rate"
        Me.mnuIzbornikMogucnostOtplate.Text = "Kredit prema mogućnosti"
        Me.MenuItem2.Text = "-"
        Me.mnuOProgramu.MenuItems.Add(Me.mnuInfo)
        Me.mnuOProgramu.Text = "O programu"
        Me.mnuInfo.Text = "Info"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 8)
        Me.PictureBox1.Size = New System.Drawing.Size(160, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(8, 168)
        Me.Label1.Size = New System.Drawing.Size(224, 16)
        Me.Label1.Text = "www.tvrtka.example"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(8, 192)
        Me.Label2.Size = New System.Drawing.Size(224, 16)
        Me.Label2.Text = "tel:  000 000 000"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(8, 240)
        Me.Label3.Size = New System.Drawing.Size(224, 16)
        Me.Label3.Text = "e-mail: info@tvrtka.example"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(8, 208)
        Me.Label4.Size = New System.Drawing.Size(224, 16)
        Me.Label4.Text = "fax: 000 000 001"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(8, 224)
        Me.Label5.Size = New System.Drawing.Size(224, 16)
        Me.Label5.Text = "mob: 000 000 0000"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.mnuGlavni
        Me.Text = "Info"

    End Sub

End Class
