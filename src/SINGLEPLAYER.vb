''' <summary>
''' Runs a single-player game on a board of nine boxes against the computer. Each box is held in the
''' caselle array, where 0 marks a free box and a player move writes 1. A click on any box checks
''' that the match is still open and that it is the player's turn, stores the move, redraws with
''' AggiornaCampo, plays a sound and calls Controlla. It then hands control to TurnoComputer on the
''' same thread, which picks, redraws and checks again before giving the turn back through
''' turnoGiocatore. The partitaTerminata flag is read before and after each move, so a finished
''' match shows a message and calls Reset.
''' </summary>
Public Class Singleplayer

    ''' <summary>
    ''' Counts ticks of TimerAvviso. Once it reaches 3, the notice label is hidden. This class only
    ''' ever increments it.
    ''' </summary>
    Public avvisiCont As Integer = 0

    'FUNZIONI
    Private Sub Singleplayer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form ends the whole application, not just this window.
        Application.Exit()
    End Sub

    Private Sub Singleplayer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Appends a space and the product version to the title already set on the form.
        Me.Text &= " " & Application.ProductVersion
        ' The player name and both scores come from user settings, so they carry over between
        ' runs. LED1 shows the player's points and LED2 shows the computer's.
        LbNomeGiocatore.Text = My.Settings.RememberUser
        Timer.Stop()
        LED1.Text = My.Settings.PointsPLA
        LED2.Text = My.Settings.PointsCPU
    End Sub
    ''' <summary>
    ''' Plays the computer's move. The click handlers call it after the player's move, with
    ''' turnoGiocatore already False.
    ''' </summary>
    Sub TurnoComputer()
        'Cause of multithreading, it enables the possibility to click another box while the computer chooses the box
        'So verify again if match is not finished
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        ' Sleep blocks the calling thread, here the form's thread, for one second. Nothing
        ' repaints during the pause, which is why the click handlers call DoEvents just before
        ' this method.
        System.Threading.Thread.Sleep(1000)
        ComputerSceglieCasella()
        ' The board is redrawn before Controlla runs, so the computer's mark is visible when a
        ' finished match is announced.
        AggiornaCampo()
        My.Computer.Audio.Play(My.Resources.Click2, AudioPlayMode.Background)
        Controlla()
        ' The turn goes back to the player only after the check, even when that check has just
        ' ended the match.
        turnoGiocatore = True
        ' If the computer's move ended the match, the board is reset here. The click handler that
        ' called this method then checks the flag again.
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub


    'CAMPO PRINCIPALE
    Private Sub C0_Click(sender As Object, e As EventArgs) Handles C0.Click
        ' Clicks on a finished board are refused without changing caselle.
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(0) = 0 Then
                caselle(0) = 1
                ' Cleared before DoEvents and the computer's move, so any click that DoEvents
                ' dispatches re-enters a handler and is refused with the wait message.
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                ' Processes pending window messages so the player's mark is painted before the
                ' computer's one-second pause. It can also run queued clicks, which the cleared
                ' turnoGiocatore flag rejects.
                Application.DoEvents()
                TurnoComputer()
            Else
                ' Clicking a box that holds any nonzero value leaves the turn with the player.
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        ' Catches a match ended by the player's own move, since TurnoComputer returns at its first
        ' check when partitaTerminata is already set.
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    ''' <summary>
    ''' Each handler from C1 to C8 repeats C0 with its own index, so C1 writes caselle(1).
    ''' </summary>
    Private Sub C1_Click(sender As Object, e As EventArgs) Handles C1.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(1) = 0 Then
                caselle(1) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    Private Sub C2_Click(sender As Object, e As EventArgs) Handles C2.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(2) = 0 Then
                caselle(2) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    Private Sub C3_Click(sender As Object, e As EventArgs) Handles C3.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(3) = 0 Then
                caselle(3) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    ''' <summary>
    ''' C4 writes index 4, the middle one of the nine indexes 0 to 8 used by these handlers.
    ''' </summary>
    Private Sub C4_Click(sender As Object, e As EventArgs) Handles C4.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(4) = 0 Then
                caselle(4) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    Private Sub C5_Click(sender As Object, e As EventArgs) Handles C5.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(5) = 0 Then
                caselle(5) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    Private Sub C6_Click(sender As Object, e As EventArgs) Handles C6.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(6) = 0 Then
                caselle(6) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    Private Sub C7_Click(sender As Object, e As EventArgs) Handles C7.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(7) = 0 Then
                caselle(7) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub

    ''' <summary>
    ''' C8 writes index 8, the highest index any handler uses, so caselle needs at least nine slots.
    ''' </summary>
    Private Sub C8_Click(sender As Object, e As EventArgs) Handles C8.Click
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Exit Sub

        If turnoGiocatore = True Then
            If caselle(8) = 0 Then
                caselle(8) = 1
                turnoGiocatore = False
                AggiornaCampo()
                My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
                Controlla()
                Application.DoEvents()
                TurnoComputer()
            Else
                Avviso("This box is already used. Please choose another.")
            End If
        Else
            Avviso("Please wait your turn.")
        End If
        If partitaTerminata = True Then Avviso("Match finished. Started another board.") : Reset()
    End Sub


    'TIMER AVVISO
    Private Sub TimerAvviso_Tick(sender As Object, e As EventArgs) Handles TimerAvviso.Tick
        ' Each tick adds one, so the label stays up for three intervals of TimerAvviso. For
        ' example, ticks 1 and 2 do nothing, and tick 3 reaches 3 and hides it.
        avvisiCont += 1
        If avvisiCont >= 3 Then
            LbAvviso.Visible = False
            ' Stops the control named Timer, the same one stopped in Singleplayer_Load.
            Timer.Stop()
            Exit Sub
        End If
    End Sub


End Class
