''' <summary>
''' History window of the Help button, the Ajuda › Histórico menu and the about box's Detalhes:
''' the program's title and version, as its assembly records them.
''' </summary>
Public Class frmHistorico

    Private Sub frmHistorico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTexto.Text = My.Application.Info.Title & vbCrLf & "Versão " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
