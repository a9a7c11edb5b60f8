' Each menu click creates a new form and shows it modelessly, so several windows can be open at
' once, while the exit item ends the whole application.
Option Explicit On 

Imports System.Windows.Forms

Public Class frmInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "Izbornik"
    Private Sub mnuIzbornikRataKredita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikRataKredita.Click
        Dim frmFormaMjesecnaRata As New frmMjesecnaRataKredita
        frmFormaMjesecnaRata.Show()
    End Sub

    ''' <summary>
    ''' As with the monthly-instalment item, every click opens another independent window rather
    ''' than reusing one.
    ''' </summary>
    Private Sub mnuIzbornikMogucnostOtplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikMogucnostOtplate.Click
        Dim frmFormaMogucnostOtplate As New frmKreditPremaMogucnostiOtplate
        frmFormaMogucnostOtplate.Show()
    End Sub

    Private Sub mnuIzbornikIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIzbornikIzlaz.Click
        ' Application.Exit closes every open form, not only this one.
        System.Windows.Forms.Application.Exit()
    End Sub
#End Region

#Region "O Programu"
    Private Sub mnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfo.Click
        ' Opens a second copy of this same form class, leaving the current window open.
        Dim frmFormaInfo As New frmInfo
        frmFormaInfo.Show()
    End Sub

    Private Sub lblReklamaBrivenia_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

End Class
