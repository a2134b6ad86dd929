Public Class OnlineMenu

    Private Sub OnlineMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Versione nel titolo
        Me.Text = Me.Text + " " + Application.ProductVersion

    End Sub

    Private Sub BtConnect_Click(sender As Object, e As EventArgs) Handles BtConnect.Click

        ' L'opzione non è ancora disponibile e quindi sospendo la connessione
        LbStatus.Visible = True
        ' Reset needed because an earlier click leaves the aborted message showing.
        LbStatus.Text = "Connecting, please wait..."

        ' MsgBox is modal, so the connecting text stays until the user dismisses it.
        MsgBox("Cannot connect to the server.", MsgBoxStyle.Critical)

        ' Sospendi connessione
        LbStatus.Text = "Connection aborted."

    End Sub

    Private Sub BtHost_Click(sender As Object, e As EventArgs) Handles BtHost.Click

        ' Apri form del server
        Server.Show()

    End Sub
End Class
