' Prepares the form on load by showing the first tab, disabling the four action buttons, clearing
' every input field and the segment selector, and placing the cursor in the segment-count field.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

#Region "Entrada e saida de dados"

    Private Sub frmCanaisTrechosDistintos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SSTabCanaisDistintos.SelectedIndex = 0
        ' The buttons start disabled, so none can act before data is entered.
        cmdOk.Enabled = False
        cmdLimparTabela.Enabled = False
        cmdConfirmar.Enabled = False
        cmdCalcular.Enabled = False
        txtNumeroTrechos.Text = Nothing
        txtProfInicialCanal.Text = Nothing
        txtLarguraFinalCanal.Text = Nothing
        txtVazaoEntrada.Text = Nothing
        txtLarguraInicialEntrada.Text = Nothing
        txtAlturaTrechoEntrada.Text = Nothing
        txtEnergiaResidualEntrada.Text = Nothing
        txtProfFinalEntrada.Text = Nothing
        cmboxTrecho.Text = Nothing

        ' The frame is selected before its text box so that focus ends in the segment-count field.
        frameNumeroTrechos.Select()
        txtNumeroTrechos.Select()
    End Sub

#End Region

End Class
