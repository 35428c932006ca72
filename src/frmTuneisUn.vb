' Lets the user pick one of three listed values for a channel surface and copy it into an input
' field on another form. Choosing the artificial or natural option fills the combo with surface
' types and resets everything after it. Picking an item writes three values into the labels and
' enables the three options, and checking an option enables Insert. Insert copies the matching
' label's text to frmSecoesTuneisUniforme.txtVariavel03 and closes the form, so the order is kind,
' then item, then option.
Option Strict Off
Option Explicit On

Friend Class frmTuneisUn
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set to 1, 2 or 3 by the option handlers to mirror which option was last checked; the Insert
	''' handler reads the options' Checked states instead of this field.
	''' </summary>
	Dim Y As Short
	
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		' CheckedChanged fires for the button being cleared as well as the one being set, so only
		' the newly checked one acts; reading Checked from an Object is late-bound, which Option
		' Strict Off allows.
		If eventSender.Checked Then
			
			' The value options and Insert stay disabled until an item is picked, because the
			' labels are about to be emptied.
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
			' Unchecking keeps an earlier choice from carrying over into the new list; the option
			' handlers ignore this because they only act when Checked becomes True.
			optsr_TM_1.Checked = False
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			
			' Each item's position in this list is the SelectedIndex that
			' cbosr_TM_1_SelectedIndexChanged uses to choose the three values.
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
			
			' Positions 0 to 8 match the natural cases in cbosr_TM_1_SelectedIndexChanged; for
			' example, index 4 (large channels, regular sections) gives 0.025, a dash and 0.06.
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
	
	Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
		' Every new selection re-enables the options but unchecks them and turns Insert off, so
		' the user must choose a value again after changing the item.
		optsr_TM_1.Enabled = True
		optsr_TM_2.Enabled = True
		optsr_TM_3.Enabled = True
		optsr_TM_1.Checked = False
		optsr_TM_2.Checked = False
		optsr_TM_3.Checked = False
		cmdsr_TM_Inserir.Enabled = False
		
		' The kind decides which table SelectedIndex looks up; anything other than artificial
		' being checked uses the natural table.
		Select Case optsr_TM_artificial.Checked
			Case True
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        ' CStr formats with the current culture, so the label may show 0,011
                        ' rather than 0.011, and Insert passes on that exact text.
                        lblsr_TM_11.Text = CStr(0.011)
                        lblsr_TM_22.Text = CStr(0.013)
                        lblsr_TM_33.Text = CStr(0.015)
                    Case 1
                        lblsr_TM_11.Text = CStr(0.013)
                        lblsr_TM_22.Text = CStr(0.015)
                        lblsr_TM_33.Text = CStr(0.018)
                    Case 2
                        lblsr_TM_11.Text = CStr(0.014)
                        lblsr_TM_22.Text = CStr(0.017)
                        lblsr_TM_33.Text = CStr(0.02)
                    Case 3
                        lblsr_TM_11.Text = CStr(0.018)
                        lblsr_TM_22.Text = CStr(0.02)
                        lblsr_TM_33.Text = CStr(0.022)
                    Case 4
                        lblsr_TM_11.Text = CStr(0.022)
                        lblsr_TM_22.Text = CStr(0.03)
                        lblsr_TM_33.Text = CStr(0.035)
                    Case 5
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.035)
                        lblsr_TM_33.Text = CStr(0.07)
                    Case 10
                        lblsr_TM_11.Text = CStr(0.01)
                        lblsr_TM_22.Text = CStr(0.012)
                        lblsr_TM_33.Text = CStr(0.014)
                    Case 7
                        lblsr_TM_11.Text = CStr(0.011)
                        lblsr_TM_22.Text = CStr(0.014)
                        lblsr_TM_33.Text = CStr(0.016)
                    Case 8
                        lblsr_TM_11.Text = CStr(0.019)
                        lblsr_TM_22.Text = CStr(0.022)
                        lblsr_TM_33.Text = CStr(0.028)
                    Case 9
                        lblsr_TM_11.Text = CStr(0.016)
                        lblsr_TM_22.Text = CStr(0.023)
                        lblsr_TM_33.Text = CStr(0.028)
                    ' Index 6, the last artificial item (rock without lining), fills 0.025, 0.035
                    ' and 0.04.
                    Case 6
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.035)
                        lblsr_TM_33.Text = CStr(0.04)
                End Select
			Case Else
				Select Case cbosr_TM_1.SelectedIndex
					Case 0
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.033)
                        lblsr_TM_33.Text = CStr(0.045)
                    Case 1
                        lblsr_TM_11.Text = CStr(0.05)
                        lblsr_TM_22.Text = CStr(0.07)
                        lblsr_TM_33.Text = CStr(0.08)
                    Case 2
                        lblsr_TM_11.Text = CStr(0.03)
                        lblsr_TM_22.Text = CStr(0.04)
                        lblsr_TM_33.Text = CStr(0.05)
                    Case 3
                        lblsr_TM_11.Text = CStr(0.04)
                        lblsr_TM_22.Text = CStr(0.05)
                        lblsr_TM_33.Text = CStr(0.07)
                    Case 4
                        lblsr_TM_11.Text = CStr(0.025)
                        ' This item and the next have no middle value: the label shows a dash and
                        ' the second option is disabled, so only the first or third value can be
                        ' inserted.
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = CStr(0.06)
                        optsr_TM_2.Enabled = False
					Case 5
                        lblsr_TM_11.Text = CStr(0.035)
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = CStr(0.1)
                        optsr_TM_2.Enabled = False
					Case 6
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.03)
                        lblsr_TM_33.Text = CStr(0.035)
					Case 7
                        lblsr_TM_11.Text = CStr(0.02)
                        lblsr_TM_22.Text = CStr(0.04)
                        lblsr_TM_33.Text = CStr(0.05)
					Case 8
                        lblsr_TM_11.Text = CStr(0.045)
                        lblsr_TM_22.Text = CStr(0.07)
                        lblsr_TM_33.Text = CStr(0.16)
				End Select
		End Select
	End Sub
	
	Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
		If eventSender.Checked Then
			
			' Checking any of the three options is what enables Insert.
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
	
	Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
		' Closes without writing anything to the target form.
		Me.Close()
	End Sub

    Private Sub frmTuneisUn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        
        ' The label text is copied as displayed.
        If optsr_TM_1.Checked = True Then
            ' Only the checked option's label is copied; My.Forms supplies the default instance of
            ' frmSecoesTuneisUniforme.
            My.Forms.frmSecoesTuneisUniforme.txtVariavel03.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked = True Then
            My.Forms.frmSecoesTuneisUniforme.txtVariavel03.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked = True Then
            My.Forms.frmSecoesTuneisUniforme.txtVariavel03.Text = lblsr_TM_33.Text
        End If

        ' The form closes after the copy, whichever branch ran.
        Me.Close()
    End Sub

End Class
