' Lets the user look up a value in a fixed table and send it to coefplan on
' frmSecoesIrregularesUniforme. Checking the artificial or natural option fills cbosr_TM_1 with
' that kind's categories. Choosing a category writes three values into lblsr_TM_11, lblsr_TM_22
' and lblsr_TM_33. Checking optsr_TM_1, optsr_TM_2 or optsr_TM_3 enables cmdsr_TM_Inserir, which
' copies the matching label and closes the form. Each step resets the ones after it, so a value
' can be inserted only once a kind, a category and a column have been chosen in that order.
Option Strict Off
Option Explicit On

Friend Class frmSecoesIrregularesTabMPP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to 1, 2 or 3 by the column handlers to record the last column checked; the insert button
    ''' reads the option buttons directly instead.
    ''' </summary>
    Dim Y As Short
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' CheckedChanged also fires when this option is unchecked, so this test makes the handler
        ' act only when it becomes checked.
        If eventSender.Checked Then

            ' The columns stay disabled until a category is picked, because the labels are blanked
            ' below and there is nothing to choose yet.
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

            ' Unchecking leaves no column carried over from the previous list; the column handlers
            ' ignore the unchecked state, so this does not re-enable insertion.
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False

            ' The position of each item is the index that cbosr_TM_1_SelectedIndexChanged maps to
            ' values, so reordering or adding items here requires the same change there.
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
	''' <summary>
	''' Performs the same reset as the artificial handler, but with the natural list and its frame
	''' caption.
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
    ''' <summary>
    ''' Fills the three labels for the chosen category and clears any column choice, so the user
    ''' must pick a column again before inserting.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged

        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True

        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False

        ' Both lists reuse the same indexes with different values, so the kind option decides
        ' which table applies.
        Select Case optsr_TM_artificial.Checked
            Case True

                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        ' With Option Strict Off, each Double literal is converted to text in the
                        ' current culture, so 0.011 may appear as 0,011 where the decimal
                        ' separator is a comma; that text is what gets inserted.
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
                        ' Example: with artificial checked, choosing Gabiões (index 4) shows
                        ' 0.022, 0.03 and 0.035; checking optsr_TM_2 then inserts 0.03.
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
                    ' Each case tests an exact index, so their order does not matter; index 6 is
                    ' Rocha sem revestimento, the last artificial item.
                    Case 6
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select

            Case False

                ' The natural list has indexes 0 to 8, each with its own case.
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
                        ' This category has no middle value, so the label shows a dash and
                        ' optsr_TM_2 is disabled, which keeps the dash from ever reaching
                        ' coefplan.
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

        End Select
    End Sub
    ''' <summary>
    ''' Checking any column enables insertion; these options are enabled only after a category has
    ''' been chosen.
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
    ''' Closes without changing coefplan.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub
	Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
	End Sub
	''' <summary>
	''' Copies the label text as displayed into coefplan.
	''' </summary>
	Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		' Copies the label of the checked column into coefplan through the default instance of
		' frmSecoesIrregularesUniforme. If no column is checked, nothing is copied, although the
		' button is disabled in that state.
		If optsr_TM_1.Checked = True Then
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked = True Then
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked = True Then
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_33.Text
		End If
        ' The form closes after inserting, so each lookup sends at most one value.
        Me.Close()
	End Sub

End Class
