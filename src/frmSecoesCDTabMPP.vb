' Lets the user pick a coefficient from a fixed table and write it into the coefplan text box of
' frmSecoesIrregularesCD. Checking one of the two category options fills the combo box with that
' category's rows, and picking a row fills three labels with its values and enables the three
' column options. Checking a column enables the insert button, which copies that label's text and
' closes the form. The stages must happen in that order, because each stage clears or disables the
' controls of the stages after it. Option Strict Off is what lets the handlers read
' eventSender.Checked late-bound and assign Double literals straight to Text properties.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms


Friend Class frmSecoesCDTabMPP
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Holds 1, 2 or 3 for the column option that was checked last.
	''' </summary>
	Dim Y As Short
    ''' <summary>
    ''' Acts only when the option becomes checked, not when the other category option clears it, so
    ''' the rows are rebuilt once per switch. The order of the items matters, because each item's
    ''' position is the SelectedIndex that cbosr_TM_1_SelectedIndexChanged maps to a row of values.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        If eventSender.Checked Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            ' The old rows, the old values and any column choice are wiped together, so a value
            ' from the other category cannot be inserted. The column options stay disabled until a
            ' row is picked.
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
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
    ''' Does the same reset as the artificial handler, but with a different frame caption and the
    ''' other category's rows. Its nine entries map to indices 0 to 8 in the Case Else branch of the
    ''' selection handler.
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
    ''' Fills the three labels from the row at SelectedIndex, using the artificial table when
    ''' optsr_TM_artificial is checked and the other table otherwise. The column options are
    ''' re-enabled and unchecked, so a column must be chosen again for each row, and the insert
    ''' button stays disabled until then.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False
        Select Case True
            Case optsr_TM_artificial.Checked = True
                Select Case cbosr_TM_1.SelectedIndex ' SelectedIndex
                    Case 0
                        ' With Option Strict Off, each Double is turned into text using the
                        ' current culture. For example, 0.011 may show as 0,011 where the comma is
                        ' the decimal separator, and that text is what gets inserted.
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
            Case Else
                Select Case cbosr_TM_1.SelectedIndex ' SelectedIndex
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
                        ' Rows 4 and 5 have no middle value, so the label shows a dash and
                        ' optsr_TM_2 is disabled so the dash can never be chosen and copied. For
                        ' example, picking "Canais de grande porte - Seções regulares" (index 4)
                        ' leaves only 0.025 and 0.06 selectable.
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
    ''' Only the check counts, not the uncheck, so clearing the options in the selection handler
    ''' leaves the insert button disabled rather than enabling it.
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
    ''' Closes without touching coefplan, so the target box keeps its previous text.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub
    Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' The label text is copied as displayed.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        ' The branches are tested in column order. If no option is checked, nothing is written,
        ' but the form still closes.
        If optsr_TM_1.Checked Then
            frmSecoesIrregularesCD.coefplan.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked Then
            frmSecoesIrregularesCD.coefplan.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked Then
            frmSecoesIrregularesCD.coefplan.Text = lblsr_TM_33.Text
        End If
        Me.Close()
    End Sub
End Class
