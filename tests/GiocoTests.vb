''' <summary>One test for each job of the game, driven as the program drives it.</summary>
Public Class GiocoTests
    Inherits Partita

    <Fact>
    Public Sub La_finestra_parte_con_il_serpente_al_posto_di_partenza()
        ' The form under test is the default instance from My.Forms, so program code that refers
        ' to FRMFinestra reaches this same window.
        Assert.Same(Forms.FRMFinestra, F)
        ControllaPartenza()
        ' The score label stays hidden until the first arrow starts the game.
        Assert.False(F.LBLPunteggio.Visible)
    End Sub

    <Fact>
    Public Sub I_muri_stanno_dove_la_testa_muore()
        ' The right wall's Left and the bottom wall's Top equal the margin constants, so a head
        ' whose X or Y reaches those values is at the wall.
        Assert.Equal(CInt(Campo("cMargineX")), F.PICMuroDestra.Left)
        Assert.Equal(CInt(Campo("cMargineY")), F.PICMuroBasso.Top)
    End Sub

    <Fact>
    Public Sub La_prima_freccia_avvia_il_gioco()
        ' Before any key the timer is stopped. One arrow switches the options picture to the
        ' normal background, shows a score of 0, places a fly on a free cell and starts the timer.
        Assert.False(F.Tempo.Enabled)
        Tasto(Keys.Down)
        Assert.Same(F.PSFONDONORMALE.Image, F.PICOpzioni.Image)
        Assert.True(F.LBLPunteggio.Visible)
        Assert.Equal("0", F.LBLPunteggio.Text)
        Assert.True(Libera(Mosca().Location))
        Assert.True(F.Tempo.Enabled)
    End Sub

    <Fact>
    Public Sub Il_tempo_muove_il_serpente_e_le_frecce_lo_girano()
        Tasto(Keys.Right)
        Dim Prima As List(Of Point) = Serpente()
        Tick()
        ' Moving right shifts every cell 10 pixels in X. Both lists are sorted by X because the
        ' order Serpente returns need not follow the body, and all start cells share Y = 70.
        Assert.Equal(Prima.Select(Function(P) P + New Size(10, 0)).OrderBy(Function(P) P.X), Serpente().OrderBy(Function(P) P.X))
        Tasto(Keys.Up)
        Tick()
        ' One tick right puts the head at (110,70). Up then gives (110,60), since Y grows
        ' downwards.
        Assert.Equal(New Point(110, 60), F.PICTesta.Location)
        Tasto(Keys.Down) 'all'indietro: rifiutato
        Tick()
        ' Down while moving up is a reversal and is ignored, so the head keeps going up to
        ' (110,50).
        Assert.Equal(New Point(110, 50), F.PICTesta.Location)
        Tasto(Keys.A) 'non è una freccia
        Tick()
        ' A key that is not an arrow also leaves the direction unchanged, giving (110,40).
        Assert.Equal(New Point(110, 40), F.PICTesta.Location)
        Tasto(Keys.Left)
        Tasto(Keys.Down) 'una sola svolta per tick
        Tick()
        ' Of two keys before one tick only Left takes effect, giving (100,40).
        Assert.Equal(New Point(100, 40), F.PICTesta.Location)
        Assert.Null(GameOver)
    End Sub

    <Fact>
    Public Sub Mangiare_una_mosca_allunga_il_serpente_e_alza_il_punteggio()
        Tasto(Keys.Right)
        ' The fly is put one cell right of the head at (100,70), so the next tick eats it.
        MettiMosca(New Point(110, 70))
        Dim Mangiata As PictureBox = Mosca()
        Tick()
        ' The eaten fly's control leaves the form, and Mosca now returns a new fly, which must
        ' land on a free cell.
        Assert.False(F.Controls.Contains(Mangiata))
        Assert.True(Libera(Mosca().Location))
        Assert.Equal("1", F.LBLPunteggio.Text)
        ' Moving the new fly out of the way makes the next tick a plain move.
        MettiMosca(New Point(10, 170))
        Tick()
        ' The eight start cells plus one for the fly make nine distinct cells, from head (120,70)
        ' to tail (40,70). The tail held still on the eating tick and moved once after it.
        Assert.Equal(9, Serpente().Distinct().Count)
        Assert.Equal(New Point(40, 70), F.PICCoda.Location)
    End Sub

    <Fact>
    Public Sub Invio_mette_in_pausa_e_riprende()
        Tasto(Keys.Right)
        Tasto(Keys.Enter)
        Assert.False(F.Tempo.Enabled)
        Assert.True(F.LBLPausa.Visible)
        Tasto(Keys.Enter)
        Assert.True(F.Tempo.Enabled)
        Assert.False(F.LBLPausa.Visible)
    End Sub

    <Fact>
    Public Sub Il_muro_finisce_la_partita_con_i_punti_fatti_e_offre_la_nuova()
        ' Yes is the answer the guard gives the Game Over box.
        Risposta = DialogResult.Yes
        Tasto(Keys.Right)
        MettiMosca(New Point(110, 70))
        Tick()
        MettiMosca(New Point(10, 170))
        ' Eating at (110,70) and two more ticks bring the head to (130,70), the last column, still
        ' alive.
        Tick(2)
        Assert.Null(GameOver)
        ' The next step passes the last column and hits the right wall, and the box's text carries
        ' the one point scored.
        Tick()
        Assert.StartsWith("Hai fatto 1 punti", GameOver)
        ' After Yes the game returns to the start layout and waits with the timer stopped.
        ControllaPartenza()
        Assert.False(F.Tempo.Enabled)
    End Sub

    <Fact>
    Public Sub Entrare_nel_corpo_finisce_la_partita()
        Tasto(Keys.Up)
        Tick()
        Tasto(Keys.Left)
        Tick()
        ' The moves so far are Up to (100,60) and Left to (90,60). Down now aims at (90,70), a
        ' body cell of the start row.
        Tasto(Keys.Down)
        Assert.Null(GameOver)
        Tick()
        Assert.NotNull(GameOver)
        Assert.False(F.Tempo.Enabled)
    End Sub

    <Fact>
    Public Sub Senza_muri_la_testa_rientra_dal_lato_opposto()
        ' With cSenzaMuro set, leaving one side re-enters at the opposite side.
        F.cSenzaMuro = True
        Tasto(Keys.Right)
        MettiMosca(New Point(10, 70))
        ' Moving right from (100,70) the head passes 110, 120 and 130, then wraps to X = 10, where
        ' the fly is eaten on the fourth tick.
        Tick(4)
        Assert.Equal(New Point(10, 70), F.PICTesta.Location)
        Assert.Equal("1", F.LBLPunteggio.Text)
        Assert.Null(GameOver)
        Assert.True(F.Tempo.Enabled)
        'oltre l'angolo in alto a sinistra e quello opposto, fino al corpo
        Tasto(Keys.Up)
        ' Moving up from (10,70) the head passes 60, 50 and 40, then wraps to Y = 170.
        Tick(4)
        Assert.Equal(New Point(10, 170), F.PICTesta.Location)
        Tasto(Keys.Left)
        Tick()
        Tasto(Keys.Down)
        Tick()
        ' Left wrapped to (130,170) and Down wrapped to (130,40). Right wraps to (10,40), a cell
        ' the nine-cell body still holds, so the next tick ends the game.
        Tasto(Keys.Right)
        Assert.Null(GameOver)
        Tick()
        Assert.NotNull(GameOver)
    End Sub

    <Fact>
    Public Sub Nuova_partita_rimette_il_serpente_e_aspetta_un_tasto()
        Tasto(Keys.Right)
        Tick()
        ' The fly sits on the cell the reset head will take.
        MettiMosca(New Point(100, 70)) 'dove arriva la testa nuova
        Tasto(Keys.Enter)
        ' New game is clicked while paused. Afterwards no control named Mosca remains, the pause
        ' label is hidden and the options picture shows the start image.
        F.CMDNuovaPartita.PerformClick()
        Assert.DoesNotContain(F.Controls.Cast(Of Control)(), Function(C) C.Name.StartsWith("Mosca"))
        ControllaPartenza()
        Assert.False(F.LBLPausa.Visible)
        Assert.Same(F.PSFONDOSCRITTA.Image, F.PICOpzioni.Image)
        ' Pumping messages for half a second gives the timer a chance to run. The head must not
        ' move until an arrow is pressed.
        Dim Fine As Date = Now.AddMilliseconds(500)
        Do While Now < Fine
            Application.DoEvents()
        Loop
        Assert.Equal(New Point(100, 70), F.PICTesta.Location)
        Tasto(Keys.Right)
        Assert.True(F.Tempo.Enabled)
    End Sub

    <Fact>
    Public Sub Opzioni_mostra_le_impostazioni_e_le_scrive_nella_finestra()
        ' The settings are set before Options opens, so its radio buttons must reflect them: no
        ' wall checks RADSfondo2, and background 2 checks RADBack3.
        F.cSenzaMuro = True
        F.cTipoSfondo = 2
        F.CMDOpzioni.PerformClick()
        Dim Opzioni As Form2 = Forms.Form2
        Assert.True(Opzioni.Visible)
        Assert.True(Opzioni.RADSfondo2.Checked)
        Assert.True(Opzioni.RADBack3.Checked)
        ' Each RADBack button sets cTipoSfondo at once (RADBack1 to 0, RADBack2 to 1, RADBack3 to
        ' 2) together with the background image.
        Opzioni.RADBack2.PerformClick()
        Assert.Equal(1, F.cTipoSfondo)
        Assert.Same(F.CImmagineSfondoFiume, F.PICSfondo.Image)
        Opzioni.RADBack1.PerformClick()
        Assert.Equal(0, F.cTipoSfondo)
        Assert.Same(F.PERBA.Image, F.PICSfondo.Image)
        Opzioni.RADBack3.PerformClick()
        Assert.Equal(2, F.cTipoSfondo)
        Assert.Same(F.CImmagineSfondoLabirinto, F.PICSfondo.Image)
        ' RADSfondo1 clears cSenzaMuro and RADSfondo2 sets it.
        Opzioni.RADSfondo1.PerformClick()
        Assert.False(F.cSenzaMuro)
        Opzioni.RADSfondo2.PerformClick()
        Assert.True(F.cSenzaMuro)
        ' Button1 hides the dialog and keeps the last choices.
        Opzioni.Button1.PerformClick()
        Assert.False(Opzioni.Visible)
        Assert.True(Opzioni.RADBack3.Checked)
        Assert.Equal(2, F.cTipoSfondo)
        Assert.True(F.cSenzaMuro)
    End Sub
End Class
