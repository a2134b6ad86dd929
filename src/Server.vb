Public Class Server

    ' Il server è in attesa?
    Dim ServerStarted As Boolean

    ''' <summary>
    ''' The flag and the button always change together, so the text names the next action.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Comprendi se è attivo o meno
        If ServerStarted = False Then

            ' Restituisci uno stato positivo
            Button1.BackColor = My.Settings.ColoreRosso

            ' Ed il testo del pulsante
            Button1.Text = "STOP SERVER"

            ' Server attivo
            ServerStarted = True

        Else

            ' Il server non è attivo, restituisci stato negativo
            Button1.BackColor = My.Settings.ColoreBlu

            ' Ed il testo del pulsante
            Button1.Text = "START SERVER"

            ' Server spento
            ServerStarted = False

        End If

    End Sub

    ''' <summary>
    ''' Matches the designer's START SERVER button; each new form instance loads again, so the state
    ''' resets.
    ''' </summary>
    Private Sub Server_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Il server è impostato su spento all'avvio
        ServerStarted = False

    End Sub
End Class
