' Adds labels and buttons to the frmCurvas form and, when it loads, resets it to its first tab,
' disables OK, empties six input boxes and focuses the speed box.
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    Public WithEvents lblDistanciaFGText As System.Windows.Forms.Label
    Public WithEvents lblDistanciaFGResp As System.Windows.Forms.Label
    Public WithEvents lblAnguloOnda2Text As System.Windows.Forms.Label
    Public WithEvents lblAnguloOnda2Resp As System.Windows.Forms.Label
    Public WithEvents cmdPontosSobrelevacao As System.Windows.Forms.Button
    Public WithEvents cmdComprimentoSobrelevacao As System.Windows.Forms.Button
    Public WithEvents cmdComprimentoSobrelevacao2 As System.Windows.Forms.Button

    Private Sub frmCurvas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 0 selects the first tab page.
        SSTabCurvas.SelectedIndex = 0
        cmdOk.Enabled = False
        ' Assigning Nothing to a TextBox's Text leaves the box empty.
        txtVelocidade.Text = Nothing
        txtLarguraCanal.Text = Nothing
        txtRaioEixo.Text = Nothing
        txtNumeroFroude.Text = Nothing
        txtYnormal.Text = Nothing
        txtInclinacao.Text = Nothing
        txtVelocidade.Focus()

    End Sub
End Class
