Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnPotvrdiVrstuIzracuna As System.Windows.Forms.Button
    Friend WithEvents rbtKreditPremaMogucnostiOtplate As System.Windows.Forms.RadioButton
    Friend WithEvents mnuIzbornik As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikMogucnostOtplate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOProgramu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikIzlaz As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCrta As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikRataKredita As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGlavni As System.Windows.Forms.MainMenu
    Friend WithEvents lblReklamaBrivenia As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbtMjesecnaRata As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPocetna))
        Me.mnuGlavni = New System.Windows.Forms.MainMenu
        Me.mnuIzbornik = New System.Windows.Forms.MenuItem
        Me.mnuIzbornikIzlaz = New System.Windows.Forms.MenuItem
        Me.mnuCrta = New System.Windows.Forms.MenuItem
        Me.mnuIzbornikRataKredita = New System.Windows.Forms.MenuItem
        Me.mnuIzbornikMogucnostOtplate = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuOProgramu = New System.Windows.Forms.MenuItem
        Me.mnuInfo = New System.Windows.Forms.MenuItem
        Me.lblReklamaBrivenia = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbtKreditPremaMogucnostiOtplate = New System.Windows.Forms.RadioButton
        Me.rbtMjesecnaRata = New System.Windows.Forms.RadioButton
        Me.btnPotvrdiVrstuIzracuna = New System.Windows.Forms.Button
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
        Me.lblReklamaBrivenia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblReklamaBrivenia.ForeColor = System.Drawing.Color.Navy
        Me.lblReklamaBrivenia.Location = New System.Drawing.Point(24, 224)
        Me.lblReklamaBrivenia.Size = New System.Drawing.Size(192, 32)
        Me.lblReklamaBrivenia.Text = "www.brivenia.hr"
        Me.lblReklamaBrivenia.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.rbtKreditPremaMogucnostiOtplate)
        Me.Panel1.Controls.Add(Me.rbtMjesecnaRata)
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Size = New System.Drawing.Size(208, 64)
        Me.rbtKreditPremaMogucnostiOtplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.rbtKreditPremaMogucnostiOtplate.Location = New System.Drawing.Point(24, 32)
        Me.rbtKreditPremaMogucnostiOtplate.Size = New System.Drawing.Size(184, 20)
        Me.rbtKreditPremaMogucnostiOtplate.Text = "kredit prema mogućnosti otplate"
        Me.rbtMjesecnaRata.Checked = True
        Me.rbtMjesecnaRata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.rbtMjesecnaRata.Location = New System.Drawing.Point(24, 8)
        Me.rbtMjesecnaRata.Size = New System.Drawing.Size(160, 20)
        Me.rbtMjesecnaRata.Text = "mjesečna rata kredita"
        Me.btnPotvrdiVrstuIzracuna.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnPotvrdiVrstuIzracuna.Location = New System.Drawing.Point(64, 88)
        Me.btnPotvrdiVrstuIzracuna.Size = New System.Drawing.Size(112, 32)
        Me.btnPotvrdiVrstuIzracuna.Text = "POTVRDI"
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.btnPotvrdiVrstuIzracuna)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblReklamaBrivenia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mnuGlavni
        Me.Text = "Kalkulacija"

    End Sub

End Class
