Option Strict Off
Option Explicit On
Friend Class frmEscPermanenteTabCoefC
	Inherits System.Windows.Forms.Form
	
	Private Sub cbocs_TabCoefC_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_TabCoefC_1.SelectedIndexChanged
		
		' A new selection clears the confirmation and disables Insert, so the shown coefficient
		' must be confirmed again before it can be inserted.
		optcs_TabCoefC_1.Enabled = True
		optcs_TabCoefC_1.Checked = False
		
		cmdcs_TabCoefC_inserir.Enabled = False
		
		
		' Indexes must follow the Items.Add order in the Load handler; adding or reordering a
		' material there shifts every coefficient below it. Index -1 matches no case and leaves
		' the label as it was.
		Select Case cbocs_TabCoefC_1.SelectedIndex
			Case 0 'Aço corrugado (chapa ondulada)
				' Option Strict Off converts the integer to the label text "60".
				lblcs_TabCoefC_1.Text = 60
			Case 1 'Aço galvanizado (tubo galvanizado)
				lblcs_TabCoefC_1.Text = 125
			Case 2 'Aço rebitado novo
				lblcs_TabCoefC_1.Text = 110
			Case 3 'Aço rebitado em uso
				lblcs_TabCoefC_1.Text = 85
			Case 4 'Aço soldado novo
				lblcs_TabCoefC_1.Text = 130
			Case 5 'Aço soldado em uso
				lblcs_TabCoefC_1.Text = 90
			Case 6 'Aço soldado com revestimento
				lblcs_TabCoefC_1.Text = 130
			Case 7 'Chumbo
				lblcs_TabCoefC_1.Text = 130
			Case 8 'Cimento-amianto
				lblcs_TabCoefC_1.Text = 140
			Case 9 'Cobre
				lblcs_TabCoefC_1.Text = 130
			Case 10 ' Concreto com acabamento comum
				lblcs_TabCoefC_1.Text = 120
			Case 11 ' Ferro fundido novo
				lblcs_TabCoefC_1.Text = 130
			Case 12 ' Ferro fundido de 15 a 20 anos de uso
				lblcs_TabCoefC_1.Text = 100
			Case 13 ' Ferro fundido usado
				lblcs_TabCoefC_1.Text = 90
			Case 14 ' Ferro Fundido revestido de cimento
				lblcs_TabCoefC_1.Text = 130
			Case 15 ' Latão
				lblcs_TabCoefC_1.Text = 130
			Case 16 ' Manilha Cerâmica vidrada
				lblcs_TabCoefC_1.Text = 110
			Case 17 ' Plástico
				lblcs_TabCoefC_1.Text = 140
			Case 18 ' Tijolos bem executados
				lblcs_TabCoefC_1.Text = 100
			Case 19 ' Vidro
				lblcs_TabCoefC_1.Text = 140
				
		End Select
		
	End Sub
	
	Private Sub cmdcs_TabCoefC_inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_TabCoefC_inserir.Click
		
		' Copies the label text as shown, for example "130" after case 4.
		frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_TabCoefC_1.Text
		
		Me.Close()
		
	End Sub
	
	Private Sub frmcs_TabCoefC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'Adiciona os materiais ao combo box
		With cbocs_TabCoefC_1
			.Items.Add("Aço corrugado (chapa ondulada)")
			.Items.Add("Aço galvanizado")
			.Items.Add("Aço rebitado novo")
			.Items.Add("Aço rebitado em uso")
			.Items.Add("Aço soldado novo")
			.Items.Add("Aço soldado em uso")
			.Items.Add("Aço soldado com revestimento espec.")
			.Items.Add("Chumbo")
			.Items.Add("Cimento amianto")
			.Items.Add("Cobre")
			.Items.Add("Concreto com acabamento comum")
			.Items.Add("Ferro fundido novo")
			.Items.Add("Ferro fundido de 15 a 20 anos de uso")
			.Items.Add("Ferro fundido usado")
			.Items.Add("Ferro fundido revestido de cimento")
			.Items.Add(" Latão")
			.Items.Add("Manilha cerâmica vidrada")
			.Items.Add("Plástico")
			.Items.Add("Tijolos bem executados")
			.Items.Add("Vidro")
		End With
		
	End Sub
	
	Private Sub optcs_TabCoefC_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_TabCoefC_1.CheckedChanged
		
		' This only enables Insert; disabling happens on each new selection. The Checked lookup is
		' late-bound under Option Strict Off.
		If eventSender.Checked Then
			cmdcs_TabCoefC_inserir.Enabled = True
		End If
		
	End Sub
	
	Private Sub cmdcs_TabCoefC_Cancelar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcs_TabCoefC_Cancelar.Click
		
		Me.Close()
		
	End Sub
End Class
