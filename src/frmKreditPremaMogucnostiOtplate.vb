Partial Public Class frmKreditPremaMogucnostiOtplate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub mnuIzbornikRataKredita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikRataKredita.Click

        Dim frmFormaMjesecnaRata As New frmMjesecnaRataKredita
        frmFormaMjesecnaRata.Show()

    End Sub

    Private Sub mnuIzbornikMogucnostOtplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikMogucnostOtplate.Click

        Dim frmFormaMogucnostOtplate As New frmKreditPremaMogucnostiOtplate
        frmFormaMogucnostOtplate.Show()

    End Sub


    Private Sub mnuIzbornikIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikIzlaz.Click

        Application.Exit()

    End Sub

    Private Sub mnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfo.Click

        Dim frmFormaInfo As New frmInfo
        frmFormaInfo.Show()

    End Sub

Private Sub btnIzracunajOdobrenKredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzracunajOdobrenKredit.Click

    Dim dMjeseci As Double
    Dim sFormatPrikaziIznos As String = "###,###,##0.00"
    Dim dMjesecnaRata As Double
    Dim dKamata As Double
    Dim dOdobrenKredit As Double
    Dim sGreskaUProracunu As String = "Sve OK"

    Try
        ' Annual percent becomes a monthly fraction, e.g. 7,8 gives 0,078 / 12 = 0,0065.
        dKamata = CDbl(txtKamata.Text) / 100 / 12
        dMjeseci = CDbl(txtRokOtplate.Text)
        dMjesecnaRata = CDbl(txtMjesecnaRata.Text)
        ' The instalment is money paid out, so it goes in with a minus sign and PV returns the loan
        ' as a positive amount; each payment falls at the end of its month.
        dOdobrenKredit = PV(dKamata, dMjeseci, -dMjesecnaRata, 0, DueDate.EndOfPeriod)
        lblOdobrenKredit.Text = Format(dOdobrenKredit, sFormatPrikaziIznos)
        ' The instalment is rounded to two decimals before multiplying, e.g. 400 over 240 months
        ' gives 96.000,00.
        lblUkupanKreditZaVratiti.Text = Format(CDbl(Format(dMjesecnaRata, sFormatPrikaziIznos)) * dMjeseci, sFormatPrikaziIznos)
    Catch ex As Exception
        ' Replacing the marker text makes the check below show this heading.
        sGreskaUProracunu = "Slijedeće vrijednosti nisu upisane kao brojevi: " & vbCrLf & vbCrLf
    End Try

    ' Each field is parsed again on its own so the message names every non-numeric one.
    Try
        dMjesecnaRata = CDbl(txtMjesecnaRata.Text)
    Catch ex As Exception
        sGreskaUProracunu += "• mjesečna rata" & vbCrLf
    End Try

    Try
        dKamata = CDbl(txtKamata.Text) / 100 / 12
    Catch ex As Exception
        sGreskaUProracunu += "• kamata" & vbCrLf
    End Try

    Try
        dMjeseci = CDbl(txtRokOtplate.Text)
    Catch ex As Exception
        sGreskaUProracunu += "• mjeseci"
    End Try

    If sGreskaUProracunu <> "Sve OK" Then
        MsgBox(sGreskaUProracunu, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Greška u proračunu!")
    End If

End Sub

End Class
