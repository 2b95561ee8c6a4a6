''' <summary>The rules the moves rest on: curves, humps, tail images and the ring of boxes.</summary>
Public Class RegoleTests
    Inherits Partita

    <Theory>
    <InlineData(Keys.Down, Keys.Left, 5)>
    <InlineData(Keys.Right, Keys.Up, 5)>
    <InlineData(Keys.Up, Keys.Left, 6)>
    <InlineData(Keys.Right, Keys.Down, 6)>
    <InlineData(Keys.Down, Keys.Right, 7)>
    <InlineData(Keys.Left, Keys.Up, 7)>
    <InlineData(Keys.Left, Keys.Down, 8)>
    <InlineData(Keys.Up, Keys.Right, 8)>
    Public Sub Ogni_svolta_ha_la_sua_curva(ByVal Prima As Keys, ByVal Adesso As Keys, ByVal Curva As Integer)
        ' The arguments go new direction first, then old. Each curve image serves two turns that
        ' trace the same corner in opposite directions, such as Down then Left and Right then Up
        ' for curve 5.
        Dim Casella As New PictureBox
        Chiama("CREA_BITMAP_CURVA", Casella, CInt(Adesso), CInt(Prima))
        Assert.Same(Campo("cImmagineCurva" & Curva), Casella.Image)
    End Sub

    <Fact>
    Public Sub Le_gobbe_del_corpo_si_alternano()
        ' At start, neighbouring boxes 2 to 6 carry different hump images.
        For i As Integer = 2 To 5
            Assert.NotSame(CType(F.Controls("Casella" & i), PictureBox).Image, CType(F.Controls("Casella" & i + 1), PictureBox).Image)
        Next
        Dim Casella As New PictureBox
        ' CambioGobba is set to True before the calls. With it set, Right, Left, Up and Down give
        ' the four images asserted below.
        Imposta("CambioGobba", True)
        Chiama("CAMBIA_BITMAP_CORPO", Casella, CInt(Keys.Right))
        Assert.Same(Campo("cImmagineGobbaDestra"), Casella.Image)
        Chiama("CAMBIA_BITMAP_CORPO", Casella, CInt(Keys.Left))
        Assert.Same(Campo("cImmagineGobbaSinistra"), Casella.Image)
        Chiama("CAMBIA_BITMAP_CORPO", Casella, CInt(Keys.Up))
        Assert.Same(Campo("cImmagineGobbaDestraAlto"), Casella.Image)
        Chiama("CAMBIA_BITMAP_CORPO", Casella, CInt(Keys.Down))
        Assert.Same(Campo("cImmagineGobbaSinistraAlto"), Casella.Image)
    End Sub

    <Theory>
    <InlineData(1, "cImmagineCodaDestra")>
    <InlineData(Keys.Left, "cImmagineCodaSinistra")>
    <InlineData(3, "cImmagineCodaAlto")>
    <InlineData(Keys.Down, "cImmagineCodaBasso")>
    Public Sub La_coda_prende_l_immagine_della_sua_direzione(ByVal Direzione As Integer, ByVal Immagine As String)
        ' The image is cleared so that Assert.Same proves the call set it. The data passes 1 and 3
        ' alongside the Keys values of Left and Down, all as plain integers.
        F.PICCoda.Image = Nothing
        Chiama("CAMBIA_BITMAP_CODA", Direzione)
        Assert.Same(Campo(Immagine), F.PICCoda.Image)
    End Sub

    <Fact>
    Public Sub La_rotazione_porta_la_prima_casella_in_fondo_all_anello()
        ' Slots 1 to 6 get known values so the rotation can be traced.
        Dim Nomi As Integer() = Campo("cArreyNomeCasella")
        Dim Direzioni As Integer() = Campo("CDirezionePresa")
        For i As Integer = 1 To 6
            Nomi(i) = i
            Direzioni(i) = 10 + i
        Next
        Chiama("CAMBIA_POSIZIONI_ARREY")
        ' Afterwards slot k holds what slot k+1 held, for k from 0 to 5, and slot 6 gets slot 1's
        ' old value, which moves the first box to the end of the ring. Both arrays rotate
        ' together.
        Assert.Equal({1, 2, 3, 4, 5, 6, 1}, Nomi.Take(7))
        Assert.Equal({11, 12, 13, 14, 15, 16, 11}, Direzioni.Take(7))
    End Sub
End Class
