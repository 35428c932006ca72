' Shows a table of three values per item for a channel lining or a natural channel type, and
' copies the value the user picks into an input box on one of three calculation forms. Choosing
' artificial or natural fills cbosr_TM_1 and locks the three value options. Choosing an item fills
' lblsr_TM_11/22/33 and unlocks the options. Checking an option stores 1, 2 or 3 in Y and enables
' Inserir. Inserir reads the geometry and unknown-variable options of the form named by
' Esc_Livres.Form, picks the target text box, writes the chosen label's text and closes.
Imports VB = Microsoft.VisualBasic
Imports System.Math

Friend Class frmSecoesRegularesTabM
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Y chooses which label Inserir copies: 1 for lblsr_TM_11, 2 for lblsr_TM_22, 3 for
	''' lblsr_TM_33. It is set only by the three option handlers and keeps its last value, but an
	''' item change unchecks the options and disables Inserir, so a new option must be checked
	''' before Y is read again.
	''' </summary>
	Dim Y As Short

    ''' <summary>
    ''' Switches the list to lining materials. It resets the value labels and options so that
    ''' nothing from the previous list can be inserted.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        If eventSender.Checked Then

            ' The value options stay locked until an item is chosen, because the labels are blank
            ' until then.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False

            frasr_TM_2.Text = " Revestimento "

            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False

            ' The list is rebuilt from scratch, so its indexes line up with the artificial table
            ' in cbosr_TM_1_SelectedIndexChanged: item 0 is row 0 and so on up to 10. Adding,
            ' removing or reordering an item here shifts every row of values by one.
            cbosr_TM_1.Items.Clear()

            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""

            ' Unchecking does not change Y, because the option handlers act only when Checked
            ' becomes True.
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
                .Items.Add("Aço")
                .Items.Add("Ferro Fundido")
                .Items.Add("Aço corrugado")
                .Items.Add("Solo sem revestimento")
                .Items.Add("Rocha sem revestimento")

            End With

        End If
    End Sub

    ''' <summary>
    ''' Does the same as the artificial handler, but loads the nine natural-channel items and
    ''' retitles the frame to match.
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

            ' The order of these nine items must match rows 0 to 8 of the Case False table in
            ' cbosr_TM_1_SelectedIndexChanged.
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
    ''' Looks up the three values for the selected row and shows them in the labels. The table is
    ''' chosen by which class option is checked.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged

        ' Any earlier choice is cleared, so after every item change the user must check a value
        ' again before Inserir is enabled.
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False


        ' Only optsr_TM_artificial selects the eleven-row table. In every other case, natural
        ' included, the nine-row table is used.
        Select Case optsr_TM_artificial.Checked

            Case True

                ' Example: index 0 puts 0.011, 0.013 and 0.015 in the three labels. In every row
                ' of both tables the values rise from the first label to the third. Assigning a
                ' Double to Text converts it with the current culture, so the decimal separator
                ' may be a comma.
                Select Case cbosr_TM_1.SelectedIndex
                    Case Is = 0
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.013
                        lblsr_TM_33.Text = 0.015
                    Case Is = 1
                        lblsr_TM_11.Text = 0.013
                        lblsr_TM_22.Text = 0.015
                        lblsr_TM_33.Text = 0.018
                    Case Is = 2
                        lblsr_TM_11.Text = 0.014
                        lblsr_TM_22.Text = 0.017
                        lblsr_TM_33.Text = 0.02
                    Case Is = 3
                        lblsr_TM_11.Text = 0.018
                        lblsr_TM_22.Text = 0.02
                        lblsr_TM_33.Text = 0.022
                    Case Is = 4
                        lblsr_TM_11.Text = 0.022
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case Is = 5
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.07
                    Case Is = 6
                        lblsr_TM_11.Text = 0.01
                        lblsr_TM_22.Text = 0.012
                        lblsr_TM_33.Text = 0.014
                    Case Is = 7
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.014
                        lblsr_TM_33.Text = 0.016
                    Case Is = 8
                        lblsr_TM_11.Text = 0.019
                        lblsr_TM_22.Text = 0.022
                        lblsr_TM_33.Text = 0.028
                    Case Is = 9
                        lblsr_TM_11.Text = 0.016
                        lblsr_TM_22.Text = 0.023
                        lblsr_TM_33.Text = 0.028
                    Case Is = 10
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select

            Case False

                ' An index of -1, or any index above the rows listed, matches no case and leaves
                ' the labels as they were.
                Select Case cbosr_TM_1.SelectedIndex
                    Case Is = 0
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.033
                        lblsr_TM_33.Text = 0.045
                    Case Is = 1
                        lblsr_TM_11.Text = 0.05
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.08
                    Case Is = 2
                        lblsr_TM_11.Text = 0.03
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case Is = 3
                        lblsr_TM_11.Text = 0.04
                        lblsr_TM_22.Text = 0.05
                        lblsr_TM_33.Text = 0.07
                    Case Is = 4
                        lblsr_TM_11.Text = 0.025
                        ' These two rows have no middle value. The label shows a dash and
                        ' optsr_TM_2 is locked, so the dash can never be inserted.
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.06
                        optsr_TM_2.Enabled = False
                    Case Is = 5
                        lblsr_TM_11.Text = 0.035
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.1
                        optsr_TM_2.Enabled = False
                    Case Is = 6
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case Is = 7
                        lblsr_TM_11.Text = 0.02
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case Is = 8
                        lblsr_TM_11.Text = 0.045
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.16
                End Select

        End Select


    End Sub

    ''' <summary>
    ''' Each of the three option handlers records its label number in Y and enables Inserir.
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
    ''' Closes the form without writing anything to the calling form.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the label chosen by Y into the calling form. The target box depends on
    ''' Esc_Livres.Form, the geometry code r and, for the uniform form, the variable code v.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_Inserir.Click


        ' r codes the geometry: 0 for none, then 1 to 4 for the rectangular, trapezoidal,
        ' triangular and circular options.
        Dim r As Short
        'R identifica  a geometria

        Dim v As Short
        ' V identifica o tipo de variável

        Select Case True
            ' Select Case True takes the first case that is true. The geometry options of all
            ' three forms are tested together here; the uniform-flow form takes r from its own
            ' options below. If no option is checked, r stays 0 and nothing is written.
            Case frmcn_sr.optsr_retangular.Checked Or frmGVariado.optgv_retangular.Checked Or frmMaxEf.optme_retangular.Checked
                r = 1

            Case frmcn_sr.optsr_trapezoidal.Checked Or frmGVariado.optgv_trapezoidal.Checked Or frmMaxEf.optme_trapezoidal.Checked
                r = 2

            Case frmcn_sr.optsr_triangular.Checked Or frmGVariado.optgv_triangular.Checked Or frmMaxEf.optme_triangular.Checked
                r = 3

            Case frmcn_sr.optsr_circular.Checked Or frmGVariado.optgv_circular.Checked Or frmMaxEf.optme_circular.Checked
                r = 4

        End Select


        ' For the uniform form, r is recomputed from frmcn_sr alone, so checked options on the
        ' other two forms cannot affect it. v becomes 1 to 4 from the checked variable option and
        ' stays 0 if none is checked.
        Select Case Esc_Livres.Form

            Case "Uniforme - Seções regulares"
                r = 0
                If frmcn_sr.optsr_retangular.Checked Then r = 1
                If frmcn_sr.optsr_trapezoidal.Checked Then r = 2
                If frmcn_sr.optsr_triangular.Checked Then r = 3
                If frmcn_sr.optsr_circular.Checked Then r = 4
                Select Case True
                    Case frmcn_sr.optsr_Profundidade.Checked
                        v = 1
                    Case frmcn_sr.optsr_Vazao.Checked
                        v = 2

                    Case frmcn_sr.optsr_CManning.Checked
                        v = 3

                    Case frmcn_sr.optsr_declividade.Checked
                        v = 4

                End Select

        End Select


        ' Example: uniform form, Y = 2, circular (r = 4), declividade (v = 4): txtsr_variável4
        ' receives the text of lblsr_TM_22. For r = 1 to 3 each target is one box lower than for
        ' circular. When v is 3 or 0, nothing is written.
        Select Case Esc_Livres.Form

            Case "Uniforme - Seções regulares"

                Select Case Y

                    Case Is = 1


                        Select Case r

                            Case Is = 1, 2, 3
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_11.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_11.Text
                                End Select

                            Case Is = 4
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_11.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_11.Text
                                End Select
                        End Select

                    Case Is = 2
                        Select Case r

                            Case Is = 1, 2, 3
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_22.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_22.Text
                                End Select


                            Case Is = 4
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_22.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_22.Text
                                End Select
                        End Select

                    Case Is = 3
                        Select Case r

                            Case Is = 1, 2, 3
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_33.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_33.Text
                                End Select


                            Case Is = 4
                                Select Case v

                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_33.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_33.Text
                                End Select
                        End Select
                End Select

            ' Any geometry from 1 to 4 writes to the same box, and r = 0 writes nothing. Here r
            ' comes from the first Select Case, which is satisfied by a checked option on any of
            ' the three forms.
            Case "Máxima Eficiência"
                '// MÁXIMA EFICIÊNCIA
                Select Case Y

                    Case Is = 1

                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmMaxEf.txtme_variável2.Text = lblsr_TM_11.Text

                        End Select

                    Case Is = 2
                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmMaxEf.txtme_variável2.Text = lblsr_TM_22.Text

                        End Select

                    Case Is = 3

                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmMaxEf.txtme_variável2.Text = lblsr_TM_33.Text

                        End Select

                End Select

            ' Works like the Máxima Eficiência branch, but targets txtgv_variável2 on frmGVariado.
            Case "Gradualmente Variado"
                '// GRADUALMENTE VARIADO
                Select Case Y

                    Case Is = 1

                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmGVariado.txtgv_variável2.Text = lblsr_TM_11.Text

                        End Select

                    Case Is = 2
                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmGVariado.txtgv_variável2.Text = lblsr_TM_22.Text

                        End Select

                    Case Is = 3

                        Select Case r

                            Case Is = 1, 2, 3, 4

                                frmGVariado.txtgv_variável2.Text = lblsr_TM_33.Text

                        End Select
                End Select
        End Select

        ' The form closes even when no branch wrote a value, for example an unmatched
        ' Esc_Livres.Form, r = 0 or v = 3. In that case the user gets no message.
        Me.Close()

        Select Case Esc_Livres.Form

            Case "Uniforme - Seções regulares"
                ' // UNIFORME - SEÇÕES REGULARES

            Case "Gradualmente Variado"
                ' // GRADUALMENTE VARIADO


            Case "Máxima Eficiência"
                ' // MÁXIMA EFICIÊNCIA


        End Select


    End Sub

    Private Sub frmSecoesRegularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
