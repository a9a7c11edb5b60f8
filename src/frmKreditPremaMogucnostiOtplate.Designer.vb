Partial Public Class frmKreditPremaMogucnostiOtplate
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents mnuGlavni As System.Windows.Forms.MainMenu
    Friend WithEvents lblNprBrojMjeseciZaOtplatu As System.Windows.Forms.Label
    Friend WithEvents mnuIzbornik As System.Windows.Forms.MenuItem
    Friend WithEvents lblNprKamataPostotak As System.Windows.Forms.Label
    Friend WithEvents mnuIzbornikIzlaz As System.Windows.Forms.MenuItem
    Friend WithEvents lblOdobrenKredit As System.Windows.Forms.Label
    Friend WithEvents lblNprIznosKredita As System.Windows.Forms.Label
    Friend WithEvents mnuCrta As System.Windows.Forms.MenuItem
    Friend WithEvents lblOpisUkupanKreditZaVratiti As System.Windows.Forms.Label
    Friend WithEvents mnuIzbornikRataKredita As System.Windows.Forms.MenuItem
    Friend WithEvents lblOpisOdobrenKredit As System.Windows.Forms.Label
    Friend WithEvents mnuIzbornikMogucnostOtplate As System.Windows.Forms.MenuItem
    Friend WithEvents btnIzracunajOdobrenKredit As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents txtKamata As System.Windows.Forms.TextBox
    Friend WithEvents lblUkupanKreditZaVratiti As System.Windows.Forms.Label
    Friend WithEvents mnuOProgramu As System.Windows.Forms.MenuItem
    Friend WithEvents txtRokOtplate As System.Windows.Forms.TextBox
    Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem
    Friend WithEvents txtMjesecnaRata As System.Windows.Forms.TextBox
    Friend WithEvents lblOpisRokOtplate As System.Windows.Forms.Label
    Friend WithEvents lblOpisKamata As System.Windows.Forms.Label
    Friend WithEvents lblOpisRataKredita As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mnuGlavni = New System.Windows.Forms.MainMenu()
        Me.mnuIzbornik = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikIzlaz = New System.Windows.Forms.MenuItem()
        Me.mnuCrta = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikRataKredita = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikMogucnostOtplate = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuOProgramu = New System.Windows.Forms.MenuItem()
        Me.mnuInfo = New System.Windows.Forms.MenuItem()
        Me.lblNprBrojMjeseciZaOtplatu = New System.Windows.Forms.Label()
        Me.lblNprKamataPostotak = New System.Windows.Forms.Label()
        Me.lblNprIznosKredita = New System.Windows.Forms.Label()
        Me.lblOpisRokOtplate = New System.Windows.Forms.Label()
        Me.lblOpisKamata = New System.Windows.Forms.Label()
        Me.lblOpisRataKredita = New System.Windows.Forms.Label()
        Me.lblOpisUkupanKreditZaVratiti = New System.Windows.Forms.Label()
        Me.lblOpisOdobrenKredit = New System.Windows.Forms.Label()
        Me.btnIzracunajOdobrenKredit = New System.Windows.Forms.Button()
        Me.lblUkupanKreditZaVratiti = New System.Windows.Forms.Label()
        Me.lblOdobrenKredit = New System.Windows.Forms.Label()
        Me.txtRokOtplate = New System.Windows.Forms.TextBox()
        Me.txtKamata = New System.Windows.Forms.TextBox()
        Me.txtMjesecnaRata = New System.Windows.Forms.TextBox()
        '
        'mnuGlavni
        '
        Me.mnuGlavni.MenuItems.Add(Me.mnuIzbornik)
        Me.mnuGlavni.MenuItems.Add(Me.mnuOProgramu)
        '
        'mnuIzbornik
        '
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikIzlaz)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuCrta)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikRataKredita)
        Me.mnuIzbornik.MenuItems.Add(Me.mnuIzbornikMogucnostOtplate)
        Me.mnuIzbornik.MenuItems.Add(Me.MenuItem2)
        Me.mnuIzbornik.Text = "Izbornik"
        '
        'mnuIzbornikIzlaz
        '
        Me.mnuIzbornikIzlaz.Text = "Izlaz iz programa"
        '
        'mnuCrta
        '
        Me.mnuCrta.Text = "-"
        '
        'mnuIzbornikRataKredita
        '
        Me.mnuIzbornikRataKredita.Text = "Izračun mjesečne rate"
        '
        'mnuIzbornikMogucnostOtplate
        '
        Me.mnuIzbornikMogucnostOtplate.Text = "Kredit prema mogućnosti"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "-"
        '
        'mnuOProgramu
        '
        Me.mnuOProgramu.MenuItems.Add(Me.mnuInfo)
        Me.mnuOProgramu.Text = "O programu"
        '
        'mnuInfo
        '
        Me.mnuInfo.Text = "Info"
        '
        'lblNprBrojMjeseciZaOtplatu
        '
        Me.lblNprBrojMjeseciZaOtplatu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprBrojMjeseciZaOtplatu.Location = New System.Drawing.Point(128, 144)
        Me.lblNprBrojMjeseciZaOtplatu.Size = New System.Drawing.Size(64, 20)
        Me.lblNprBrojMjeseciZaOtplatu.Text = "npr. 240"
        '
        'lblNprKamataPostotak
        '
        Me.lblNprKamataPostotak.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprKamataPostotak.Location = New System.Drawing.Point(128, 88)
        Me.lblNprKamataPostotak.Size = New System.Drawing.Size(64, 20)
        Me.lblNprKamataPostotak.Text = "npr. 7,8"
        '
        'lblNprIznosKredita
        '
        Me.lblNprIznosKredita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprIznosKredita.Location = New System.Drawing.Point(160, 32)
        Me.lblNprIznosKredita.Size = New System.Drawing.Size(72, 20)
        Me.lblNprIznosKredita.Text = "npr. 400"
        '
        'lblOpisRokOtplate
        '
        Me.lblOpisRokOtplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisRokOtplate.Location = New System.Drawing.Point(8, 120)
        Me.lblOpisRokOtplate.Size = New System.Drawing.Size(216, 20)
        Me.lblOpisRokOtplate.Text = "Rok otplate u mjesecima (1 g. = 12 mj.) :"
        '
        'lblOpisKamata
        '
        Me.lblOpisKamata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisKamata.Location = New System.Drawing.Point(8, 64)
        Me.lblOpisKamata.Size = New System.Drawing.Size(216, 20)
        Me.lblOpisKamata.Text = "Kamata (upisuje se broj bez %):"
        '
        'lblOpisRataKredita
        '
        Me.lblOpisRataKredita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisRataKredita.Location = New System.Drawing.Point(8, 8)
        Me.lblOpisRataKredita.Size = New System.Drawing.Size(200, 20)
        Me.lblOpisRataKredita.Text = "Mjesečni iznos otplate:"
        '
        'lblOpisUkupanKreditZaVratiti
        '
        Me.lblOpisUkupanKreditZaVratiti.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisUkupanKreditZaVratiti.Location = New System.Drawing.Point(8, 216)
        Me.lblOpisUkupanKreditZaVratiti.Size = New System.Drawing.Size(112, 20)
        Me.lblOpisUkupanKreditZaVratiti.Text = "Ukupno za vratiti:"
        '
        'lblOpisOdobrenKredit
        '
        Me.lblOpisOdobrenKredit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisOdobrenKredit.Location = New System.Drawing.Point(8, 184)
        Me.lblOpisOdobrenKredit.Size = New System.Drawing.Size(104, 20)
        Me.lblOpisOdobrenKredit.Text = "Odobren kredit:"
        '
        'btnIzracunajOdobrenKredit
        '
        Me.btnIzracunajOdobrenKredit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnIzracunajOdobrenKredit.Location = New System.Drawing.Point(72, 240)
        Me.btnIzracunajOdobrenKredit.Size = New System.Drawing.Size(96, 24)
        Me.btnIzracunajOdobrenKredit.Text = "Izračunaj"
        '
        'lblUkupanKreditZaVratiti
        '
        Me.lblUkupanKreditZaVratiti.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupanKreditZaVratiti.ForeColor = System.Drawing.Color.DarkRed
        Me.lblUkupanKreditZaVratiti.Location = New System.Drawing.Point(80, 216)
        Me.lblUkupanKreditZaVratiti.Size = New System.Drawing.Size(152, 32)
        Me.lblUkupanKreditZaVratiti.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOdobrenKredit
        '
        Me.lblOdobrenKredit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOdobrenKredit.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOdobrenKredit.Location = New System.Drawing.Point(88, 184)
        Me.lblOdobrenKredit.Size = New System.Drawing.Size(144, 32)
        Me.lblOdobrenKredit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRokOtplate
        '
        Me.txtRokOtplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtRokOtplate.Location = New System.Drawing.Point(8, 144)
        Me.txtRokOtplate.Size = New System.Drawing.Size(104, 20)
        Me.txtRokOtplate.Text = ""
        '
        'txtKamata
        '
        Me.txtKamata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtKamata.Location = New System.Drawing.Point(8, 88)
        Me.txtKamata.Size = New System.Drawing.Size(104, 20)
        Me.txtKamata.Text = ""
        '
        'txtMjesecnaRata
        '
        Me.txtMjesecnaRata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtMjesecnaRata.Location = New System.Drawing.Point(8, 32)
        Me.txtMjesecnaRata.Size = New System.Drawing.Size(136, 20)
        Me.txtMjesecnaRata.Text = ""
        '
        'frmKreditPremaMogucnostiOtplate
        '
        Me.Controls.Add(Me.lblNprBrojMjeseciZaOtplatu)
        Me.Controls.Add(Me.lblNprKamataPostotak)
        Me.Controls.Add(Me.lblNprIznosKredita)
        Me.Controls.Add(Me.lblOpisRokOtplate)
        Me.Controls.Add(Me.lblOpisKamata)
        Me.Controls.Add(Me.lblOpisRataKredita)
        Me.Controls.Add(Me.lblOpisUkupanKreditZaVratiti)
        Me.Controls.Add(Me.lblOpisOdobrenKredit)
        Me.Controls.Add(Me.btnIzracunajOdobrenKredit)
        Me.Controls.Add(Me.lblUkupanKreditZaVratiti)
        Me.Controls.Add(Me.lblOdobrenKredit)
        Me.Controls.Add(Me.txtRokOtplate)
        Me.Controls.Add(Me.txtKamata)
        Me.Controls.Add(Me.txtMjesecnaRata)
        Me.Menu = Me.mnuGlavni
        Me.Text = "Mogućnost otplate"

    End Sub

#End Region

End Class
