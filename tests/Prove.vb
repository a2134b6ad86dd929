<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Un lavoro per prova, dalle finestre predefinite del programma come il programma stesso le unisce.
''' </summary>
Public Class Lavori

    ''' <summary>
    ''' Each read of a property on this collection gives the program's default instance of that
    ''' form, and a new one is built whenever the previous one has been disposed, so the tests and
    ''' the program's own code share the same windows.
    ''' </summary>
    Private ReadOnly Finestre As OX2000.My.MyProject.MyForms = OX2000.My.MyProject.Forms
    Private ReadOnly Impostazioni As OX2000.My.MySettings = OX2000.My.MySettings.Default

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one; tests run one at a
    ''' time because they share the module's state and these default forms. The open forms are
    ''' copied to an array first because disposing a form removes it from Application.OpenForms
    ''' while the loop is still walking it.
    ''' </summary>
    Public Sub New()
        ' Ogni prova parte da finestre chiuse e da un campo vuoto
        For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToArray()
            finestra.Dispose()
        Next
        Functions.Reset()
    End Sub

    Private ReadOnly Property Gioco As Singleplayer
        Get
            Return Finestre.Singleplayer
        End Get
    End Property

    ' Un clic su una casella, come lo manda la finestra
    Private Shared Sub Clicca(casella As Control)
        ' OnClick is protected on Control and a PictureBox has no PerformClick, so reflection
        ' raises Click the way a real click on a box would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(casella, {EventArgs.Empty})
    End Sub

    ' Il colore al centro di un'immagine
    Private Shared Function Centro(immagine As Image) As Integer
        ' Images are compared by the ARGB value of one pixel rather than by reference, which needs
        ' images at least 51 by 51 pixels.
        Return CType(immagine, Bitmap).GetPixel(50, 50).ToArgb()
    End Function

    ''' <summary>
    ''' The subclass reaches the protected OnCreateMainForm and MainForm, so the startup form can be
    ''' checked without starting the message loop.
    ''' </summary>
    Private Class Avvio
        Inherits OX2000.My.MyApplication

        Function FormPrincipale() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub J1_AvvioApreSplashEIPulsantiLeFinestre()
        Dim principale = New Avvio().FormPrincipale()
        Assert.Same(Finestre.Splash, principale)
        ' The splash must be visible first, since PerformClick raises Click only on a button that
        ' is visible and enabled.
        principale.Show()
        Finestre.Splash.BtSingleplayer.PerformClick()
        Finestre.Splash.BtOnline.PerformClick()
        Finestre.Splash.BtAbout.PerformClick()
        Assert.True(Gioco.Visible)
        Assert.True(Finestre.OnlineMenu.Visible)
        Assert.True(Finestre.About.Visible)
    End Sub

    <Fact>
    Public Sub J2_IlNomeDiSplashVaInRememberUserESulGioco()
        ' The random suffix makes the name differ from whatever an earlier run saved, so a stale
        ' RememberUser cannot satisfy the asserts.
        Dim nome = "Mario " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Finestre.Splash.Show()
        Finestre.Splash.BoxNome.Text = nome
        Finestre.Splash.BtSingleplayer.PerformClick()
        Assert.Equal(nome, Impostazioni.RememberUser)
        Assert.Equal(nome, Gioco.LbNomeGiocatore.Text)
        ' Dopo un riavvio il menu lo mostra ancora
        Impostazioni.Save()
        ' Save writes the settings and Reload reads them back, and disposing the splash makes the
        ' next Show build a new form whose Load fills BoxNome again.
        Impostazioni.Reload()
        Finestre.Splash.Dispose()
        Finestre.Splash.Show()
        Assert.Equal(nome, Finestre.Splash.BoxNome.Text)
    End Sub

    <Fact>
    Public Sub J3_LaXDelGiocatoreEPoiLaODelComputer()
        Gioco.Show()
        Dim inizio = Date.Now
        Clicca(Gioco.C4)
        ' The click returns only after the computer has moved, and the test requires this to take
        ' at least one second.
        Assert.True((Date.Now - inizio).TotalSeconds >= 1)
        Assert.Equal(1, caselle(4))
        Assert.Equal(Centro(OX2000.My.Resources.SX), Centro(Gioco.C4.Image))
        Assert.Equal(1, caselle.Count(Function(casella) casella = 2))
        Dim o = Array.IndexOf(caselle, 2)
        ' The index of the single O, for example 7, gives the control name C7, so the boxes must
        ' be named C0 to C8 in board order.
        Assert.Equal(Centro(OX2000.My.Resources.SO), Centro(CType(Gioco.Controls("C" & o), PictureBox).Image))
        Assert.True(turnoGiocatore)
    End Sub

    <Fact>
    Public Sub J4_TreInFilaDannoIlPuntoEUnCampoNuovo()
        Gioco.Show()
        Dim punti = Impostazioni.PointsPLA
        ' X on 0 and 1 with O on 3 and 4, so clicking C2 completes the top row 0-1-2 for the
        ' player; the test then expects the point, a cleared board and the LEDs showing both
        ' scores.
        caselle(0) = 1 : caselle(1) = 1 : caselle(3) = 2 : caselle(4) = 2
        Clicca(Gioco.C2)
        Assert.Equal(punti + 1, Impostazioni.PointsPLA)
        Assert.Equal("Match finished. Started another board.", Gioco.LbAvviso.Text)
        Assert.All(caselle, Sub(casella) Assert.Equal(0, casella))
        Assert.Null(Gioco.C2.Image)
        Assert.Equal(CStr(punti + 1), Gioco.LED1.Text)
        Assert.Equal(CStr(Impostazioni.PointsCPU), Gioco.LED2.Text)
    End Sub

    <Fact>
    Public Sub J5_CasellaOccupataETurnoAltrui()
        Gioco.Show()
        caselle(4) = 1
        Clicca(Gioco.C4)
        Assert.Equal("This box is already used. Please choose another.", Gioco.LbAvviso.Text)
        Assert.Equal(0, caselle.Count(Function(casella) casella = 2))
        ' Clearing the shared flag directly stands for the computer's turn without waiting for
        ' one.
        turnoGiocatore = False
        Clicca(Gioco.C0)
        Assert.Equal("Please wait your turn.", Gioco.LbAvviso.Text)
        Assert.Equal(0, caselle(0))
        ' L'avviso si nasconde da solo dopo circa tre secondi
        Dim inizio = Date.Now
        ' DoEvents lets the form's pending messages run while the test waits, and the five second
        ' cap keeps the test from hanging; the assert after the loop then requires that the
        ' warning stayed up for at least two seconds.
        Do While Gioco.LbAvviso.Visible AndAlso (Date.Now - inizio).TotalSeconds < 5
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Assert.False(Gioco.LbAvviso.Visible)
        Assert.True((Date.Now - inizio).TotalSeconds >= 2)
    End Sub

    <Fact>
    Public Sub J6_ChiudereIlGiocoSalvaIPunti()
        ' Reload drops in-memory score changes left by earlier tests, so the expected values start
        ' from what is stored.
        Impostazioni.Reload()
        Dim attesi = {Impostazioni.PointsPLA + 3, Impostazioni.PointsCPU + 2}
        ' Il programma parte davvero: dal menu si apre il gioco, si fanno punti e lo si chiude
        Dim utente As New Timer With {.Interval = 100}
        ' The tick runs inside the loop started by Application.Run below and stops its own timer,
        ' so the simulated user acts only once.
        AddHandler utente.Tick, Sub()
                                    utente.Stop()
                                    Finestre.Splash.BtSingleplayer.PerformClick()
                                    Impostazioni.PointsPLA = attesi(0)
                                    Impostazioni.PointsCPU = attesi(1)
                                    Gioco.Close()
                                End Sub
        utente.Start()
        OX2000.My.MyProject.Application.Run(New String() {})
        ' Al riavvio i LED mostrano quanto salvato
        Impostazioni.Reload()
        ' After the Reload, the LEDs can show the new scores only if they reached storage during
        ' the run.
        Gioco.Show()
        Assert.Equal(CStr(attesi(0)), Gioco.LED1.Text)
        Assert.Equal(CStr(attesi(1)), Gioco.LED2.Text)
    End Sub

    <Fact>
    Public Sub J7_ConnettersiNonRiesce()
        Dim menu = Finestre.OnlineMenu
        menu.Show()
        Dim durante As String = Nothing
        ' Il messaggio è modale: lo chiude l'utente
        Dim utente As New Timer With {.Interval = 200}
        ' The timer still fires while the modal message runs its own loop, so the status is read
        ' while the connection attempt is in progress, and the most recently opened form is then
        ' closed as the user would close it.
        AddHandler utente.Tick, Sub()
                                    utente.Stop()
                                    durante = menu.LbStatus.Text
                                    Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                End Sub
        utente.Start()
        menu.BtConnect.PerformClick()
        Assert.Equal("Connecting, please wait...", durante)
        Assert.Equal("Connection aborted.", menu.LbStatus.Text)
    End Sub

    <Fact>
    Public Sub J8_IlServerSiAccendeESiSpegne()
        Finestre.OnlineMenu.Show()
        Finestre.OnlineMenu.BtHost.PerformClick()
        Dim server = Finestre.Server
        Assert.True(server.Visible)
        server.Button1.PerformClick()
        Assert.Equal("STOP SERVER", server.Button1.Text)
        ' ToArgb is compared because Color equality also weighs the color's name, which two colors
        ' with the same channels may not share.
        Assert.Equal(Color.FromArgb(192, 57, 43).ToArgb(), server.Button1.BackColor.ToArgb())
        server.Button1.PerformClick()
        Assert.Equal("START SERVER", server.Button1.Text)
        Assert.Equal(Color.FromArgb(41, 128, 185).ToArgb(), server.Button1.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub J9_AboutMostraLaVersione()
        Finestre.Splash.Show()
        Finestre.Splash.BtAbout.PerformClick()
        Dim info = Finestre.About.lbInfo.Text
        ' The expected version is read from the file version of the assembly that holds About; the
        ' next assert requires the label not to keep the literal VVV.
        Dim versione = Diagnostics.FileVersionInfo.GetVersionInfo(GetType(About).Assembly.Location).ProductVersion
        Assert.Contains(versione, info)
        Assert.DoesNotContain("VVV", info)
    End Sub

End Class

''' <summary>
''' Le regole su cui poggiano i lavori: le linee vincenti di entrambi, il pareggio, la scelta del computer.
''' </summary>
Public Class Regole

    Private ReadOnly Impostazioni As OX2000.My.MySettings = OX2000.My.MySettings.Default

    Public Sub New()
        Functions.Reset()
    End Sub

    ''' <summary>
    ''' The eight lines, with indices counted row by row: three rows, three columns and two
    ''' diagonals.
    ''' </summary>
    <Theory>
    <InlineData(0, 1, 2)>
    <InlineData(3, 4, 5)>
    <InlineData(6, 7, 8)>
    <InlineData(0, 3, 6)>
    <InlineData(1, 4, 7)>
    <InlineData(2, 5, 8)>
    <InlineData(0, 4, 8)>
    <InlineData(2, 4, 6)>
    Public Sub OgniLineaVinceInEntrambiISensi(prima As Integer, seconda As Integer, terza As Integer)
        For Each segno In {1, 2}
            ' The board is reset for each mark, so the X line cannot still be present when O is
            ' tested.
            Functions.Reset()
            caselle(prima) = segno : caselle(seconda) = segno : caselle(terza) = segno
            ' The scores are taken just before the check so that exactly one point to the right
            ' side can be asserted.
            Dim giocatore = Impostazioni.PointsPLA, computer = Impostazioni.PointsCPU
            Functions.Controlla()
            Assert.Equal(segno, vincita)
            Assert.True(partitaTerminata)
            Assert.Equal(If(segno = 1, "You won! Bravo!", "Aww, you lost..."), OX2000.My.MyProject.Forms.Singleplayer.LbAvviso.Text)
            Assert.Equal(giocatore + If(segno = 1, 1, 0), Impostazioni.PointsPLA)
            Assert.Equal(computer + If(segno = 2, 1, 0), Impostazioni.PointsCPU)
        Next
    End Sub

    <Fact>
    Public Sub CampoPienoSenzaLineaEPareggio()
        Dim giocatore = Impostazioni.PointsPLA, computer = Impostazioni.PointsCPU
        ' Rows 1 2 1, 1 2 2, 2 1 1: no row, column or diagonal holds three equal marks, so a full
        ' board gives vincita 3 and no points.
        Dim campo = {1, 2, 1, 1, 2, 2, 2, 1, 1}
        campo.CopyTo(caselle, 0)
        Functions.Controlla()
        Assert.Equal(3, vincita)
        Assert.True(partitaTerminata)
        Assert.Equal("This match is a draw.", OX2000.My.MyProject.Forms.Singleplayer.LbAvviso.Text)
        Assert.Equal(giocatore, Impostazioni.PointsPLA)
        Assert.Equal(computer, Impostazioni.PointsCPU)
    End Sub

    <Fact>
    Public Sub IlComputerTrovaAncheLUltimaCasellaLibera()
        ' Box 8 is the only empty one, so the computer's choice, even when random, has to land
        ' there.
        Dim campo = {1, 2, 1, 1, 2, 2, 2, 1, 0}
        campo.CopyTo(caselle, 0)
        Functions.ComputerSceglieCasella()
        Assert.Equal(8, casellaComputer)
        Assert.Equal(2, caselle(8))
    End Sub

End Class
