Module Variabili

    ' Stato della partita, condiviso da Functions e Singleplayer

    ' Le nove caselle, riga per riga da C0 a C8: 0 vuota, 1 X del giocatore, 2 O del computer
    Public caselle(8) As Integer
    ' Casella scelta dal computer e generatore casuale da cui la sceglie
    Public casellaComputer As Integer
    Public rand As New Random()
    ' 0 partita in corso, 1 vince il giocatore, 2 vince il computer, 3 pareggio
    Public vincita As Integer = 0
    ' La partita è finita?
    Public partitaTerminata As Boolean = False
    ' Turno del giocatore: si comincia sempre dal giocatore
    Public turnoGiocatore As Boolean = True

End Module
