' Simulates a wait: each timer tick advances the progress bar by 5, and only when the bar reaches
' its maximum does the OK button become enabled; clicking OK switches the tab control to its
' second page.
Option Explicit On
Imports System.Data.SqlClient

Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Me.ProgressBar1.Value += 5

        ' For example, with a maximum of 100 the bar reaches it after 20 ticks.
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            ' Desativa o Timer.
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If


    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.SSTabcn_sr.SelectedIndex = 1
    End Sub

    Private Sub GridRelatorioDados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick

    End Sub
End Class
