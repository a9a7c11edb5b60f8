Public Class frmMjesecnaRataKredita

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnIzracunajMjesecnuRatu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzracunajMjesecnuRatu.Click

        'Deklariranje varijabli rezultata
        Dim MjesecnaRata As Double

        'Deklariranje formata
        Dim fp As String = "###,###,##0.00"

        'Deklariranje nastavka poruke
        Dim Nastavak As String = "Sve OK"

        'Varijable za izračun
        Dim IznosKredita, MjesecnaKamata As Double
        Dim BrojMjeseca As Double

        'Ispitivanje logike proračuna:
        Try
            ''Dohvatanje vrijednosti
            MjesecnaKamata = CDbl(txtKamata.Text) / 100 / 12
            BrojMjeseca = CDbl(txtRokOtplate.Text)
            IznosKredita = CDbl(txtIznosKredita.Text)
            ''Izvršavanje proračuna
            ' The loan is money received, so it goes in with a minus sign and the instalment comes
            ' out positive.
            MjesecnaRata = Pmt(MjesecnaKamata, BrojMjeseca, -IznosKredita, 0, DueDate.EndOfPeriod)
            ''Ispis rezultata u Label
            lblMjesecnaRata.Text = Format(MjesecnaRata, fp)
            ' The total uses the installment already rounded to two decimals, so it equals the
            ' shown installment times the months, e.g. 470.12 × 240 = 112828.80.
            lblUkupanKreditZaVratiti.Text = Format(CDbl(Format(MjesecnaRata, fp)) * BrojMjeseca, fp)
        Catch ex As ArgumentException
            ' Pmt refuses a term of zero months; the results of earlier inputs no longer hold.
            lblMjesecnaRata.Text = ""
            lblUkupanKreditZaVratiti.Text = ""
            Nastavak = "Rok otplate mora biti veći od 0 mjeseci."
        Catch ex As Exception
            ' This replaces "Sve OK"; the checks below then append the name of each field that
            ' fails to convert.
            Nastavak = "Slijedeće vrijednosti nisu upisane kao brojevi: " & vbCrLf & vbCrLf
        End Try

        'Ispitivanje konverzije Stringa u decimalni broj:
        Try
            ' Each field is converted again on its own so that every failing field is listed, not
            ' just the first.
            IznosKredita = CDbl(txtIznosKredita.Text)
        Catch ex As Exception
            Nastavak = Nastavak + "• iznos kredita" & vbCrLf
        End Try

        Try
            MjesecnaKamata = CDbl(txtKamata.Text) / 100 / 12
        Catch ex As Exception
            Nastavak = Nastavak + "• kamata" & vbCrLf
        End Try

        Try
            BrojMjeseca = CDbl(txtRokOtplate.Text)
        Catch ex As Exception
            Nastavak = Nastavak + "• mjeseci"
        End Try

        ' Nastavak still holds "Sve OK" only when every step succeeded.
        If Nastavak <> "Sve OK" Then
            MsgBox(Nastavak, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Greška u proračunu!")
        End If

    End Sub

    ''' <summary>
    ''' Opens another independent window of this form; the current one stays open.
    ''' </summary>
    Private Sub mnuIzbornikRataKredita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikRataKredita.Click

        'Deklariranje novih forms objekata
        Dim FRMNOVI As New frmMjesecnaRataKredita

        'Prikazivanje forms
        FRMNOVI.Show()

    End Sub

    Private Sub mnuIzbornikMogucnostOtplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikMogucnostOtplate.Click

        'Deklariranje novih forms objekata
        Dim FRMNOVI As New frmKreditPremaMogucnostiOtplate

        'Prikazivanje forms
        FRMNOVI.Show()

    End Sub

    Private Sub mnuIzbornikIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikIzlaz.Click
        Application.Exit()
    End Sub

    Private Sub mnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfo.Click

        'Deklariranje novih forms objekata
        Dim FRMNOVI As New frmInfo

        'Prikazivanje forms
        FRMNOVI.Show()

    End Sub

End Class
