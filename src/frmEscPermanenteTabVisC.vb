' Shows a fixed table of eleven entries and copies the chosen entry's value into txtcs_variável4
' on frmEscoamentoPermanente. Choosing an entry shows its value and locks Insert, checking the
' option button unlocks Insert, and Insert copies the value and closes the form. Option Strict Off
' is needed for the implicit Double-to-Text assignments and the late-bound Checked read.
Option Strict Off
Option Explicit On
Friend Class frmEscPermanenteTabVisC
    Inherits System.Windows.Forms.Form
	
    Private Sub cmdcs_TabVisC_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_TabVisC_Inserir.Click
        ' The label text is copied as is, so the target gets the same string the user saw.
        frmEscoamentoPermanente.txtcs_variável4.Text = lblcs_TabVisC_1.Text

        Call Me.Close()
    End Sub

    Private Sub cmdcs_VisC_Cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_VisC_Cancelar.Click
        Call Me.Close()
    End Sub

    Private Sub cbocs_TabVisC_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_TabVisC_1.SelectedIndexChanged
        optcs_TabVisC_1.Enabled = True
        optcs_TabVisC_1.Checked = False
        ' A new choice forces the option button to be checked again before Insert is enabled.
        cmdcs_TabVisC_Inserir.Enabled = False

        Select Case cbocs_TabVisC_1.SelectedIndex
            Case 0
                ' Each literal is converted to text, and values this small show in exponent form
                ' such as 1.79E-06.
                lblcs_TabVisC_1.Text = 0.00000179
            Case 1
                lblcs_TabVisC_1.Text = 0.00000131
            Case 2
                lblcs_TabVisC_1.Text = 0.00000101
            Case 3
                lblcs_TabVisC_1.Text = 0.0000008
            Case 4
                lblcs_TabVisC_1.Text = 0.00000066
            Case 5
                lblcs_TabVisC_1.Text = 0.00000056
            Case 6
                lblcs_TabVisC_1.Text = 0.00000048
            Case 7
                lblcs_TabVisC_1.Text = 0.00000042
            Case 8
                lblcs_TabVisC_1.Text = 0.00000037
            Case 9
                lblcs_TabVisC_1.Text = 0.00000033
            Case 10
                lblcs_TabVisC_1.Text = 0.0000003
        End Select
    End Sub

    Private Sub frmcs_TabVisC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        With cbocs_TabVisC_1

            .Items.Add("0")
            .Items.Add("10")
            .Items.Add("20")
            .Items.Add("30")
            .Items.Add("40")
            .Items.Add("50")
            .Items.Add("60")
            .Items.Add("70")
            .Items.Add("80")
            .Items.Add("90")
            .Items.Add("100")

        End With
    End Sub

    Private Sub optcs_TabVisC_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_TabVisC_1.CheckedChanged
        ' This handler also runs when the selection change clears the button, but it only ever
        ' enables Insert, never disables it.
        If eventSender.Checked Then cmdcs_TabVisC_Inserir.Enabled = True
    End Sub
End Class
