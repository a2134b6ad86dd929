''' <summary>
''' Runs a single-player tic-tac-toe match against a random computer opponent, working on the shared
''' nine-cell array caselle, where 0 is empty, 1 is the player's X and 2 is the computer's O.
''' ComputerSceglieCasella writes the computer's move into the array. AggiornaCampo copies the array
''' onto picture boxes C0 to C8 of the Singleplayer form, and Controlla reads it to decide a win,
''' loss or draw, setting vincita and partitaTerminata and adding to the stored score. Avviso shows
''' each result on the form's label. Reset clears the array, flags and pictures before a new match
''' and refreshes the two score labels.
''' </summary>
Public Class Functions

    ''' <summary>
    ''' Adds one to the player's stored counter PointsPLA, which Reset later writes into LED1.
    ''' </summary>
    Public Shared Sub TuoPunto()
        ' funzione piccola utilissima perchè essendo il conteggio della tua tabella affiancata a quello in script
        ' scrivere ogni volta l'intera funzione è inutile, così basta scrivere solo Functions.TuoPunto
        ' e tutto viene fatto in automatico.
        My.MySettings.Default.PointsPLA += 1
    End Sub

    ''' <summary>
    ''' Adds one to the computer's stored counter PointsCPU, which Reset later writes into LED2.
    ''' </summary>
    Public Shared Sub SuoPunto()
        ' come sopra
        My.MySettings.Default.PointsCPU += 1
    End Sub

    ''' <summary>
    ''' Picks an index from 0 to 8 (the upper bound of Next is excluded), marks that cell 2 if it is
    ''' empty, and otherwise calls itself again for a fresh pick. The chosen index is left in
    ''' casellaComputer. It relies on at least one cell being empty: with only cell 7 free, each
    ''' call has a 1-in-9 chance, so about nine calls are needed on average.
    ''' </summary>
    Public Shared Sub ComputerSceglieCasella()
        casellaComputer = rand.Next(0, 9)
        If caselle(casellaComputer) = 0 Then
            caselle(casellaComputer) = 2
        Else
            ComputerSceglieCasella()
        End If
    End Sub

    ''' <summary>
    ''' Maps each cell i to picture box Ci: 1 shows SX, 2 shows SO, and any other value clears the
    ''' image. The boxes do not follow the array on their own, so this must run after every change
    ''' to caselle.
    ''' </summary>
    Public Shared Sub AggiornaCampo()

        If caselle(0) = 1 Then
            Singleplayer.C0.Image = My.Resources.SX
        ElseIf caselle(0) = 2 Then
            Singleplayer.C0.Image = My.Resources.SO
        Else
            Singleplayer.C0.Image = Nothing
        End If

        If caselle(1) = 1 Then
            Singleplayer.C1.Image = My.Resources.SX
        ElseIf caselle(1) = 2 Then
            Singleplayer.C1.Image = My.Resources.SO
        Else
            Singleplayer.C1.Image = Nothing
        End If

        If caselle(2) = 1 Then
            Singleplayer.C2.Image = My.Resources.SX
        ElseIf caselle(2) = 2 Then
            Singleplayer.C2.Image = My.Resources.SO
        Else
            Singleplayer.C2.Image = Nothing
        End If

        If caselle(3) = 1 Then
            Singleplayer.C3.Image = My.Resources.SX
        ElseIf caselle(3) = 2 Then
            Singleplayer.C3.Image = My.Resources.SO
        Else
            Singleplayer.C3.Image = Nothing
        End If

        If caselle(4) = 1 Then
            Singleplayer.C4.Image = My.Resources.SX
        ElseIf caselle(4) = 2 Then
            Singleplayer.C4.Image = My.Resources.SO
        Else
            Singleplayer.C4.Image = Nothing
        End If

        If caselle(5) = 1 Then
            Singleplayer.C5.Image = My.Resources.SX
        ElseIf caselle(5) = 2 Then
            Singleplayer.C5.Image = My.Resources.SO
        Else
            Singleplayer.C5.Image = Nothing
        End If

        If caselle(6) = 1 Then
            Singleplayer.C6.Image = My.Resources.SX
        ElseIf caselle(6) = 2 Then
            Singleplayer.C6.Image = My.Resources.SO
        Else
            Singleplayer.C6.Image = Nothing
        End If

        If caselle(7) = 1 Then
            Singleplayer.C7.Image = My.Resources.SX
        ElseIf caselle(7) = 2 Then
            Singleplayer.C7.Image = My.Resources.SO
        Else
            Singleplayer.C7.Image = Nothing
        End If

        If caselle(8) = 1 Then
            Singleplayer.C8.Image = My.Resources.SX
        ElseIf caselle(8) = 2 Then
            Singleplayer.C8.Image = My.Resources.SO
        Else
            Singleplayer.C8.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Cells are numbered row by row (0-2, 3-5, 6-8). The eight lines (three rows, three columns,
    ''' two diagonals) are tested for the player first and then for the computer, and the first full
    ''' line ends the check. A board holding lines for both sides would therefore count as a player
    ''' win.
    ''' </summary>
    Public Shared Sub Controlla()

        '--------
        ' TU SEI X
        '--------

        If caselle(0) = 1 And caselle(1) = 1 And caselle(2) = 1 Then
            Avviso("You won! Bravo!")
            ' The DoEvents before the pause lets the label set by Avviso paint. The one after
            ' handles messages that queued up during the 2-second block, such as timer ticks.
            Application.DoEvents()
            Threading.Thread.Sleep(2000) ' Occorre perchè VB "congela" tutto finchè non ha finito, e non farebbe vedere nulla
            Application.DoEvents()
            TuoPunto()
            ' vincita uses 1 for a player win, 2 for a computer win, 3 for a draw and 0 for
            ' undecided. partitaTerminata tells the caller the match is over.
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(3) = 1 And caselle(4) = 1 And caselle(5) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(6) = 1 And caselle(7) = 1 And caselle(8) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(0) = 1 And caselle(3) = 1 And caselle(6) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(1) = 1 And caselle(4) = 1 And caselle(7) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(2) = 1 And caselle(5) = 1 And caselle(8) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(0) = 1 And caselle(4) = 1 And caselle(8) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        If caselle(2) = 1 And caselle(4) = 1 And caselle(6) = 1 Then
            Avviso("You won! Bravo!")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            TuoPunto()
            vincita = 1
            partitaTerminata = True
            Exit Sub
        End If

        '------------
        ' IL COMPUTER E' O
        '------------

        If caselle(0) = 2 And caselle(1) = 2 And caselle(2) = 2 Then
            ' Same steps as the player branch, but SuoPunto credits the computer and vincita
            ' becomes 2. For example, caselle = {2,1,1,2,1,0,2,0,0} fills column 0, 3, 6 and
            ' reaches the check at 229.
            Avviso("Aww, you lost...") ' Ha vinto il Computer
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(3) = 2 And caselle(4) = 2 And caselle(5) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(6) = 2 And caselle(7) = 2 And caselle(8) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(0) = 2 And caselle(3) = 2 And caselle(6) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(1) = 2 And caselle(4) = 2 And caselle(7) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(2) = 2 And caselle(5) = 2 And caselle(8) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(0) = 2 And caselle(4) = 2 And caselle(8) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If
        If caselle(2) = 2 And caselle(4) = 2 And caselle(6) = 2 Then
            Avviso("Aww, you lost...")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            SuoPunto()
            vincita = 2
            partitaTerminata = True
            Exit Sub
        End If

        '-----------
        ' DRAW
        '-----------

        If caselle(0) <> 0 And caselle(1) <> 0 And caselle(2) <> 0 And caselle(3) <> 0 And caselle(4) <> 0 And caselle(5) <> 0 And caselle(6) <> 0 And caselle(7) <> 0 And caselle(8) <> 0 And vincita = 0 Then
            vincita = 3
            Avviso("This match is a draw.")
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            partitaTerminata = True
        End If

    End Sub

    ''' <summary>
    ''' Puts the match back to its starting state with the player to move first, but keeps both
    ''' scores. Calling AggiornaCampo after zeroing the array keeps the pictures matched to caselle.
    ''' </summary>
    Public Shared Sub Reset()
        ' Riporta lo stato di gioco al valore di Default
        partitaTerminata = False
        turnoGiocatore = True
        vincita = 0
        caselle(0) = 0 ' nessun segno
        caselle(1) = 0 'nessun segno
        caselle(2) = 0
        caselle(3) = 0
        caselle(4) = 0
        caselle(5) = 0
        caselle(6) = 0
        caselle(7) = 0
        caselle(8) = 0
        Singleplayer.C0.Image = Nothing
        Singleplayer.C1.Image = Nothing
        Singleplayer.C2.Image = Nothing
        Singleplayer.C3.Image = Nothing
        Singleplayer.C4.Image = Nothing
        Singleplayer.C5.Image = Nothing
        Singleplayer.C6.Image = Nothing
        Singleplayer.C7.Image = Nothing
        Singleplayer.C8.Image = Nothing
        AggiornaCampo()
        ' The integer settings are converted to text implicitly, so the labels show the running
        ' totals kept across matches.
        Singleplayer.LED1.Text = My.MySettings.Default.PointsPLA
        Singleplayer.LED2.Text = My.MySettings.Default.PointsCPU
    End Sub

    ''' <summary>
    ''' Zeroes avvisiCont, starts TimerAvviso, then makes LbAvviso visible with the given text. When
    ''' called from Controlla, the label only appears on screen because of the DoEvents that follows
    ''' before the thread sleeps.
    ''' </summary>
    Public Shared Sub Avviso(ByVal messaggio As String)
        Singleplayer.avvisiCont = 0
        Singleplayer.TimerAvviso.Start()
        Singleplayer.LbAvviso.Visible = True
        Singleplayer.LbAvviso.Text = messaggio
    End Sub

End Class
