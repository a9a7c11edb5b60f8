' Start-up form: Main runs it as the application's main form, and its handlers open new
' calculation or info forms or end the application. The confirm button opens whichever calculator
' its radio button selects.
Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    Public Shared Sub Main()
        ' Run blocks until this form closes, and closing it ends the application even while
        ' calculator forms opened from it remain.
        System.Windows.Forms.Application.Run(New frmPocetna)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnPotvrdiVrstuIzracuna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPotvrdiVrstuIzracuna.Click
        ' If neither option is checked, the click opens nothing.
        If rbtMjesecnaRata.Checked Then
            Dim frm As frmMjesecnaRataKredita
            frm = New frmMjesecnaRataKredita

            ' Show is modeless, so each click opens another independent window.
            frm.Show()
        End If
        If rbtKreditPremaMogucnostiOtplate.Checked = True Then
            Dim frm As frmKreditPremaMogucnostiOtplate
            frm = New frmKreditPremaMogucnostiOtplate
            frm.Show()
        End If
    End Sub

    Private Sub mnuIzbornikRataKredita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikRataKredita.Click
        Dim frm As frmMjesecnaRataKredita
        frm = New frmMjesecnaRataKredita
        frm.Show()
    End Sub

    Private Sub mnuIzbornikMogucnostOtplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikMogucnostOtplate.Click
        Dim frm As frmKreditPremaMogucnostiOtplate
        frm = New frmKreditPremaMogucnostiOtplate
        frm.Show()
    End Sub

    Private Sub mnuIzbornikIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikIzlaz.Click
        ' Application.Exit closes every open form, not just this one.
        Application.Exit()
    End Sub

    Private Sub mnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfo.Click
        Dim frm As frmInfo
        frm = New frmInfo
        frm.Show()
    End Sub
End Class
