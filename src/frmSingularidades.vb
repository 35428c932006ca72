Public Class frmSingularidades

    ''' <summary>
    ''' Ok stays disabled until a singularity is chosen. Transitions can't be picked, as their menu
    ''' item is disabled. The Comando group comes first in the tab order, so showing the form
    ''' focuses Sair and does not pick an option by focusing it.
    ''' </summary>
    Private Sub frmSingularidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optTransicoes.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

    Private Sub optConfluencias_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConfluencias.CheckedChanged
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optCurvas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCurvas.CheckedChanged
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If optConfluencias.Checked Then
            frmConfluencias.Show()
        End If
        If optCurvas.Checked Then
            frmCurvas.Show()
        End If
    End Sub

End Class
