''' <summary>The obstacles of the Fiume and Labirinto backgrounds, and where flies may land.</summary>
Public Class SfondoTests
    Inherits Partita

    <Theory>
    <InlineData(0, 0)>
    <InlineData(1, 9)>
    <InlineData(2, 34)>
    Public Sub Gli_ostacoli_lasciano_libera_la_partenza_e_non_chiudono_celle(ByVal Sfondo As Integer, ByVal Ostacoli As Integer)
        ' The playfield is 13 columns (X 10 to 130) by 14 rows (Y 40 to 170), 182 cells in all.
        ' Backgrounds 0, 1 and 2 block 0, 9 and 34 of them.
        Dim Libere As New List(Of Point)
        For X As Integer = 10 To 130 Step 10
            For Y As Integer = 40 To 170 Step 10
                If Not Chiama("COLPITO_COSE_DI_SFONDO", X, Y, Sfondo) Then Libere.Add(New Point(X, Y))
            Next
        Next
        Assert.Equal(13 * 14 - Ostacoli, Libere.Count)
        ' The whole start row, Y = 70, stays free.
        Assert.Equal(13, Libere.Where(Function(P) P.Y = 70).Count)
        ' A breadth-first search from the start head (100,70) over the four neighbours must reach
        ' every free cell, so no free cell is walled in.
        Dim Raggiunte As New HashSet(Of Point) From {New Point(100, 70)}
        Dim DaVisitare As New Queue(Of Point)(Raggiunte)
        Do While DaVisitare.Count > 0
            Dim Cella As Point = DaVisitare.Dequeue()
            For Each Passo As Size In {New Size(10, 0), New Size(-10, 0), New Size(0, 10), New Size(0, -10)}
                If Libere.Contains(Cella + Passo) AndAlso Raggiunte.Add(Cella + Passo) Then DaVisitare.Enqueue(Cella + Passo)
            Next
        Loop
        Assert.Equal(Libere.Count, Raggiunte.Count)
    End Sub

    <Theory>
    <InlineData(1, "Down None Left None None")>
    <InlineData(2, "Up None")>
    Public Sub Scelto_in_opzioni_lo_sfondo_uccide_sul_primo_ostacolo(ByVal Sfondo As Integer, ByVal Percorso As String)
        F.CMDOpzioni.PerformClick()
        Dim Opzioni As Form2 = Forms.Form2
        ' Index Sfondo picks RADBack2 for background 1 and RADBack3 for background 2, and Button1
        ' closes the dialog.
        Dim Scelte() As RadioButton = {Opzioni.RADBack1, Opzioni.RADBack2, Opzioni.RADBack3}
        Scelte(Sfondo).PerformClick()
        Opzioni.Button1.PerformClick()
        ' Each key name is parsed to Keys. None is not an arrow, so that tick keeps the direction.
        ' The game must survive every step but the last.
        For Each Nome As String In Percorso.Split(" "c)
            Assert.Null(GameOver)
            Tasto([Enum].Parse(GetType(Keys), Nome))
            Tick()
        Next
        Assert.NotNull(GameOver)
    End Sub

    <Fact>
    Public Sub Le_mosche_arrivano_all_ultima_colonna_e_riga_ma_mai_su_un_ostacolo()
        F.cTipoSfondo = 2
        Dim Cadute As New List(Of Point)
        ' Each fly is checked to be on a free cell, then removed from the form before the next
        ' CREA_PUNTO.
        For i As Integer = 1 To 500
            Chiama("CREA_PUNTO")
            Cadute.Add(Mosca().Location)
            Assert.True(Libera(Mosca().Location))
            F.Controls.Remove(Mosca())
        Next
        ' Over 500 tries, flies must reach the last column and the last row, which a range
        ' stopping short of them would never produce.
        Assert.Contains(Cadute, Function(P) P.X = 130)
        Assert.Contains(Cadute, Function(P) P.Y = 170)
    End Sub
End Class
