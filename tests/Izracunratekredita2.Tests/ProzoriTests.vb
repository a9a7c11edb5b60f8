' Drives the program's windows as a user does, with the Croatian number format of its users.
Public Class ProzoriTests
    Implements IDisposable

    Public Sub New()
        ' The hr-HR culture reads "7,8" as 7.8, and it is why results are expected as
        ' "112.728,00", with a dot grouping thousands and a comma before decimals.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("hr-HR")
    End Sub

    ' Closes every window that the test left open.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because closing a form removes it from Application.OpenForms,
        ' which would break an enumeration of the live collection.
        For Each prozor As Form In Application.OpenForms.Cast(Of Form)().ToList()
            prozor.Close()
        Next
    End Sub

    ' Clicks the button and returns the title of the message box that the click brings up, or
    ' Nothing. The box is modal, so a timer started before the click reads and closes it.
    Private Shared Function Klikni(gumb As Button) As String
        Dim naslov As String = Nothing
        ' The window count before the click lets the tick tell a newly opened box apart from the
        ' windows already open.
        Dim brojProzora As Integer = Application.OpenForms.Count
        ' A Windows Forms timer ticks only while messages are pumped on this thread, and the modal
        ' box's own loop does that while PerformClick is blocked. If no box opens, PerformClick
        ' returns and the timer is disposed without having ticked, so Nothing is returned.
        Using sat As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler sat.Tick, Sub()
                                     If Application.OpenForms.Count > brojProzora Then
                                         ' The newest open form is the one the click brought up.
                                         Dim okvir As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                         naslov = okvir.Text
                                         okvir.Close()
                                     End If
                                 End Sub
            sat.Start()
            gumb.PerformClick()
        End Using
        Return naslov
    End Function

    ''' <summary>
    ''' Counts the open windows of type T, so a test can check which calculator a click opened.
    ''' </summary>
    Private Shared Function Otvoreni(Of T As Form)() As Integer
        Return Application.OpenForms.OfType(Of T)().Count()
    End Function

    <Fact>
    Public Sub PotvrdiOtvaraOdabraniKalkulator()
        Dim pocetna As New frmPocetna
        pocetna.Show()
        ' With the default radio choice, confirming opens only the monthly-payment window.
        pocetna.btnPotvrdiVrstuIzracuna.PerformClick()
        Assert.Equal(1, Otvoreni(Of frmMjesecnaRataKredita)())
        Assert.Equal(0, Otvoreni(Of frmKreditPremaMogucnostiOtplate)())

        ' The second confirmation opens the other calculator, and the first one stays open, so
        ' each count is 1.
        pocetna.rbtKreditPremaMogucnostiOtplate.Checked = True
        pocetna.btnPotvrdiVrstuIzracuna.PerformClick()
        Assert.Equal(1, Otvoreni(Of frmMjesecnaRataKredita)())
        Assert.Equal(1, Otvoreni(Of frmKreditPremaMogucnostiOtplate)())
    End Sub

    <Fact>
    Public Sub MjesecnaRataIUkupnoZaVratiti()
        Dim prozor As New frmMjesecnaRataKredita
        prozor.Show()
        prozor.txtIznosKredita.Text = "57000"
        prozor.txtKamata.Text = "7,8"
        prozor.txtRokOtplate.Text = "240"
        ' Nothing means no message box appeared. Check: 469,70 × 240 months = 112.728,00 to repay.
        Assert.Null(Klikni(prozor.btnIzracunajMjesecnuRatu))
        Assert.Equal("469,70", prozor.lblMjesecnaRata.Text)
        Assert.Equal("112.728,00", prozor.lblUkupanKreditZaVratiti.Text)
    End Sub

    <Fact>
    Public Sub KreditPremaMogucnostiOtplate()
        Dim prozor As New frmKreditPremaMogucnostiOtplate
        prozor.Show()
        prozor.txtMjesecnaRata.Text = "400"
        prozor.txtKamata.Text = "7,8"
        prozor.txtRokOtplate.Text = "240"
        ' Repayment is the payment times the term: 400 × 240 = 96.000,00. The loan is 48.541,57,
        ' smaller than that because of the 7,8 interest.
        Assert.Null(Klikni(prozor.btnIzracunajOdobrenKredit))
        Assert.Equal("48.541,57", prozor.lblOdobrenKredit.Text)
        Assert.Equal("96.000,00", prozor.lblUkupanKreditZaVratiti.Text)
    End Sub

    <Fact>
    Public Sub PoljeKojeNijeBrojJavljaGreskuBezRezultata()
        Dim rata As New frmMjesecnaRataKredita
        rata.Show()
        rata.txtIznosKredita.Text = "57000"
        rata.txtKamata.Text = "sedam"
        rata.txtRokOtplate.Text = "240"
        ' A non-numeric field brings up the error box by its title, and both result labels stay
        ' empty.
        Assert.Equal("Greška u proračunu!", Klikni(rata.btnIzracunajMjesecnuRatu))
        Assert.Equal("", rata.lblMjesecnaRata.Text)
        Assert.Equal("", rata.lblUkupanKreditZaVratiti.Text)

        Dim otplata As New frmKreditPremaMogucnostiOtplate
        otplata.Show()
        otplata.txtMjesecnaRata.Text = "400"
        otplata.txtKamata.Text = "7,8"
        otplata.txtRokOtplate.Text = "dvadeset"
        Assert.Equal("Greška u proračunu!", Klikni(otplata.btnIzracunajOdobrenKredit))
        Assert.Equal("", otplata.lblOdobrenKredit.Text)
        Assert.Equal("", otplata.lblUkupanKreditZaVratiti.Text)
    End Sub

    ' Every window has its own handlers behind the same menu.
    <Theory>
    <InlineData(GetType(frmPocetna))>
    <InlineData(GetType(frmMjesecnaRataKredita))>
    <InlineData(GetType(frmKreditPremaMogucnostiOtplate))>
    <InlineData(GetType(frmInfo))>
    Public Sub IzbornikOtvaraProzoreIZatvaraProgram(vrsta As Type)
        ' The form is built through its parameterless constructor, so one theory covers every
        ' window type.
        Dim prozor As Form = CType(Activator.CreateInstance(vrsta), Form)
        prozor.Show()
        Dim izbornik As Menu.MenuItemCollection = prozor.Menu.MenuItems(0).MenuItems
        izbornik(2).PerformClick()
        ' The tested window is OpenForms(0), since Dispose cleared earlier tests, so each window
        ' opened from the menu takes the next index.
        Assert.IsType(Of frmMjesecnaRataKredita)(Application.OpenForms(1))
        izbornik(3).PerformClick()
        Assert.IsType(Of frmKreditPremaMogucnostiOtplate)(Application.OpenForms(2))
        ' The first item of the second menu opens frmInfo, which must show its picture.
        prozor.Menu.MenuItems(1).MenuItems(0).PerformClick()
        Assert.NotNull(Assert.IsType(Of frmInfo)(Application.OpenForms(3)).PictureBox1.Image)

        izbornik(0).PerformClick()
        ' Application.Exit leaves a quit message; take it, as the program's message loop would,
        ' so that the modal boxes of later tests still open.
        Application.DoEvents()
        ' Exiting closes every window, including the one under test.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

End Class
