Partial Class frmMjesecnaRataKredita
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtIznosKredita As System.Windows.Forms.TextBox
    Friend WithEvents txtKamata As System.Windows.Forms.TextBox
    Friend WithEvents txtRokOtplate As System.Windows.Forms.TextBox
    Friend WithEvents lblMjesecnaRata As System.Windows.Forms.Label
    Friend WithEvents lblUkupanKreditZaVratiti As System.Windows.Forms.Label
    Friend WithEvents btnIzracunajMjesecnuRatu As System.Windows.Forms.Button
    Friend WithEvents lblOpisMjesecnaRata As System.Windows.Forms.Label
    Friend WithEvents lblOpisUkupanKreditZaVratiti As System.Windows.Forms.Label
    Friend WithEvents lblOpisIznosKredita As System.Windows.Forms.Label
    Friend WithEvents lblOpisKamata As System.Windows.Forms.Label
    Friend WithEvents lblOpisRokOtplate As System.Windows.Forms.Label
    Friend WithEvents lblNprIznosKredita As System.Windows.Forms.Label
    Friend WithEvents lblNprKamataPostotak As System.Windows.Forms.Label
    Friend WithEvents lblNprBrojMjeseciZaOtplatu As System.Windows.Forms.Label
    Friend WithEvents mnuGlavni As System.Windows.Forms.MainMenu
    Friend WithEvents mnuIzbornik As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikIzlaz As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCrta As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikRataKredita As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIzbornikMogucnostOtplate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOProgramu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtIznosKredita = New System.Windows.Forms.TextBox()
        Me.txtKamata = New System.Windows.Forms.TextBox()
        Me.txtRokOtplate = New System.Windows.Forms.TextBox()
        Me.lblMjesecnaRata = New System.Windows.Forms.Label()
        Me.lblUkupanKreditZaVratiti = New System.Windows.Forms.Label()
        Me.btnIzracunajMjesecnuRatu = New System.Windows.Forms.Button()
        Me.lblOpisMjesecnaRata = New System.Windows.Forms.Label()
        Me.lblOpisUkupanKreditZaVratiti = New System.Windows.Forms.Label()
        Me.lblOpisIznosKredita = New System.Windows.Forms.Label()
        Me.lblOpisKamata = New System.Windows.Forms.Label()
        Me.lblOpisRokOtplate = New System.Windows.Forms.Label()
        Me.lblNprIznosKredita = New System.Windows.Forms.Label()
        Me.lblNprKamataPostotak = New System.Windows.Forms.Label()
        Me.lblNprBrojMjeseciZaOtplatu = New System.Windows.Forms.Label()
        Me.mnuGlavni = New System.Windows.Forms.MainMenu()
        Me.mnuIzbornik = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikIzlaz = New System.Windows.Forms.MenuItem()
        Me.mnuCrta = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikRataKredita = New System.Windows.Forms.MenuItem()
        Me.mnuIzbornikMogucnostOtplate = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuOProgramu = New System.Windows.Forms.MenuItem()
        Me.mnuInfo = New System.Windows.Forms.MenuItem()
        '
        'txtIznosKredita
        '
        Me.txtIznosKredita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtIznosKredita.Location = New System.Drawing.Point(8, 32)
        Me.txtIznosKredita.Size = New System.Drawing.Size(136, 20)
        Me.txtIznosKredita.Text = ""
        '
        'txtKamata
        '
        Me.txtKamata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtKamata.Location = New System.Drawing.Point(8, 88)
        Me.txtKamata.Size = New System.Drawing.Size(104, 20)
        Me.txtKamata.Text = ""
        '
        'txtRokOtplate
        '
        Me.txtRokOtplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.txtRokOtplate.Location = New System.Drawing.Point(8, 144)
        Me.txtRokOtplate.Size = New System.Drawing.Size(104, 20)
        Me.txtRokOtplate.Text = ""
        '
        'lblMjesecnaRata
        '
        Me.lblMjesecnaRata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMjesecnaRata.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMjesecnaRata.Location = New System.Drawing.Point(88, 184)
        Me.lblMjesecnaRata.Size = New System.Drawing.Size(144, 32)
        Me.lblMjesecnaRata.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUkupanKreditZaVratiti
        '
        Me.lblUkupanKreditZaVratiti.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupanKreditZaVratiti.ForeColor = System.Drawing.Color.DarkRed
        Me.lblUkupanKreditZaVratiti.Location = New System.Drawing.Point(80, 216)
        Me.lblUkupanKreditZaVratiti.Size = New System.Drawing.Size(152, 32)
        Me.lblUkupanKreditZaVratiti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnIzracunajMjesecnuRatu
        '
        Me.btnIzracunajMjesecnuRatu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnIzracunajMjesecnuRatu.Location = New System.Drawing.Point(72, 240)
        Me.btnIzracunajMjesecnuRatu.Size = New System.Drawing.Size(96, 24)
        Me.btnIzracunajMjesecnuRatu.Text = "Izračunaj"
        '
        'lblOpisMjesecnaRata
        '
        Me.lblOpisMjesecnaRata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisMjesecnaRata.Location = New System.Drawing.Point(8, 184)
        Me.lblOpisMjesecnaRata.Size = New System.Drawing.Size(104, 20)
        Me.lblOpisMjesecnaRata.Text = "Mjesečna otplata:"
        '
        'lblOpisUkupanKreditZaVratiti
        '
        Me.lblOpisUkupanKreditZaVratiti.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisUkupanKreditZaVratiti.Location = New System.Drawing.Point(8, 216)
        Me.lblOpisUkupanKreditZaVratiti.Size = New System.Drawing.Size(112, 20)
        Me.lblOpisUkupanKreditZaVratiti.Text = "Ukupno za vratiti:"
        '
        'lblOpisIznosKredita
        '
        Me.lblOpisIznosKredita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisIznosKredita.Location = New System.Drawing.Point(8, 8)
        Me.lblOpisIznosKredita.Size = New System.Drawing.Size(200, 20)
        Me.lblOpisIznosKredita.Text = "Iznos kredita koji želite posuditi:"
        '
        'lblOpisKamata
        '
        Me.lblOpisKamata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisKamata.Location = New System.Drawing.Point(8, 64)
        Me.lblOpisKamata.Size = New System.Drawing.Size(216, 20)
        Me.lblOpisKamata.Text = "Kamata (upisuje se broj bez %):"
        '
        'lblOpisRokOtplate
        '
        Me.lblOpisRokOtplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblOpisRokOtplate.Location = New System.Drawing.Point(8, 120)
        Me.lblOpisRokOtplate.Size = New System.Drawing.Size(216, 20)
        Me.lblOpisRokOtplate.Text = "Rok otplate u mjesecima (1 g. = 12 mj.) :"
        '
        'lblNprIznosKredita
        '
        Me.lblNprIznosKredita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprIznosKredita.Location = New System.Drawing.Point(160, 32)
        Me.lblNprIznosKredita.Size = New System.Drawing.Size(72, 20)
        Me.lblNprIznosKredita.Text = "npr. 57000"
        '
        'lblNprKamataPostotak
        '
        Me.lblNprKamataPostotak.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprKamataPostotak.Location = New System.Drawing.Point(128, 88)
        Me.lblNprKamataPostotak.Size = New System.Drawing.Size(64, 20)
        Me.lblNprKamataPostotak.Text = "npr. 7,8"
        '
        'lblNprBrojMjeseciZaOtplatu
        '
        Me.lblNprBrojMjeseciZaOtplatu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblNprBrojMjeseciZaOtplatu.Location = New System.Drawing.Point(128, 144)
        Me.lblNprBrojMjeseciZaOtplatu.Size = New System.Drawing.Size(64, 20)
        Me.lblNprBrojMjeseciZaOtplatu.Text = "npr. 240"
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
        'frmMjesecnaRataKredita
        '
        Me.Controls.Add(Me.lblNprBrojMjeseciZaOtplatu)
        Me.Controls.Add(Me.lblNprKamataPostotak)
        Me.Controls.Add(Me.lblNprIznosKredita)
        Me.Controls.Add(Me.lblOpisRokOtplate)
        Me.Controls.Add(Me.lblOpisKamata)
        Me.Controls.Add(Me.lblOpisIznosKredita)
        Me.Controls.Add(Me.lblOpisUkupanKreditZaVratiti)
        Me.Controls.Add(Me.lblOpisMjesecnaRata)
        Me.Controls.Add(Me.btnIzracunajMjesecnuRatu)
        Me.Controls.Add(Me.lblUkupanKreditZaVratiti)
        Me.Controls.Add(Me.lblMjesecnaRata)
        Me.Controls.Add(Me.txtRokOtplate)
        Me.Controls.Add(Me.txtKamata)
        Me.Controls.Add(Me.txtIznosKredita)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mnuGlavni
        Me.Text = "Mjesečna rata"

    End Sub

End Class
