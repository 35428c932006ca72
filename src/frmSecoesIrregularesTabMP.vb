' Lets the user pick a coefficient from fixed tables and sends it to another form. Choosing the
' artificial or the natural option fills the combo with that category's entries. Picking an entry
' writes three values into the labels lblsr_TM_11, lblsr_TM_22 and lblsr_TM_33. Checking one of
' the three options then enables Insert, which copies that option's label text into txtVariavel04
' on frmSecoesIrregularesUniforme and closes the form. Each step resets the later ones, so the
' user must choose the category, then the entry, then the option, in that order.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmSecoesIrregularesTabMP
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Holds 1, 2 or 3 for the last option checked, and only the three option handlers set it.
	''' </summary>
	Private Y As Short  ' Contador para saber em qual controle, código sub... está sendo executado
	
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		' CheckedChanged fires for the button losing its check as well as the one gaining it, so
		' the handler acts only on the one that became checked.
		If eventSender.Checked Then
			
			' The options stay disabled until a combo entry is picked, because the labels are
			' blank until then; the combo handler enables them again.
			optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
			
			frasr_TM_2.Text = " Revestimento "
			cbosr_TM_1.Enabled = True
			cmdsr_TM_Inserir.Enabled = False
			
            'Limpando
            cbosr_TM_1.Items.Clear()
			lblsr_TM_11.Text = ""
			lblsr_TM_22.Text = ""
			lblsr_TM_33.Text = ""
			'Limpar opções de tipo e características
			optsr_TM_1.Checked = False
			' Setting Checked to False raises CheckedChanged, but those handlers act only when
			' checked, so Y and the Insert button are not changed here.
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			
            ' Introduz opções de revestimento no combo ***
            With cbosr_TM_1
                ' The order of these items fixes the SelectedIndex values that the combo handler's
                ' artificial cases test, so reordering the items means reordering the cases. For
                ' example, "Gabiões" is index 4.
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
			
            'limpando
            cbosr_TM_1.Items.Clear()
			lblsr_TM_11.Text = ""
			lblsr_TM_22.Text = ""
			lblsr_TM_33.Text = ""
            'Limpar opções de tipo e características
            optsr_TM_1.Checked = False
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			
			' Introduz opções de tipo e características no combo ***
			With cbosr_TM_1
                ' As with the artificial list, each item's position is the SelectedIndex matched
                ' by the natural cases in the combo handler.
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
		' TIPO : Artificial
		' Declaração de variáveis
        Dim cbo1 As Boolean
        ' Because cbo1 is always True, the test below only asks whether the artificial option is
        ' checked, and any other state falls through to the natural table.
        cbo1 = True

        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True

        ' Clearing the options means a choice made for the previous entry cannot be carried over
        ' to the new values.
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False
		
		If optsr_TM_artificial.Checked = cbo1 Then
			
			' An index of -1, meaning no selection, matches no case, so the labels keep their
			' text. For example, index 4 ("Gabiões") writes 0.022, 0.03 and 0.035.
			Select Case cbosr_TM_1.SelectedIndex
				
				Case 0
                    ' CStr formats with the current culture, so the decimal separator in this text
                    ' follows the system settings, and Insert copies the text exactly as written
                    ' here.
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
				Case 6
                    lblsr_TM_11.Text = CStr(0.025)
                    lblsr_TM_22.Text = CStr(0.035)
                    lblsr_TM_33.Text = CStr(0.04)
				
			End Select
			' Leaving here stops the natural table below from overwriting the artificial values.
			Exit Sub
		End If
		
		' TIPO : Natureza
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
                ' Entries 4 and 5 have no middle value. " - " is shown, and the second option is
                ' disabled after the general enabling above, so that text cannot be copied.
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
	End Sub
	
	Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        If eventSender.Checked Then
            ' Checking any of the three options enables Insert, which is the only way the button
            ' becomes usable after an entry is picked.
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
		' Closes without writing anything back to the other form.
		Me.Close()
	End Sub
	
	Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		
	End Sub
	
	Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		
		' The label text is copied as shown, not parsed.
		If optsr_TM_1.Checked = True Then
			' Writes to the default instance of frmSecoesIrregularesUniforme, replacing whatever
			' txtVariavel04 held.
			frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_11.Text
		Else
			If optsr_TM_2.Checked = True Then
				frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_22.Text
			Else
				If optsr_TM_3.Checked = True Then
					frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_33.Text
				End If
			End If
		End If
		
		
		Me.Close()
    End Sub

End Class
