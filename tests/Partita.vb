Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Starts the game window as the program does: My.Application's OnCreateMainForm picks the
''' default instance of FRMFinestra, which is shown so that FRMFinestra_Load runs. Keys, ticks and
''' Private members are reached through reflection.
''' </summary>
Public MustInherit Class Partita
    Implements IDisposable

    Protected Const Privato As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
    Protected ReadOnly F As FRMFinestra
    ''' <summary>The answer the guard gives a "Game Over" box, and the text of the last one.</summary>
    Protected Risposta As DialogResult = DialogResult.No
    Protected GameOver As String
    Private WithEvents Guardia As New Timer With {.Interval = 20}

    Friend Shared ReadOnly Property Forms As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    Public Sub New()
        Forms.Form2 = Nothing
        Forms.FRMFinestra = Nothing
        Dim App As Object = Global.WindowsApplication1.My.MyProject.Application
        App.GetType().GetMethod("OnCreateMainForm", Privato).Invoke(App, Nothing)
        F = App.GetType().GetProperty("MainForm", Privato).GetValue(App)
        F.Show()
        Guardia.Start()
    End Sub

    ''' <summary>
    ''' A MsgBox runs a modal loop, where this timer ticks: it reads the box's text (Mono's message
    ''' box keeps it in msgbox_text) and closes the box with Risposta.
    ''' </summary>
    Private Sub Guardia_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Guardia.Tick
        For Each Finestra As Form In Application.OpenForms
            If Finestra.Text = "Game Over" Then
                GameOver = Finestra.GetType().GetField("msgbox_text", Privato).GetValue(Finestra)
                Finestra.DialogResult = Risposta
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Guardia.Dispose()
        Forms.Form2 = Nothing
        Forms.FRMFinestra = Nothing
    End Sub

    Protected Function Campo(ByVal Nome As String) As Object
        Return GetType(FRMFinestra).GetField(Nome, Privato).GetValue(F)
    End Function

    Protected Sub Imposta(ByVal Nome As String, ByVal Valore As Object)
        GetType(FRMFinestra).GetField(Nome, Privato).SetValue(F, Valore)
    End Sub

    Protected Function Chiama(ByVal Nome As String, ByVal ParamArray Argomenti() As Object) As Object
        Return GetType(FRMFinestra).GetMethod(Nome, Privato).Invoke(F, Argomenti)
    End Function

    Protected Sub Tasto(ByVal Tasto As Keys)
        GetType(Control).GetMethod("OnKeyDown", Privato).Invoke(F, New Object() {New KeyEventArgs(Tasto)})
    End Sub

    Protected Sub Tick(Optional ByVal Volte As Integer = 1)
        For i As Integer = 1 To Volte
            GetType(Timer).GetMethod("OnTick", Privato).Invoke(F.Tempo, New Object() {EventArgs.Empty})
        Next
    End Sub

    Protected Function Mosca() As PictureBox
        Return F.Controls("Mosca" & Campo("cNPunti") - 1)
    End Function

    ''' <summary>Moves the fly on the board to P.</summary>
    Protected Sub MettiMosca(ByVal P As Point)
        Mosca().Location = P
        Imposta("cPosizionePunto", P)
    End Sub

    ''' <summary>The start layout: six boxes, head at (100,70), tail at (30,70).</summary>
    Protected Sub ControllaPartenza()
        Assert.Equal(New Point(100, 70), F.PICTesta.Location)
        Assert.Equal(New Point(30, 70), F.PICCoda.Location)
        Assert.Equal(6 + 2, Serpente().Count)
    End Sub

    ''' <summary>The cells of the snake: its boxes, then head and tail.</summary>
    Protected Function Serpente() As List(Of Point)
        Dim Celle As New List(Of Point)
        For Each C As Control In F.Controls
            If C.Name.StartsWith("Casella") Then Celle.Add(C.Location)
        Next
        Celle.Add(F.PICTesta.Location)
        Celle.Add(F.PICCoda.Location)
        Return Celle
    End Function

    ''' <summary>A playfield cell that neither the snake nor an obstacle holds.</summary>
    Protected Function Libera(ByVal P As Point) As Boolean
        Return P.X Mod 10 = 0 And P.Y Mod 10 = 0 And P.X >= 10 And P.X <= 130 And P.Y >= 40 And P.Y <= 170 _
            And Not Serpente().Contains(P) And Not Chiama("COLPITO_COSE_DI_SFONDO", P.X, P.Y, F.cTipoSfondo)
    End Function
End Class
