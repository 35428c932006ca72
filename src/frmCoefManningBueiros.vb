' Lets the user pick a culvert type and copies its Manning roughness coefficient into
' frmBueiros.txtbueiro2. Loading fills the combo box and disables the insert button. Choosing an
' item shows the coefficient in lblManning_bueiro_11 and enables the button. Clicking it writes
' the value to the main form's default instance, closes this form and repositions frmBueiros.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCoefManningBueiros
	Inherits System.Windows.Forms.Form

    Private Sub cboManning_bueiro_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboManning_bueiro.SelectedIndexChanged
        ' Indices match the six items added on Load, in that order; each Double is converted to
        ' text using the current culture's decimal separator.
        Select Case cboManning_bueiro.SelectedIndex
            Case 0
                lblManning_bueiro_11.Text = 0.015
            Case 1
                lblManning_bueiro_11.Text = 0.015
            Case 2
                lblManning_bueiro_11.Text = 0.019
            Case 3
                lblManning_bueiro_11.Text = 0.021
            Case 4
                lblManning_bueiro_11.Text = 0.024
            Case 5
                lblManning_bueiro_11.Text = 0.024
        End Select

        ' The button is enabled only after a selection, so an empty label is never copied.
        cmdsr_TM_Inserir.Enabled = True
    End Sub


    Private Sub cmdsr_TM_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        frmBueiros.txtbueiro2.Text = lblManning_bueiro_11.Text
        Me.Close()
        ' Only X changes because of BoundsSpecified.X; 6000 twips is 400 pixels at 96 DPI.
        frmBueiros.SetBounds(VB6.TwipsToPixelsX(6000), 0, 0, 0, Windows.Forms.BoundsSpecified.X)
    End Sub

    Private Sub frmCoef_manning_bueiros_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Clearing first keeps exactly six items, so the indices stay aligned with the Select Case
        ' above.
        cboManning_bueiro.Items.Clear()
        cboManning_bueiro.Enabled = True
        cmdsr_TM_Inserir.Enabled = False
        lblManning_bueiro_11.Text = ""
        lblManning_bueiro_11.Enabled = True
        With cboManning_bueiro
            .Items.Add("Tubular de Concreto")
            .Items.Add("Celular de Concreto")
            .Items.Add("Metálico - Aço Corrugado (66mm x 12,7mm)")
            .Items.Add("Metálico - Aço Corrugado (76mm x 25,4mm)")
            .Items.Add("Metálico - Aço Corrugado (152mm x 51mm)")
            .Items.Add("Metálico - Aço Corrugado (Bueiros para processo não destrutivo)")
        End With

    End Sub
End Class
