''' <summary>
''' Lets the user pick a standard Manning roughness coefficient for a confluence and sends it back
''' to frmConfluencias. The user first checks the natural or artificial option, which fills
''' cboManning with categories. Choosing a category writes three tabulated values into lblsr_TM_11,
''' lblsr_TM_22 and lblsr_TM_33 and enables the value options. Checking a value option enables
''' cmdInserir, which copies the matching label text into frmConfluencias.txtCoefRugosidade and
''' closes the form. The combo positions and the Case numbers of the selection handler share one
''' ordering, so both must change together.
''' </summary>
Public Class frmConfluenciasManning


    ' *************************************************************************************************************************
    ' Decrição: Atribui valor dos Coeficientes de Manning - padrões  
    ' Entrada:  Seleção do tipo e tabela padrão
    ' Saída:    Valor do coeficiente para canais naturais ou com revestimento
    ' Consultas: 1. Chow, V. T., Open-chanel Hidraulics, Mc Graw-Hill, 1959
    '             2. Arcement, G. J.; Schneider, V. R. US. Geological Survey Water-Supply Paper 2339. 1984
    Private Sub frmConfluenciasManning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        '   Complementa, as informações sobre confluências
        '
        cboManning.Items.Clear()
        ' The combo starts empty, so nothing can be chosen until a type option fills it.
        cboManning.Enabled = True
        cmdInserir.Enabled = False

        ' Blank labels and unchecked, disabled value options mean no coefficient can be inserted
        ' before a category is chosen.
        lblsr_TM_11.Text = ""
        lblsr_TM_22.Text = ""
        lblsr_TM_33.Text = ""

        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False

        optsr_TM_1.Enabled = False
        optsr_TM_2.Enabled = False
        optsr_TM_3.Enabled = False

      
    End Sub
    ''' <summary>
    ''' SelectedIndex is only a position, so its meaning depends on which list the type handlers
    ''' loaded. An index of -1, as after the list is cleared, matches no Case and leaves the labels
    ''' unchanged.
    ''' </summary>
    Private Sub cboManning_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboManning.SelectedIndexChanged
        '
        Dim Artificial As Boolean = True
        Dim Natural As Boolean = False

        '   Naturais
        If optsr_TM_artificial.Checked = Natural Then

            Select Case cboManning.SelectedIndex
                Case 0
                    ' Each Double is converted implicitly to text using the current culture, so
                    ' 0.025 may show as "0,025". That formatted text is what cmdInserir later
                    ' copies.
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
                    lblsr_TM_22.Text = " - "
                    lblsr_TM_33.Text = 0.06
                    'desBox
                    optsr_TM_2.Enabled = False

                Case 5
                    lblsr_TM_11.Text = 0.035
                    lblsr_TM_22.Text = " - "
                    lblsr_TM_33.Text = 0.1
                    'desBox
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

            '   Artificiais
        ElseIf optsr_TM_artificial.Checked = Artificial Then

            Select Case cboManning.SelectedIndex
                Case 0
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

                Case 6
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

                Case 10
                    lblsr_TM_11.Text = 0.025
                    lblsr_TM_22.Text = 0.035
                    lblsr_TM_33.Text = 0.04

            End Select

        End If
        '
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = lblsr_TM_22.Text <> " - "
        If Not optsr_TM_2.Enabled Then optsr_TM_2.Checked = False
        optsr_TM_3.Enabled = True

    End Sub
    ''' <summary>
    ''' Takes the text of whichever value label is checked. If none is checked, nothing is copied
    ''' and the form still closes.
    ''' </summary>
    Private Sub cmdInserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInserir.Click
        '   Descrição: Manning para Confluências
        '   Entrada:   2 opton buttom - valor do coef (mínimo, usual, máximo), e cboBox tipo de padrão
        '   Saída:     Valor de manning da confluência - conversão do texto p valor

        If optsr_TM_1.Checked = True Then
            ' Writes straight into the default instance of frmConfluencias rather than returning a
            ' result.
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_11.Text

        ElseIf optsr_TM_2.Checked = True Then
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked = True Then
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_33.Text

        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs on any change of the checked state, including when code clears it, because it ignores
    ''' the new state.
    ''' </summary>
    Private Sub optsr_TM_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        '   1. Habilita botão inserir
        cmdInserir.Enabled = True

    End Sub
    Private Sub optsr_TM_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        ' 2. Habilita botão inserir
        cmdInserir.Enabled = True

    End Sub
    Private Sub optsr_TM_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        ' 3. Habilita botão inserir
        cmdInserir.Enabled = True

    End Sub
    ''' <summary>
    ''' sender is read late-bound as a Boolean-bearing control. The reset runs only when this option
    ''' becomes checked, not when it is unchecked.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged

        If sender.Checked = True Then

            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            ' Changes the frame caption so the list reads as lining types.
            fraManning_bueiro_1.Text = " Revestimento "
            cboManning.Enabled = True
            cmdInserir.Enabled = False

            ' The list is cleared before refilling so items do not pile up across toggles; the
            ' trailing index comments match the Case numbers of the artificial table.
            cboManning.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""

            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False


            With cboManning
                .Items.Add("Concreto pré-moldado")  '0
                .Items.Add("Concreto com acabamento") '1
                .Items.Add("Concreto sem acabamento") '2
                .Items.Add("Concreto projetado") '3
                .Items.Add("Gabiões") '4
                .Items.Add("Espécies vegetais") '5
                .Items.Add("Aço") '6
                .Items.Add("Ferro Fundido") '7
                .Items.Add("Aço corrugado") '8
                .Items.Add("Solo sem revestimento") '9
                .Items.Add("Rocha sem revestimento") '10

            End With


        End If

    End Sub
    ''' <summary>
    ''' Mirrors the artificial handler but loads nine natural categories whose positions 0 to 8
    ''' match the natural table's cases.
    ''' </summary>
    Private Sub optsr_TM_natural_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        ' Manning Confluências Natural
        If sender.Checked = True Then

            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            fraManning_bueiro_1.Text = "Tipo - Características"

            cboManning.Enabled = True
            cmdInserir.Enabled = False

            cboManning.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""


            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False


            With cboManning


                ' Positions 0 to 5 are channel types and 6 to 8 are floodplains. Inserting or
                ' reordering items shifts which coefficients they receive.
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
End Class
