' Lets the user pick one value from a built-in table and hand it to the irregular-section
' calculation form. The user first chooses the artificial or the natural category, which fills the
' combo box with that category's list. Picking an item writes three numbers into the three labels,
' and checking one of the three matching options enables the insert button. Insert copies that
' label's text into the other form's text box and closes this one.
Option Strict Off
Option Explicit On

Friend Class frmSecoesCDTabM
	Inherits System.Windows.Forms.Form
	
	Dim Y As Short
	
	''' <summary>
	''' Choosing the artificial category refills the list with lining types and resets everything
	''' downstream. The three value options are disabled and unchecked and the labels are emptied,
	''' so no value from the previous list can be inserted until a new item is picked. The handler
	''' also runs when the option is unchecked, which is why it tests Checked first.
	''' </summary>
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		If eventSender.Checked Then
			optsr_TM_1.Enabled = False
			optsr_TM_2.Enabled = False
			optsr_TM_3.Enabled = False
			frasr_TM_2.Text = " Revestimento "
			cbosr_TM_1.Enabled = True
			cmdsr_TM_Inserir.Enabled = False
			cbosr_TM_1.Items.Clear()
			lblsr_TM_11.Text = ""
			lblsr_TM_22.Text = ""
			lblsr_TM_33.Text = ""
			optsr_TM_1.Checked = False
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			With Me.cbosr_TM_1
				.Items.Add("Concreto pré-moldado")
				.Items.Add("Concreto com acabamento")
				.Items.Add("Concreto sem acabamento")
				.Items.Add("Concreto projetado")
				.Items.Add("Gabiões")
				.Items.Add("Espécies vegetais")
				.Items.Add("Rocha sem revestimento")
			End With
		End If
	End Sub
	
	''' <summary>
	''' Mirrors the artificial handler with a nine-entry list of channel types, whose indexes line
	''' up with Case 0 to 8 in the natural branch of the selection handler.
	''' </summary>
	Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
		If eventSender.Checked Then
			optsr_TM_1.Enabled = False
			optsr_TM_2.Enabled = False
			optsr_TM_3.Enabled = False
			frasr_TM_2.Text = "Tipo - Características"
			cbosr_TM_1.Enabled = True
			cmdsr_TM_Inserir.Enabled = False
			cbosr_TM_1.Items.Clear()
			lblsr_TM_11.Text = ""
			lblsr_TM_22.Text = ""
			lblsr_TM_33.Text = ""
			optsr_TM_1.Checked = False
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			With Me.cbosr_TM_1
				.Items.Add("Canais estreitos em planície - Limpos")
				.Items.Add("Canais estreitos em planície - Com obstáculos")
				.Items.Add("Canais estreitos em trechos íngrimes - Limpos")
				.Items.Add("Canais estreitos em trechos íngrimes - Com obstáculos")
				.Items.Add("Canais de grande porte - Seções regulares")
				.Items.Add("Canais de grande porte - Seções irregulares")
				.Items.Add("Planícies de inundação - Pastagens")
				.Items.Add("Planícies de inundação - Culturas")
				.Items.Add("Planícies de inundação - Vegetação densa")
			End With
		End If
	End Sub
	
	''' <summary>
	''' Fills the three labels by list index, using one table for the artificial list and another
	''' for the natural list. It re-enables the options but unchecks them, so insert stays off until
	''' a column is chosen again. Example: artificial index 2, "Concreto sem acabamento", shows
	''' 0.014, 0.017 and 0.02.
	''' </summary>
	Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
		optsr_TM_1.Enabled = True
		optsr_TM_2.Enabled = True
		optsr_TM_3.Enabled = True
		optsr_TM_1.Checked = False
		optsr_TM_2.Checked = False
		optsr_TM_3.Checked = False
		cmdsr_TM_Inserir.Enabled = False
		If optsr_TM_artificial.Checked = True Then
			With Me.cbosr_TM_1
				Select Case .SelectedIndex
					
					Case 0
						' Option Strict Off lets these Double literals become label text through
						' the current culture. The decimal separator that is shown, and later
						' copied, therefore follows the machine's regional settings.
						lblsr_TM_11.Text = 0.011
						lblsr_TM_22.Text = 0.013
						lblsr_TM_33.Text = 0.015
					Case 1
						lblsr_TM_11.Text = 0.013
						lblsr_TM_22.Text = 0.015
						lblsr_TM_33.Text = 0.018
					Case 2
						lblsr_TM_11.Text = 0.014
						lblsr_TM_22.Text = 0.017
						lblsr_TM_33.Text = 0.02
					Case 3
						lblsr_TM_11.Text = 0.018
						lblsr_TM_22.Text = 0.02
						lblsr_TM_33.Text = 0.022
					Case 4
						lblsr_TM_11.Text = 0.022
						lblsr_TM_22.Text = 0.03
						lblsr_TM_33.Text = 0.035
					Case 5
						lblsr_TM_11.Text = 0.025
						lblsr_TM_22.Text = 0.035
						lblsr_TM_33.Text = 0.07
					Case 10
						lblsr_TM_11.Text = 0.01
						lblsr_TM_22.Text = 0.012
						lblsr_TM_33.Text = 0.014
					Case 7
						lblsr_TM_11.Text = 0.011
						lblsr_TM_22.Text = 0.014
						lblsr_TM_33.Text = 0.016
					Case 8
						lblsr_TM_11.Text = 0.019
						lblsr_TM_22.Text = 0.022
						lblsr_TM_33.Text = 0.028
					Case 9
						lblsr_TM_11.Text = 0.016
						lblsr_TM_22.Text = 0.023
						lblsr_TM_33.Text = 0.028
					Case 6
						lblsr_TM_11.Text = 0.025
						lblsr_TM_22.Text = 0.035
						lblsr_TM_33.Text = 0.04
				End Select
			End With
		Else
			With Me.cbosr_TM_1
				Select Case .SelectedIndex
					
					Case 0
						lblsr_TM_11.Text = 0.025
						lblsr_TM_22.Text = 0.033
						lblsr_TM_33.Text = 0.045
					Case 1
						lblsr_TM_11.Text = 0.05
						lblsr_TM_22.Text = 0.07
						lblsr_TM_33.Text = 0.08
					Case 2
						lblsr_TM_11.Text = 0.03
						lblsr_TM_22.Text = 0.04
						lblsr_TM_33.Text = 0.05
					Case 3
						lblsr_TM_11.Text = 0.04
						lblsr_TM_22.Text = 0.05
						lblsr_TM_33.Text = 0.07
					Case 4
						lblsr_TM_11.Text = 0.025
						' This natural type has no middle value, so the label shows a dash. The
						' middle option is disabled so the dash can never be inserted as a number,
						' and index 5 below does the same.
						lblsr_TM_22.Text = " - "
						lblsr_TM_33.Text = 0.06
						optsr_TM_2.Enabled = False
					Case 5
						lblsr_TM_11.Text = 0.035
						lblsr_TM_22.Text = " - "
						lblsr_TM_33.Text = 0.1
						optsr_TM_2.Enabled = False
					Case 6
						lblsr_TM_11.Text = 0.025
						lblsr_TM_22.Text = 0.03
						lblsr_TM_33.Text = 0.035
					Case 7
						lblsr_TM_11.Text = 0.02
						lblsr_TM_22.Text = 0.04
						lblsr_TM_33.Text = 0.05
					Case 8
						lblsr_TM_11.Text = 0.045
						lblsr_TM_22.Text = 0.07
						lblsr_TM_33.Text = 0.16
				End Select
			End With
		End If
	End Sub
	
	''' <summary>
	''' CheckedChanged also fires for the option being unchecked, so only the newly checked one
	''' enables insertion.
	''' </summary>
	Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
		If eventSender.Checked Then
			Y = 1
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
		If eventSender.Checked Then
			Y = 2
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
		If eventSender.Checked Then
			Y = 3
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Closes without writing anything to the calculation form.
	''' </summary>
	Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
		Me.Close()
	End Sub
	
	Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	''' <summary>
	''' The label text is copied as shown into the calculation form's default instance.
	''' </summary>
	Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		' Reads which option is checked at click time instead of a stored choice. If none is
		' checked, nothing is written, but the form still closes.
		If optsr_TM_1.Checked Then
			frmSecoesIrregularesCD.txtVariavel03.Text = lblsr_TM_11.Text
		ElseIf optsr_TM_2.Checked Then 
			    frmSecoesIrregularesCD.txtVariavel03.Text = lblsr_TM_22.Text
            ElseIf optsr_TM_3.Checked Then
			    frmSecoesIrregularesCD.txtVariavel03.Text = lblsr_TM_33.Text
		End If
		Me.Close()
	End Sub
End Class
