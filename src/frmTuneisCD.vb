' Lets the user pick a coefficient for a tunnel section and hands it back to frmSecoesTuneisCD.
' Choosing the artificial or natural option fills cbosr_TM_1 with lining or channel types. Picking
' an entry writes three candidate values into lblsr_TM_11, lblsr_TM_22 and lblsr_TM_33. Checking
' optsr_TM_1, 2 or 3 then selects one of those values and enables cmdsr_TM_Inserir, which copies
' that label's text into frmSecoesTuneisCD.txtVariavel03 and closes. Each step resets the later
' ones, so insert works only after a category, an entry and a column have been chosen in that
' order.
Option Strict Off
Option Explicit On
Friend Class frmTuneisCD
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Holds which of the three column options was last checked: 1, 2 or 3.
	''' </summary>
	Dim Y As Short
	'-----------------------------------------------------------------
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		' Unchecking a radio button also raises CheckedChanged, so only the newly checked one
		' acts; the late-bound Checked read relies on Option Strict Off.
		If eventSender.Checked Then
			' Column options stay disabled and unchecked until an entry is picked, so a value left
			' over from the previous category cannot be inserted.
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
			
			' Item order matters because cbosr_TM_1_SelectedIndexChanged maps each position to its
			' values by SelectedIndex, so reordering or adding entries here must be mirrored
			' there.
			With cbosr_TM_1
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
	'-----------------------------------------------------------------
	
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
			
			' Nine entries, at indices 0 to 8, line up with the natural-channel Select Case below.
			With cbosr_TM_1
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
	'-----------------------------------------------------------------
	
	Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
		' Any new selection re-enables the three columns but clears their checks and disables
		' insert, so the user must choose a column again.
		optsr_TM_1.Enabled = True
		optsr_TM_2.Enabled = True
		optsr_TM_3.Enabled = True
		optsr_TM_1.Checked = False
		optsr_TM_2.Checked = False
		optsr_TM_3.Checked = False
		cmdsr_TM_Inserir.Enabled = False
		
		' The same index is read against the artificial list when optsr_TM_artificial is checked,
		' and against the natural list otherwise.
		Select Case optsr_TM_artificial.Checked
			Case True 'Tipos de revestimentos
				Select Case cbosr_TM_1.SelectedIndex
					Case 0
						' Double literals become label text through implicit conversion, which
						' formats with the current culture, so 0.011 may show as 0,011; that text
						' is exactly what gets copied out.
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
					' Index 6, "Rocha sem revestimento", the last artificial entry, gives 0.025,
					' 0.035 and 0.04.
					Case 6
						lblsr_TM_11.Text = 0.025
						lblsr_TM_22.Text = 0.035
						lblsr_TM_33.Text = 0.04
				End Select
			Case False
				'Tipos de canais
				Select Case cbosr_TM_1.SelectedIndex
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
						' Entries 4 and 5 have no middle value; the placeholder " - " is shown and
						' optsr_TM_2 is disabled so it can never be inserted.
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
					' Index 8, "Planícies de inundação - Vegetação densa", gives 0.045, 0.07 and
					' 0.16.
					Case 8
						lblsr_TM_11.Text = 0.045
						lblsr_TM_22.Text = 0.07
						lblsr_TM_33.Text = 0.16
				End Select
		End Select
	End Sub
	'-----------------------------------------------------------------
	
	Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
		If eventSender.Checked Then
			' Checking a column is the only way insert becomes enabled.
			Y = 1
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	'-----------------------------------------------------------------
	
	Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
		If eventSender.Checked Then
			Y = 2
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	'-----------------------------------------------------------------
	
	Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
		If eventSender.Checked Then
			Y = 3
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	'-----------------------------------------------------------------
	
	Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
		' Closes without writing to frmSecoesTuneisCD, leaving its field as it was.
		Me.Close()
	End Sub
	
	
	Private Sub frmTuneisCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        ' Example: natural, index 1 with optsr_TM_3 checked copies lblsr_TM_33's text for 0.08. If
        ' no column is checked the form just closes, but the button is enabled only after one is.
        If optsr_TM_1.Checked Then
            ' frmSecoesTuneisCD is reached by its class name, through the Visual Basic default
            ' form instance.
            frmSecoesTuneisCD.txtVariavel03.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked Then
            frmSecoesTuneisCD.txtVariavel03.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked Then
            frmSecoesTuneisCD.txtVariavel03.Text = lblsr_TM_33.Text
        End If
        Me.Close()
    End Sub

End Class
