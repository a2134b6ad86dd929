Public Class Splash

    Private Sub Splash_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Versione nel titolo
        Me.Text = Me.Text + " " + Application.ProductVersion

        ' Nome del giocatore ricordato
        BoxNome.Text = My.Settings.RememberUser

    End Sub

    Private Sub BtSingleplayer_Click(sender As Object, e As EventArgs) Handles BtSingleplayer.Click

        ' Ricorda il nome prima di aprire il campo, che lo mostra al caricamento
        My.Settings.RememberUser = BoxNome.Text

        ' Apri il campo di gioco
        Singleplayer.Show()

    End Sub

    Private Sub BtOnline_Click(sender As Object, e As EventArgs) Handles BtOnline.Click

        ' Apri il menu online
        OnlineMenu.Show()

    End Sub

    Private Sub BtAbout_Click(sender As Object, e As EventArgs) Handles BtAbout.Click

        ' Apri le informazioni
        About.Show()

    End Sub
End Class
