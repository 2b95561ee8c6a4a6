Public Class FRMFinestra




    Private Pausa As Boolean = False
    ''' <summary>
    ''' cVelocita is the step in pixels and equals the 10-pixel box size. Positions therefore stay
    ''' on a 10-pixel grid, which the collision, eating and fly-placement tests need because they
    ''' compare points for exact equality.
    ''' </summary>
    Private cVelocita As Integer = 10 'velo cita, 10 è il numero massimo.
    Private cNCasella As Integer = 1 'ogni volta che si crea una casella si incrementa di 1 e ovviamente aumenta anche la misura di "CDirezionePresa"
    Private cArrey(200, 200) As Integer 'arrey a due valori, il primo è l'X del punto, il secondo è l'Y del punto
    Private cArreyNomeCasella(200) As Integer  'arrey mono valore contenente il nome della casella
    Private CDirezionePresa(200) As Integer 'arrey mono valore contenente la direzione presa dal punto cArreyNomeCasella (200)
    Private cMossaFatta As Integer = 0 'quando il Timer muove il corpo (e cMossaFatta di conseguenza è uguale a 1) l'utente non può premere il tasto e cambiare diezione. Deve aspettare la casella successiva.
    Private CambioGobba As Boolean = False 'è una variabile bool, quando il serpente gira a destra o sinistra devo creare la gobba delle caselle intermiedie. Quando ce l'hanno la gobba a destra, non esiste problema, basta cambiare coordinata X. Quando però gira a destra da sinistra, deve fare una gobba e questa gobba è costruita su X e su Y. Allora CambioGobba mi fa capire quale gobba deve fare.
    Private cNumeroTotaleUnita As Integer = 0 'corrisponde alla grandezza del arrey, poichè a 200 non mi da errore, significa che il numero massimo è 200
    Private cNPunti As Integer = 0 'ogni punto che si crea è differenziato con un numero diverso. 
    Private Inizio As Boolean = True 'è una variabile bool, permette di sapere quando è il momento di riproporre lo Sfondo. Mi spiego, quando una nuova partita inizia, cancella, resetta e re-inizia devo far scomparire il serpente e riproporre lo sfondo, quindi devono avvenire degli eventi esecuzionali:
    Private cDirezionePrecedente As Integer = Keys.Right '39 è la codifica per il tasto destro, la direzione iniziale è quella verso destra, anche perchè c'è la testa guarda a destra e serve a non fare mettere la freccia opposta al serpente.

    Private cDirezione As Integer  'direzione verso cui il serpente è dirottato
    Private cCambioDirezione As Boolean 'è un valore bool che pemette di sapere se bisogna o meno creare una curva.
    Private cPosizionePunto As Point 'è la posizione in cui è apparso un punto
    Private cDirezioneSecondaCasella(2) As Integer
    Public cSenzaMuro As Boolean = False  'il serpente nei livelli/sfondi può o meno uscire dal tabellone. Nel caso Default/Standard uno esce dal tabellone e riesce, nell'altro il serpente urta contro il muro e muore
    Public cTipoSfondo As Integer = 0 'come cSenzaMuro, man mano che viene selezionato uno sfondo il valore si aggiorna.
    Public cMangiato As Boolean = False

    Private Percorso As String = "C:\Net\Snake\Serpentone"

    Private cImmagineTestaDestra As Image
    Private cImmagineTestaSinistra As Image
    Private cImmagineTestaBasso As Image
    Private cImmagineTestaAlto As Image

    Private cImmagineCodaDestra As Image
    Private cImmagineCodaSinistra As Image
    Private cImmagineCodaBasso As Image
    Private cImmagineCodaAlto As Image

    Private cImmagineGobbaDestra As Image
    Private cImmagineGobbaSinistra As Image

    Private cImmagineGobbaDestraAlto As Image
    Private cImmagineGobbaSinistraAlto As Image

    Private cImmagineCurva5 As Image
    Private cImmagineCurva6 As Image
    Private cImmagineCurva7 As Image
    Private cImmagineCurva8 As Image

    Private cImmagineMuro As Image
    Private cImmagineMosca As Image

    Private cImmagineSfondoDestra As Image
    Private cImmagineSfondoDestraConScritta As Image
    Public CImmagineSfondoFiume As Image
    Public CImmagineSfondoLabirinto As Image

    ''' <summary>
    ''' These are the x of the right wall and the y of the bottom wall, compared exactly against the
    ''' head. The left wall is at x = 0 and the top wall at y = 30, leaving cells x 10 to 130 and y
    ''' 40 to 170.
    ''' </summary>
    Private cMargineX As Integer = 140
    Private cMargineY As Integer = 180

    Private PuntoLabirintoFiume(15) As Point
    Private PuntoLabirintoLabirinto(34) As Point

    ''' <summary>
    ''' Images load first because INIZIA_PARTITA assigns head and tail images from them.
    ''' </summary>
    Private Sub FRMFinestra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'devo caricare le bitmap
        CARICA_IMMAGINI()

        CARICA_PUNTI_SFONDO()
        LBLPunteggio.Visible = False

        INIZIA_PARTITA()
    End Sub

    ''' <summary>
    ''' Only Casella boxes and the current fly are removed; PICTesta and PICCoda stay, and
    ''' INIZIA_PARTITA moves them back.
    ''' </summary>
    Private Sub CANCELLA_CORPO()
        Dim Casella As PictureBox
        For i As Integer = 1 To cNCasella
            Casella = CType(Controls("Casella" & i), PictureBox)
            Controls.Remove(Casella)
            If Casella IsNot Nothing Then Casella.Dispose()
        Next
        Dim Mosca As PictureBox
        ' & binds looser than -, so this is "Mosca" & (cNPunti - 1). That is the fly now on the
        ' board, because CREA_PUNTO names it before raising cNPunti.
        Mosca = CType(Controls("Mosca" & cNPunti - 1), PictureBox)
        Controls.Remove(Mosca)
        If Mosca IsNot Nothing Then Mosca.Dispose()
        LBLPunteggio.Visible = False
        LBLPausa.Visible = False
    End Sub

    Private Sub RESETTA_VARIABILI()
        cNCasella = 1

        For i As Integer = 0 To 120
            For j As Integer = 0 To 120
                cArrey(i, j) = 0
            Next
        Next

        cCambioDirezione = False

        Array.Clear(cArreyNomeCasella, 0, cArreyNomeCasella.Length)
        Array.Clear(CDirezionePresa, 0, CDirezionePresa.Length)

        cMossaFatta = 0
        CambioGobba = False
        cNumeroTotaleUnita = 0
        cNPunti = 0
        Inizio = True
        cDirezionePrecedente = Keys.Right
        Pausa = False
        cMangiato = False
        cPosizionePunto = Point.Empty 'the removed fly can't be eaten by the new head
    End Sub

    ''' <summary>
    ''' Starting layout: six boxes at x = 30 to 80 on y = 70, head at 90, tail at 30. The final call
    ''' takes one step right at once, leaving head (100,70), tail (30,70) and Casella1 at (90,70) as
    ''' the neck.
    ''' </summary>
    Private Sub INIZIA_PARTITA()
        'qui creo un primo serpente e lo metto nello schermo.
        Dim Posizione As Point

        CREA_LE_CASELLE_INTERMEDIE()
        'la prima casella deve essere la testa.


        Posizione = New Point(90, 70)
        PICTesta.Location = Posizione
        PICTesta.Image = cImmagineTestaDestra

        'la seconda casella deve essere invece diventare il secondo pezzo del serpentone
        Posizione = New Point(30, 70)
        'il secondo punto (le altre le sposta il timer chiamato tempo funzionante
        'durante il ciclo "CORPO SERPENTE MUOVI" con il nome "Casella" & 1, andando a prendere il nome della casella attraverso la relazione dell'Arrey 1 
        Controls("Casella" & cArreyNomeCasella(1)).Location = Posizione

        'qui aggiungo il pezzo al serpentone.
        CDirezionePresa(0) = Keys.Right 'messo su destre

        'qui devo creare la coda
        PICCoda.Location = Posizione
        PICCoda.Image = cImmagineCodaDestra
        ' 2 matches no arrow key in CAMBIA_BITMAP_CORPO, so on the first step the neck keeps the
        ' image CREA_CASELLA gave it.
        cDirezioneSecondaCasella(0) = 2
        cDirezioneSecondaCasella(1) = 2

        cDirezione = Keys.Right
        cCambioDirezione = False

        MUOVI_SERPENTE(cDirezione, cCambioDirezione)
    End Sub

    ''' <summary>
    ''' Any Sfondo other than 1 or 2 matches no case and returns False, so background 0 has no
    ''' obstacles. For 1, only entries 1 to 9 are compared.
    ''' </summary>
    Private Function COLPITO_COSE_DI_SFONDO(ByVal X As Integer, ByVal Y As Integer, ByVal Sfondo As Integer) As Boolean
        Dim i As Integer

        Select Case Sfondo
            Case 1
                For i = 1 To 9
                    If PuntoLabirintoFiume(i).X = X And PuntoLabirintoFiume(i).Y = Y Then
                        Return True
                    End If
                Next
                Return False

            Case 2
                For i = 1 To 34
                    If PuntoLabirintoLabirinto(i).X = X And PuntoLabirintoLabirinto(i).Y = Y Then
                        Return True
                    End If
                Next
                Return False
        End Select

    End Function

    Private Sub CAMBIO_DIREZIONE_TASTO_PREMUTO(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim cKeyValue As Integer
        If e.KeyValue = Keys.Enter Then
            If Pausa Then
                Pausa = False
                Tempo.Enabled = True
                LBLPausa.Visible = False

            ElseIf Tempo.Enabled Or Inizio Then 'an ended game is not paused, so Enter can't restart it
                Pausa = True
                Tempo.Enabled = False
                LBLPausa.Visible = True

            End If
        End If

        If Not Pausa Then
            ' After a (re)start, play waits for a key. Only then do the plain background and score
            ' appear, the first fly get created and the timer start.
            If Inizio Then
                PICOpzioni.Image = cImmagineSfondoDestra
                PICOpzioni.Visible = True
                LBLPunteggio.Visible = True
                Inizio = False
                CREA_PUNTO()
                Tempo.Enabled = True
            End If
            ' Counted before validation, so a rejected key, or the Enter that resumes from pause,
            ' also uses up this tick's turn.
            cMossaFatta += 1
            'attenzione ! questa routine funziona solo se si muove una freccia ogni cMossaFatta = 1 cioè un tempo
            If cMossaFatta = 1 Then
                cKeyValue = e.KeyValue
                If Not MOSSA_CONSENTITA(cKeyValue) Then
                    Exit Sub
                End If

                ' Repeating the current direction draws no curve. A new direction becomes
                ' cDirezione and the reference for the next reversal check.
                If cDirezionePrecedente = cKeyValue Then
                    cCambioDirezione = False
                Else
                    cCambioDirezione = True
                    cDirezionePrecedente = cKeyValue
                    cDirezione = cKeyValue
                End If
            End If
        End If
    End Sub

    Private Sub PREPARA_PER_NUOVA_PARTITA()
        ' Order matters. CANCELLA_CORPO uses cNCasella and cNPunti to find the controls, so it
        ' must run before RESETTA_VARIABILI clears them. INIZIA_PARTITA needs cNCasella back at 1
        ' so new boxes are named from Casella1.
        CANCELLA_CORPO() 'cancello le caselle.

        RESETTA_VARIABILI()

        INIZIA_PARTITA()

        ' This background stays until the next key press, when the key handler swaps in the plain
        ' one because Inizio is True again.
        PICOpzioni.Image = cImmagineSfondoDestraConScritta

    End Sub

    ''' <summary>
    ''' Rejects the reverse of the current direction and any key that is not an arrow (Keys.Left,
    ''' Up, Right, Down are 37 to 40).
    ''' </summary>
    Private Function MOSSA_CONSENTITA(ByVal Direzione As Integer) As Boolean
        If Direzione = Keys.Up And cDirezionePrecedente = Keys.Down Then
            Return False
        ElseIf Direzione = Keys.Down And cDirezionePrecedente = Keys.Up Then
            Return False
        ElseIf Direzione = Keys.Right And cDirezionePrecedente = Keys.Left Then
            Return False
        ElseIf Direzione = Keys.Left And cDirezionePrecedente = Keys.Right Then
            Return False
        ElseIf Direzione = Keys.Left Or Direzione = Keys.Up Or Direzione = Keys.Right Or Direzione = Keys.Down Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub MUOVI_SERPENTE(ByVal DIREZIONE As Integer, ByVal CambioDirezione As Boolean)
        Dim COLLISIONE As Integer
        Dim PosizioneTesta As Point
        Dim PosizionePrimaCasella As Point
        Dim DirezionePrimaCasella As Integer
        Dim DirezioneSecondaCasella As Integer
        Dim Scelta As Integer = 0
        'prima muovo la testa, poi aggiungo una casella sopra la precedente e la sposto sopra la testa, così ottengo l'effetto che serve.
        PosizioneTesta = PICTesta.Location
        ' Read before anything moves: this becomes the tail's new place, or the new box's place
        ' when growing.
        PosizionePrimaCasella = Controls("Casella" & cArreyNomeCasella(1)).Location
        DirezionePrimaCasella = CDirezionePresa(0)
        CDirezionePresa(cNCasella - 1) = DIREZIONE

        ' Two-step history: entry 0 is this move's direction, entry 1 the previous one. The neck
        ' sits in the cell the head just left, entered with the previous direction and left with
        ' the current one, so the pair decides its body and curve image.
        cDirezioneSecondaCasella(1) = cDirezioneSecondaCasella(0)
        cDirezioneSecondaCasella(0) = DIREZIONE
        DirezioneSecondaCasella = cDirezioneSecondaCasella(1)


        SPOSTA_IMMAGINE(PICTesta, DIREZIONE)
        ' Senza muri the head wraps before the fly and collision checks, so these see the cell on
        ' the far side.
        If cSenzaMuro AndAlso CONTROLLA_COLLISIONE_AVVENUTA() = 2 Then SPOSTA_TESTA_SENZA_MURO(PICTesta, DIREZIONE)
        CAMBIA_BITMAP_TESTA(DIREZIONE)
        'è stata mangiata la mosca?
        If Not cMangiato Then
            SPOSTA_IMMAGINE(PICCoda, PosizionePrimaCasella)
            CAMBIA_BITMAP_CODA(DirezionePrimaCasella)
        Else
            CREA_CASELLA(PosizionePrimaCasella.X, PosizionePrimaCasella.Y, DirezionePrimaCasella) 'serve perchè devo rendere visibile le PICCasella singole negli altri PBox
            ' After CREA_CASELLA the new box sits at the last ring index. Rotating a ring of
            ' cNCasella - 1 entries cNCasella - 2 times brings it to index 1, so it is the box
            ' moved to the old head position below. Example: growing from 7 to 8 gives a ring of 7
            ' and 6 rotations. The tail does not move on this step, which is what lengthens the
            ' snake.
            For i As Integer = 0 To cNCasella - 3
                CAMBIA_POSIZIONI_ARREY()
            Next
        End If
        ' Instead of shifting every segment, only the box at index 1 moves, to where the head was,
        ' and becomes the neck. The tail takes that box's former place.
        SPOSTA_IMMAGINE(CType(Controls("Casella" & cArreyNomeCasella(1)), PictureBox), PosizioneTesta)
        CAMBIA_BITMAP_CORPO(CType(Controls("Casella" & cArreyNomeCasella(1)), PictureBox), DirezioneSecondaCasella)

        If CambioDirezione Then
            CREA_BITMAP_CURVA(CType(Controls("Casella" & cArreyNomeCasella(1)), PictureBox), DIREZIONE, DirezioneSecondaCasella)
        End If

        'se la testa mangia la mosca, la tolgo e ne creo un'altra in modo random nel quadrato
        If CONTROLLA_SE_MANGIO() Then
            Dim Mosca As PictureBox
            Mosca = CType(Controls("Mosca" & cNPunti - 1), PictureBox)
            Controls.Remove(Mosca)
            Mosca.Dispose()
            CREA_PUNTO()
            cMangiato = True
        Else
            cMangiato = False
        End If

        COLLISIONE = CONTROLLA_COLLISIONE_AVVENUTA()

        ' 0 always ends the game. A wall ends it only when cSenzaMuro is False; otherwise the head
        ' has wrapped already, just after its move.
        If COLLISIONE = 0 Or (COLLISIONE = 2 And Not cSenzaMuro) Then
            Tempo.Enabled = False
            Scelta = MsgBox("Hai fatto " & cNPunti - 1 & " punti" & vbCrLf & "Vuoi iniziare un altra partita?", MsgBoxStyle.YesNo, "Game Over")

            If Scelta = vbYes Then
                PREPARA_PER_NUOVA_PARTITA()
            End If
        End If

        ' After a restart, INIZIA_PARTITA has already rebuilt and moved the snake, so rotating
        ' here again would shift the fresh ring.
        If Not Scelta = vbYes Then
            CAMBIA_POSIZIONI_ARREY()
        End If

        ' cNPunti counts flies created, and the first fly appears on the first key press. Once
        ' play has started, the number eaten is cNPunti - 1. Example: three flies eaten means four
        ' created and a label of 3.
        If Inizio Then
            LBLPunteggio.Text = cNPunti
        Else
            LBLPunteggio.Text = cNPunti - 1
        End If
    End Sub

    Private Sub CAMBIA_TESTA(ByVal Direzione As Integer)
        SPOSTA_IMMAGINE(PICTesta, Direzione)
    End Sub

    ''' <summary>
    ''' Returns 0 for a fatal hit (own body, tail or background obstacle), 2 for a wall, 1 for a
    ''' free cell. The body is tested before the walls, and obstacles only when the head is not on a
    ''' wall.
    ''' </summary>
    Private Function CONTROLLA_COLLISIONE_AVVENUTA() As Integer
        'nome funzione sbagliato perchè la funzione controlla se il serpente urta contro di sè, contro la mura o cose sullo sfondo. In relatà deve controlare solo se il serpente urta, punto.
        Dim PosizioneTesta As Point = PICTesta.Location

        Dim PosizioneCasella As Point

        For i As Integer = 1 To cNCasella - 1
            PosizioneCasella = Controls("Casella" & cArreyNomeCasella(i)).Location
            If PosizioneCasella = PosizioneTesta Then
                Return 0
            End If
        Next
        'aggiungo il controllo PICCoda perchè non esiste il Cnumerotestidimuro e devo controllare inversamente si urta contro il muro puntando solo sulla posizione del PICTesta
        If PICCoda.Location = PosizioneTesta Then
            Return 0
        End If

        If PosizioneTesta.X = 0 Then
            Return 2 'urta contro il muro a sinistra
        ElseIf PosizioneTesta.X = cMargineX Then
            Return 2 'urta contro il muro a destra
        ElseIf PosizioneTesta.Y = 30 Then
            Return 2 'urta contro il muro in alto
        ElseIf PosizioneTesta.Y = cMargineY Then
            Return 2 ' urta contro il muro in basso
        ElseIf COLPITO_COSE_DI_SFONDO(PosizioneTesta.X, PosizioneTesta.Y, cTipoSfondo) Then
            Return 0  'urto il fiume oppure altro.
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Each curve image is one corner shape reached by two turns in opposite senses. For example,
    ''' Down then Left and Right then Up both join the top and left sides of the cell, so both use
    ''' cImmagineCurva5. Each Else stands for the one perpendicular direction, since this runs only
    ''' on a change of direction and MOSSA_CONSENTITA rejects reversals.
    ''' </summary>
    Private Sub CREA_BITMAP_CURVA(ByVal Immagine As PictureBox, ByVal DirezioneAdesso As Integer, ByVal DirezionePrecedente As Integer)

        If DirezionePrecedente = Keys.Down Then
            If DirezioneAdesso = Keys.Left Then
                Immagine.Image = cImmagineCurva5
            Else
                Immagine.Image = cImmagineCurva7
            End If
        End If
        If DirezionePrecedente = Keys.Left Then
            If DirezioneAdesso = Keys.Up Then
                Immagine.Image = cImmagineCurva7
            Else
                Immagine.Image = cImmagineCurva8
            End If
        End If
        If DirezionePrecedente = Keys.Up Then
            If DirezioneAdesso = Keys.Left Then
                Immagine.Image = cImmagineCurva6
            Else
                Immagine.Image = cImmagineCurva8
            End If
        End If
        If DirezionePrecedente = Keys.Right Then
            If DirezioneAdesso = Keys.Up Then
                Immagine.Image = cImmagineCurva5
            Else
                Immagine.Image = cImmagineCurva6
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rotates indices 1 to cNCasella - 1 of both arrays as a ring, one step to the left, so the
    ''' entry at index 1 (the segment next to the tail) ends up at the last index, the neck. Example
    ''' with cNCasella = 7 and names 1..6 at indices 1..6: afterwards indices 1..6 hold 2,3,4,5,6,1.
    ''' Index 0 keeps the old first entry.
    ''' </summary>
    Private Sub CAMBIA_POSIZIONI_ARREY()
        'si cosi due modi di muovere gli arrey: 1: scambiandoli 2: spostandoli 
        'il primo è superomo al secondo, ma lo uso solo per gli array ad alto intervento su memoria
        'questo invece è a basso intervento quindi è opportuno spostali
        'primo sposto a sx la prima casella mentre dietro può andare indifferentemente a sx o a dx, poichè 
        'non lo controllo. Dovrei spostarli tutti a sx, perchè altrimenti x alcuni saranno maggioori ed altri minore
        'del primo, quindi sarà problematico ricreare la coda.
        'OPPURE, durante lo spostamento della casella in muovi serpente, 
        'quando si sposta allora sposto anche l'array.
        'quindi questo è valido. Come spostare gli array di tutto uno a sx.

        CDirezionePresa(0) = CDirezionePresa(1)
        ' The loop reads index cNCasella + 1, so cNCasella must stay below 200 for these 201-entry
        ' arrays.
        For i As Integer = 1 To cNCasella
            CDirezionePresa(i) = CDirezionePresa(i + 1)
        Next
        CDirezionePresa(cNCasella - 1) = CDirezionePresa(0)

        cArreyNomeCasella(0) = cArreyNomeCasella(1)
        For i As Integer = 1 To cNCasella
            cArreyNomeCasella(i) = cArreyNomeCasella(i + 1)
        Next
        cArreyNomeCasella(cNCasella - 1) = cArreyNomeCasella(0)
    End Sub

    ''' <summary>
    ''' The name and the ring entry both use the current cNCasella, which is then raised. cNCasella
    ''' is always the next free number, and the ring runs from 1 to cNCasella - 1.
    ''' </summary>
    Private Sub CREA_CASELLA(ByVal X As Integer, ByVal Y As Integer, ByVal Direzione As Integer)
        Dim PicturaStruttura As New PictureBox
        PicturaStruttura.Height = 10
        PicturaStruttura.Width = 10
        PicturaStruttura.Name = "Casella" & cNCasella
        PicturaStruttura.Location = New Point(X, Y)
        PicturaStruttura.BringToFront()

        CDirezionePresa(cNCasella) = Direzione

        If CambioGobba Then
            PicturaStruttura.Image = cImmagineGobbaSinistra
            CambioGobba = False

        Else
            PicturaStruttura.Image = cImmagineGobbaDestra
            CambioGobba = True
        End If
        PicturaStruttura.BringToFront()
        Controls.Add(PicturaStruttura)
        PicturaStruttura.BringToFront()
        cArreyNomeCasella(cNCasella) = cNCasella
        cNCasella += 1
    End Sub

    Private Sub SPOSTA_IMMAGINE(ByVal ImmaginePictureBox As PictureBox, ByVal Direzione As Integer)
        Dim PosizioneImmagine As Point = ImmaginePictureBox.Location

        Select Case Direzione
            Case Keys.Up
                PosizioneImmagine.Y = PosizioneImmagine.Y - cVelocita
            Case Keys.Down
                PosizioneImmagine.Y = PosizioneImmagine.Y + cVelocita
            Case Keys.Right
                PosizioneImmagine.X = PosizioneImmagine.X + cVelocita
            Case Keys.Left
                PosizioneImmagine.X = PosizioneImmagine.X - cVelocita
        End Select

        ImmaginePictureBox.Location = PosizioneImmagine
    End Sub

    ''' <summary>
    ''' Puts the head on the last playable cell of the opposite side. For example, moving Right into
    ''' x = 140 sets x = 10, and moving Up into y = 30 sets y = 170. Only the axis of motion
    ''' changes.
    ''' </summary>
    Private Sub SPOSTA_TESTA_SENZA_MURO(ByVal ImmaginePictureBox As PictureBox, ByVal Direzione As Integer)
        Dim PosizioneImmagine As Point = ImmaginePictureBox.Location

        Select Case Direzione
            Case Keys.Up
                PosizioneImmagine.Y = 170
            Case Keys.Down
                PosizioneImmagine.Y = 40
            Case Keys.Right
                PosizioneImmagine.X = 10
            Case Keys.Left
                PosizioneImmagine.X = 130
        End Select

        ImmaginePictureBox.Location = PosizioneImmagine
    End Sub


    Private Sub CREA_PUNTO()
        Dim cXmosca As Integer
        Dim cYmosca As Integer
        Dim SeAggiungo As Boolean = False
        Dim Numero As New Random
        Do Until SeAggiungo
            SeAggiungo = True
            ' Next(140) gives 0 to 139, and keeping nonzero multiples of 10 limits X to 10..130.
            ' For Y, Next(180) with the test > 30 limits it to 40..170.
            cXmosca = Numero.Next(cMargineX)

            If cXmosca Mod 10 = 0 And cXmosca <> 0 And Not COLPITO_COSE_DI_SFONDO(cXmosca, cYmosca, cTipoSfondo) Then
            Else
                Dim Tentativi As Integer = 0
                Do Until cXmosca Mod 10 = 0 And cXmosca <> 0 And Not COLPITO_COSE_DI_SFONDO(cXmosca, cYmosca, cTipoSfondo)
                    cXmosca = Numero.Next(cMargineX)
                    Tentativi += 1
                    If Tentativi = 200 Then
                        CREA_PUNTO()
                    End If
                Loop
            End If
            'problema qui in quanto questo puntio c'è quando il corpo del serpente è vicino al punto.
            cYmosca = Numero.Next(cMargineY)
            If cYmosca Mod 10 = 0 And cYmosca <> 0 And cYmosca > 30 And Not COLPITO_COSE_DI_SFONDO(cXmosca, cYmosca, cTipoSfondo) Then
            Else
                Do Until cYmosca Mod 10 = 0 And cYmosca <> 0 And cYmosca > 30 And Not COLPITO_COSE_DI_SFONDO(cXmosca, cYmosca, cTipoSfondo)
                    cYmosca = Numero.Next(cMargineY)
                Loop
            End If
            cPosizionePunto.X = cXmosca
            cPosizionePunto.Y = cYmosca
            'controllo se è stato l'ultio punto creato, e se è uguale a un altro tag che lo controlla
            For i As Integer = 1 To cNCasella - 1
                Dim Posizione As Point
                Try

                    Posizione = Controls("Casella" & i).Location
                Catch ex As Exception
                    SeAggiungo = False
                    Exit For
                End Try
                If cPosizionePunto = Posizione Then
                    SeAggiungo = False
                    Exit For
                End If
            Next
            If cPosizionePunto = PICTesta.Location Then SeAggiungo = False
            If cPosizionePunto = PICCoda.Location Then SeAggiungo = False


        Loop

        Dim Immagine As New PictureBox
        Immagine.Height = 10
        Immagine.Width = 10
        Immagine.Name = "Mosca" & cNPunti
        Immagine.Location = New Point(cXmosca, cYmosca)
        Immagine.Image = cImmagineMosca
        Immagine.BringToFront()
        Controls.Add(Immagine)

        Immagine.BringToFront()

        cNPunti += 1

    End Sub

    Private Function CONTROLLA_SE_MANGIO() As Boolean
        If PICTesta.Location = cPosizionePunto Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub CAMBIA_BITMAP_TESTA(ByVal Direzione As Integer)
        Select Case Direzione
            Case Keys.Up
                PICTesta.Image = cImmagineTestaAlto
            Case Keys.Down
                PICTesta.Image = cImmagineTestaBasso
            Case Keys.Right
                PICTesta.Image = cImmagineTestaDestra
            Case Keys.Left
                PICTesta.Image = cImmagineTestaSinistra

        End Select
    End Sub

    ''' <summary>
    ''' CambioGobba is shared with CREA_CASELLA, so the two hump images keep alternating across new
    ''' and moved boxes. Up and Down share the vertical pair, Right and Left the horizontal pair.
    ''' </summary>
    Private Sub CAMBIA_BITMAP_CORPO(ByVal ImmagineCorpo As PictureBox, ByVal Direzione As Integer)
        'la selezio tra destra e sinistra deve essere individuate tramite una VARIABILE BOOLEANA AD HOC
        'questa codifica salva in tempo reale la codice del pezzo che si incastra nella casella.
        If CambioGobba Then
            Select Case Direzione
                Case Keys.Up
                    ImmagineCorpo.Image = cImmagineGobbaDestraAlto
                Case Keys.Down
                    ImmagineCorpo.Image = cImmagineGobbaDestraAlto
                Case Keys.Right
                    ImmagineCorpo.Image = cImmagineGobbaDestra
                Case Keys.Left
                    ImmagineCorpo.Image = cImmagineGobbaDestra
            End Select
            CambioGobba = False
        Else
            Select Case Direzione
                Case Keys.Up
                    ImmagineCorpo.Image = cImmagineGobbaSinistraAlto
                Case Keys.Down
                    ImmagineCorpo.Image = cImmagineGobbaSinistraAlto
                Case Keys.Right
                    ImmagineCorpo.Image = cImmagineGobbaSinistra
                Case Keys.Left
                    ImmagineCorpo.Image = cImmagineGobbaSinistra
            End Select
            CambioGobba = True
        End If
    End Sub
    ''' <summary>
    ''' Besides arrow keys, codes 1 right, 2 left, 3 up and 4 down are accepted;
    ''' CREA_LE_CASELLE_INTERMEDIE stores 1 for the starting boxes.
    ''' </summary>
    Private Sub CAMBIA_BITMAP_CODA(ByVal Direzione As Integer)
        Select Case Direzione
            Case 3, Keys.Up
                PICCoda.Image = cImmagineCodaAlto
            Case 4, Keys.Down
                PICCoda.Image = cImmagineCodaBasso
            Case 1, Keys.Right
                PICCoda.Image = cImmagineCodaDestra
            Case 2, Keys.Left
                PICCoda.Image = cImmagineCodaSinistra
        End Select
    End Sub

    Private Sub SPOSTA_IMMAGINE(ByVal ImmaginePictureBox As PictureBox, ByVal Coordinate As Point)
        'sposta l'immagine dando un punto
        ImmaginePictureBox.Location = Coordinate
    End Sub
    ''' <summary>
    ''' The template PictureBoxes (PTESTAD, PCORPOD and the rest) lie beyond the 322-pixel client
    ''' width and serve only as image sources. cImmagineMuro holds the horizontal image for top and
    ''' bottom walls, then the vertical one for the sides, so this order matters.
    ''' </summary>
    Private Sub CARICA_IMMAGINI()
        cImmagineTestaDestra = PTESTAD.Image
        cImmagineCodaDestra = PCODAD.Image
        PICTesta.Image = cImmagineTestaDestra
        PICCoda.Image = cImmagineCodaDestra

        cImmagineGobbaDestra = PCORPOD.Image
        cImmagineGobbaSinistra = PCORPOS.Image
        cImmagineTestaSinistra = PTESTAS.Image
        cImmagineTestaDestra = PTESTAD.Image
        cImmagineTestaBasso = PTESTAB.Image
        cImmagineTestaAlto = PTESTAA.Image

        cImmagineCodaSinistra = PCODAS.Image
        cImmagineCodaBasso = PCODAB.Image
        cImmagineCodaAlto = PCODAA.Image

        cImmagineGobbaDestraAlto = PCORPOA.Image
        cImmagineGobbaSinistraAlto = PCORPOB.Image

        cImmagineCurva5 = PCURVA5.Image
        cImmagineCurva6 = PCURVA6.Image
        cImmagineCurva7 = PCURVA7.Image
        cImmagineCurva8 = PCURVA8.Image

        cImmagineMuro = PMUROORIZZONTALE.Image

        PICMuroAlto.Image = cImmagineMuro
        PICMuroBasso.Image = cImmagineMuro
        cImmagineMuro = PMUROVERTICALE.Image

        PICMuroSinistra.Image = cImmagineMuro
        PICMuroDestra.Image = cImmagineMuro
        PICSopraMuro.Image = PSNAKE.Image
        PICOpzioni.Image = PSFONDOSCRITTA.Image

        cImmagineSfondoDestra = PSFONDONORMALE.Image
        Me.BackgroundImage = PERBA.Image
        cImmagineMosca = PPUNTO.Image
        cImmagineSfondoDestraConScritta = PSFONDOSCRITTA.Image

        CImmagineSfondoFiume = PSFONDOFIUME.Image
        CImmagineSfondoLabirinto = PSFONDOLABIRINTO.Image
    End Sub
    ''' <summary>
    ''' Fills the obstacle cells that COLPITO_COSE_DI_SFONDO compares against the head: entries 1 to
    ''' 9 of PuntoLabirintoFiume for Fiume and 1 to 34 of PuntoLabirintoLabirinto for Labirinto.
    ''' None lies on row y = 70, where the snake starts, and no free cell is closed in.
    ''' </summary>
    Private Sub CARICA_PUNTI_SFONDO()
        'il fiume scende dritto dal muro in basso fino a y = 90, sulla colonna x = 70
        For i As Integer = 1 To 9
            PuntoLabirintoFiume(i) = New Point(70, 80 + i * 10)
        Next

        'il labirinto: due muri in alto che lasciano un passaggio a x = 70, uno in mezzo,
        'uno che scende dal mezzo e due che salgono dal muro in basso.
        Dim Indice As Integer = 0
        For X As Integer = 10 To 130 Step 10
            If X <> 70 Then
                Indice += 1
                PuntoLabirintoLabirinto(Indice) = New Point(X, 50)
            End If
        Next
        For X As Integer = 30 To 110 Step 10
            Indice += 1
            PuntoLabirintoLabirinto(Indice) = New Point(X, 100)
        Next
        For Y As Integer = 110 To 130 Step 10
            Indice += 1
            PuntoLabirintoLabirinto(Indice) = New Point(70, Y)
        Next
        For Y As Integer = 130 To 170 Step 10
            Indice += 1
            PuntoLabirintoLabirinto(Indice) = New Point(30, Y)
            Indice += 1
            PuntoLabirintoLabirinto(Indice) = New Point(110, Y)
        Next
    End Sub
    ''' <summary>
    ''' Creates Casella1 to Casella6 at ring indices 1 to 6, leaving cNCasella at 7.
    ''' </summary>
    Private Sub CREA_LE_CASELLE_INTERMEDIE()
        CREA_CASELLA(30, 70, 1)
        cArrey(1, 1) = 30
        cArrey(1, 2) = 70
        CREA_CASELLA(40, 70, 1)
        cArrey(2, 1) = 40
        cArrey(2, 2) = 70
        CREA_CASELLA(50, 70, 1)
        cArrey(3, 1) = 50
        cArrey(3, 2) = 70
        CREA_CASELLA(60, 70, 1)
        cArrey(4, 1) = 60
        cArrey(4, 2) = 70
        CREA_CASELLA(70, 70, 1)
        cArrey(4, 1) = 70
        cArrey(4, 2) = 70
        CREA_CASELLA(80, 70, 1)
        cArrey(5, 1) = 80
        cArrey(5, 2) = 70
    End Sub

    ''' <summary>
    ''' cCambioDirezione is cleared so a curve is drawn only on the step the turn is taken.
    ''' cMossaFatta is cleared so the next key is accepted.
    ''' </summary>
    Private Sub Tempo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tempo.Tick
        'devo cambiare la posizione muovendo il corpo del serpente verso la direzione scelta dal premere tasto up down left right

        MUOVI_SERPENTE(cDirezione, cCambioDirezione)
        'qui resetto immagine cCambio a falso
        cCambioDirezione = False
        'qui resetto a cmossa a 0.
        cMossaFatta = 0

    End Sub


    Private Sub CMDNuovaPartita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDNuovaPartita.Click
        Tempo.Enabled = False
        PREPARA_PER_NUOVA_PARTITA()
    End Sub

    Private Sub CMDOpzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDOpzioni.Click
        Form2.CARICA_IMPOSTAZIONI_DA_PRIMA()
        Form2.Visible = True
        Form2.Show()
    End Sub

    Private Sub CMDCrediti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDCrediti.Click
        MsgBox("Mario Rossi. " & vbCrLf & "mario.rossi@mail.example", MsgBoxStyle.Information, "Power By")
    End Sub

    Private Sub CMDEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDEsci.Click
        End
    End Sub

    Private Sub TastiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TastiToolStripMenuItem.Click
        MsgBox("Movimento: Freccie direzionali" & vbCrLf & "Pausa: Invio", MsgBoxStyle.Information, "TASTI")
    End Sub
End Class
