''' <summary>
''' A settings form that lets the user pick a wall mode and one of three backgrounds for
''' FRMFinestra, storing each choice straight into FRMFinestra's cSenzaMuro and cTipoSfondo fields.
''' CARICA_IMPOSTAZIONI_DA_PRIMA is meant to run before the form is shown, so the radio buttons
''' match the current values. Picking a background also swaps the image in FRMFinestra's PICSfondo
''' at once.
''' </summary>
Public Class Form2
    Dim CTipoPareti As Integer = 0

    ''' <summary>
    ''' Setting Checked here also raises the CheckedChanged handlers below, which write the same
    ''' values back to FRMFinestra. If cTipoSfondo is outside 0 to 2, the background buttons keep
    ''' their previous state.
    ''' </summary>
    Public Sub CARICA_IMPOSTAZIONI_DA_PRIMA()
        If FRMFinestra.cSenzaMuro = False Then
            RADSfondo1.Checked = True
            RADSfondo2.Checked = False
        Else
            CTipoPareti = 1
            RADSfondo2.Checked = True
            RADSfondo1.Checked = False
        End If
        If FRMFinestra.cTipoSfondo = 0 Then
            RADBack1.Checked = True
            RADBack2.Checked = False
            RADBack3.Checked = False
        ElseIf FRMFinestra.cTipoSfondo = 1 Then
            RADBack1.Checked = False
            RADBack2.Checked = True
            RADBack3.Checked = False
        ElseIf FRMFinestra.cTipoSfondo = 2 Then
            RADBack1.Checked = False
            RADBack2.Checked = False
            RADBack3.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' The form is hidden rather than closed, so it can be shown again with its controls intact.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
        FRMFinestra.Visible = True
    End Sub

    Private Sub RADSfondo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RADSfondo1.CheckedChanged
        ' Only the button that became checked writes, so the sibling being unchecked cannot
        ' overwrite cSenzaMuro.
        If RADSfondo1.Checked = True Then FRMFinestra.cSenzaMuro = False
    End Sub

    Private Sub RADSfondo2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RADSfondo2.CheckedChanged
        If RADSfondo2.Checked = True Then FRMFinestra.cSenzaMuro = True
    End Sub

    Private Sub RADBack1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RADBack1.CheckedChanged
        FRMFinestra.cTipoSfondo = 0
        FRMFinestra.PICSfondo.Image = FRMFinestra.PERBA.Image
    End Sub

    Private Sub RADBack2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RADBack2.CheckedChanged
        FRMFinestra.cTipoSfondo = 1
        FRMFinestra.PICSfondo.Image = FRMFinestra.CImmagineSfondoFiume
    End Sub

    Private Sub RADBack3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RADBack3.CheckedChanged
        FRMFinestra.cTipoSfondo = 2
        FRMFinestra.PICSfondo.Image = FRMFinestra.CImmagineSfondoLabirinto
    End Sub
End Class
