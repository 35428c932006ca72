' Lets the user choose a table value for an irregular channel section and send it to
' frmSecoesIrregularesUniforme. Picking the artificial or natural option fills the combo box with
' the matching list. Choosing a combo entry writes three values into lblsr_TM_11, lblsr_TM_22 and
' lblsr_TM_33. Choosing one of optsr_TM_1 to optsr_TM_3 enables Insert, which copies the matching
' label's text into txtVariavel03 on that other form. The user must go in that order, because each
' earlier step disables or clears the controls of the steps after it.
Imports System.Math
Imports VB = Microsoft.VisualBasic

Friend Class frmSecoesIrregularesTabM
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds 1, 2 or 3 for the value option last checked. It keeps its value until another option
    ''' is checked.
    ''' </summary>
    Dim Y As Short


    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' CheckedChanged fires for the button being unchecked as well as the one being checked, so
        ' only the checked side does the work.
        If eventSender.Checked Then


            ' The value options and Insert stay disabled until a combo entry is picked, so nothing
            ' can be inserted from a list that does not match.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False



            ' The old labels and option choices are cleared so values from the previous list
            ' cannot be carried over to the new one.
            With cbosr_TM_1
                .Items.Clear()
                lblsr_TM_11.Text = ""
                lblsr_TM_22.Text = ""
                lblsr_TM_33.Text = ""
                optsr_TM_1.Checked = False
                optsr_TM_2.Checked = False
                optsr_TM_3.Checked = False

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
        ' Mirrors the artificial handler but loads the natural-channel list and a different frame
        ' caption.
        If eventSender.Checked Then


            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = "Tipo - Características"
            cbosr_TM_1.Enabled = True

            cmdsr_TM_Inserir.Enabled = False

            With cbosr_TM_1
                .Items.Clear()
                lblsr_TM_11.Text = ""
                lblsr_TM_22.Text = ""
                lblsr_TM_33.Text = ""
                optsr_TM_1.Checked = False
                optsr_TM_2.Checked = False
                optsr_TM_3.Checked = False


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
        ' Every new combo choice re-enables all three value options and clears them, and Insert
        ' waits for a fresh option choice.
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False


        Dim Option1 As Boolean
        ' The same combo index means a different row depending on which list is loaded, so the
        ' artificial/natural choice picks the table.
        Option1 = optsr_TM_artificial.Checked

        If Option1 = True Then


            ' Each case writes one table row into the three labels. An index with no matching
            ' case, such as -1 when nothing is selected, leaves the labels as they were.
            Select Case cbosr_TM_1.SelectedIndex
                Case 0
                    ' A Double assigned to Text is converted with the current culture, so the
                    ' label may show "0,011" instead of "0.011". Insert copies that text
                    ' unchanged.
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

        Else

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
                    ' These rows have no middle value, so optsr_TM_2 is disabled and the " - "
                    ' placeholder can never be chosen for insertion.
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
        End If
    End Sub

    Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        ' Checking any of the three options is the only thing that enables Insert. Each check also
        ' sets Y to 1, 2 or 3.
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
        ' Closes without writing anything to the other form.
        Me.Close()
    End Sub


    Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Copies the label text exactly as shown into txtVariavel03 on the default instance of
    ''' frmSecoesIrregularesUniforme.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        ' Only the checked option's label is copied. If none is checked, nothing is written but
        ' the form still closes.
        If optsr_TM_1.Checked Then
            ' The value is written through the default instance of frmSecoesIrregularesUniforme,
            ' so it reaches that form only if the one on screen is that default instance.
            frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked Then
            frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked Then
            frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_33.Text
        End If
        Me.Close()
    End Sub
End Class
