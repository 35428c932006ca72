' A form whose only code closes the window when OK is clicked.
Option Strict Off
Option Explicit On

Public Class frmRedesRamificadasAjuda

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
