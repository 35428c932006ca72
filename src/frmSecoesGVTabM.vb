' Lets the user look up a coefficient for a channel section and send it back to the
' frmSecoesIrregularesGV form. First the user picks artificial or natural, which fills cbosr_TM_1
' with that group's descriptions. Choosing a description writes three values into lblsr_TM_11,
' lblsr_TM_22 and lblsr_TM_33 and enables the three matching options. Choosing one option enables
' cmdsr_TM_Inserir, which copies that label's text into frmSecoesIrregularesGV.txtVariavel03 and
' closes this form. The controls' Enabled states make the user follow that order.
Imports VB = Microsoft.VisualBasic
Friend Class frmSecoesGVTabM
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds 1, 2 or 3 for the option the user last checked.
    ''' </summary>
    Dim Y As Short

    ''' <summary>
    ''' Runs on both check and uncheck. The late-bound eventSender.Checked needs Option Strict Off,
    ''' and the If skips the uncheck call.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        If eventSender.Checked Then


            ' Options stay disabled until a description is chosen, because until then the labels
            ' hold no values.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False

            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            ' The list is rebuilt on every switch, so it never mixes the two groups. Clearing it
            ' also clears the current selection, so a new choice is needed before values appear.
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            ' Unchecking the options here, together with the disabled insert button, means a value
            ' from the other group can't be inserted.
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
    ''' Mirrors the artificial handler but loads the natural channel descriptions. Their list
    ''' positions are the SelectedIndex values matched in cbosr_TM_1_SelectedIndexChanged.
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
    ''' Looks up the three values for the chosen position in the group picked by the two radio
    ''' buttons.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged

        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True

        ' Every new description clears the earlier option choice. The user must then pick again,
        ' which re-enables the insert button through the option handlers.
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False

        ' The group is read from optsr_TM_artificial alone. If it is not checked, the natural
        ' table is used.
        Select Case optsr_TM_artificial.Checked
            Case True
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0

                        ' Doubles go into Text through an implicit conversion that uses the
                        ' current culture. Under a comma-decimal culture, 0.011 shows as "0,011",
                        ' and that exact text is what cmdsr_TM_Inserir copies.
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
                        ' These entries have no middle value, so the label shows a dash. The
                        ' middle option is disabled so the dash can't be inserted.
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
    ''' Only the check event counts. When the group moves to another option, that option's handler
    ''' sets Y and enables the button instead.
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
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click

        Me.Close()

    End Sub
    Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Copies the text of the label matching the checked option, not a number. The target is the
    ''' default instance of frmSecoesIrregularesGV. The button is only enabled after an option is
    ''' checked, so one branch normally matches.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        If optsr_TM_1.Checked = True Then
            frmSecoesIrregularesGV.txtVariavel03.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked = True Then
            frmSecoesIrregularesGV.txtVariavel03.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked = True Then
            frmSecoesIrregularesGV.txtVariavel03.Text = lblsr_TM_33.Text

        End If

        ' The form closes after inserting, so a second value means opening it again.
        Me.Close()
    End Sub

End Class
