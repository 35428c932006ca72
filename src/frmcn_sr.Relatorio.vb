' Computes and reports extra section quantities for the section type chosen by the shared selector
' K, working from values that an earlier calculation has already written into the form's labels.
' Impressão puts ten earlier results into the value labels. cmdsr_calcular2_Click reads some of
' those labels back and adds the converted txtsr_bordalivre value to the flow depth. It passes the
' shape string to the Esc_Livres routines, shows the four results through Impressão_QP and
' rebuilds the report grid with Relatório. QP_Rotina clears those quantities when the typed inputs
' no longer match its last snapshot. The KeyPress handlers limit each input box to digits,
' backspace and one comma.
Imports System.Math
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs for both cmdsr_calcular2 and Button1. Its inputs come from result labels that Impressão
    ''' fills, so that calculation must run first; an empty or non-numeric label makes CSng raise,
    ''' and On Error sends that to Erro. A Nothing text matches the empty first branch and falls out
    ''' of the If into TratarErro. So does any K other than 1, 2 or 3, because no Case matches it.
    ''' </summary>
    Private Sub cmdsr_calcular2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_calcular2.Click, Button1.Click
        ' Qp stays 0 on every path that fails; only the three successful cases set it to 1, just
        ' before Relatório runs.
        Qp = 0

        If IsNothing(txtsr_bordalivre.Text) Then
        ElseIf Trim(txtsr_bordalivre.Text) = "" Then
            GoTo TratarErro
        Else
            ' The handler is set only after the blank check, so from here on a conversion failure
            ' lands in Erro rather than TratarErro.
            On Error GoTo Erro
            ' K picks the shape string passed to Esc_Livres and also which labels hold the inputs,
            ' so each case reads a different set of labels.
            Select Case K
                Case 1
                    Dim LARGURA_FUNDO As Single
                    ' Case 1 reads LARGURA_FUNDO from lblsr_resultados44 and Hw from
                    ' lblsr_resultados66. If the order of Impressão's arguments changes, these
                    ' label names must change with it.
                    LARGURA_FUNDO = CSng(lblsr_resultados44.Text)
                    Dim HH, Hw As Single
                    Hw = CSng(lblsr_resultados66.Text)
                    Dim BLivre, PMolhado, AreaMolh, LARGURA_SUPERIOR As Single
                    ' Erro rejects a negative result; zero is accepted and leaves HH equal to Hw.
                    BLivre = CSng(Esc_Livres.Configuração_PV(txtsr_bordalivre.Text))
                    If BLivre < 0 Then GoTo Erro
                    ' Example: Hw 0.8 and BLivre 0.2 give HH 1.0, and with LARGURA_FUNDO 2 the two
                    ' routines below receive (2, 1, 0, "Retangular").
                    HH = Hw + BLivre
                    ' For "Retangular" the top width is copied from the bottom width rather than
                    ' computed, and it is later printed without rounding.
                    LARGURA_SUPERIOR = LARGURA_FUNDO
                    PMolhado = Esc_Livres.Perímetro_Molhado(LARGURA_FUNDO, HH, 0, "Retangular")
                    AreaMolh = Esc_Livres.Área(LARGURA_FUNDO, HH, 0, "Retangular")
                    ' HH is rounded to 4 decimals and perimeter and area to 3 before display.
                    ' Relatório copies these rounded label texts, not the Single values.
                    Impressão_QP(Round(HH, 4), LARGURA_SUPERIOR, Round(PMolhado, 3), Round(AreaMolh, 3))
                    Qp = 1
                    ' Relatório must come after Impressão_QP, because it leaves out the quantities
                    ' block while lblsr_profF_resultados is empty.
                    Relatório()
                    Exit Sub

                Case 2
                    Dim Post, Talude, HH, Hw, LARGURA_FUNDO, BLivre, PMolhado, AreaMolh, LARGURA_SUPERIOR As Single
                    Post = CSng(lblsr_resultados55.Text)
                    ' Case 2 takes Talude from lblsr_resultados66, the same label that case 1
                    ' reads as Hw, so label meaning depends on K.
                    Talude = CSng(lblsr_resultados66.Text)
                    LARGURA_FUNDO = CSng(lblsr_resultados44.Text)
                    ' With five inputs for K 2, Hw sits further down, in lblsr_resultados88.
                    Hw = CSng(lblsr_resultados88.Text)
                    BLivre = CSng(Esc_Livres.Configuração_PV(txtsr_bordalivre.Text))
                    If BLivre < 0 Then GoTo Erro
                    HH = Hw + BLivre
                    ' For "Trapezoidal" the arguments are ordered (Talude, HH, LARGURA_FUNDO),
                    ' unlike case 1, which puts the width first. Each shape has its own argument
                    ' order, and it must be kept.
                    LARGURA_SUPERIOR = Esc_Livres.Largura_Superficial(Talude, HH, LARGURA_FUNDO, "Trapezoidal")
                    PMolhado = Esc_Livres.Perímetro_Molhado(Talude, HH, LARGURA_FUNDO, "Trapezoidal")
                    AreaMolh = Esc_Livres.Área(Talude, HH, LARGURA_FUNDO, "Trapezoidal")
                    Impressão_QP(Round(HH, 4), Round(LARGURA_SUPERIOR, 4), Round(PMolhado, 3), Round(AreaMolh, 3))
                    Qp = 1
                    Relatório()
                    Exit Sub

                Case 3
                    Dim Post, LARGURA_FUNDO, HH, Hw, LARGURA_SUPERIOR, BLivre As Single
                    Dim PMolhado, AreaMolh As Single
                    Post = CSng(lblsr_resultados55.Text)
                    LARGURA_FUNDO = CSng(lblsr_resultados44.Text)
                    ' Case 3 reads Hw from lblsr_resultados77.
                    Hw = CSng(lblsr_resultados77.Text)
                    BLivre = CSng(Esc_Livres.Configuração_PV(txtsr_bordalivre.Text))
                    If BLivre < 0 Then GoTo Erro
                    HH = Hw + BLivre
                    ' For "Triangular" the order is (HH, LARGURA_FUNDO, 0), with the
                    ' lblsr_resultados44 value in the second slot.
                    LARGURA_SUPERIOR = Esc_Livres.Largura_Superficial(HH, LARGURA_FUNDO, 0, "Triangular")
                    PMolhado = Esc_Livres.Perímetro_Molhado(HH, LARGURA_FUNDO, 0, "Triangular")
                    AreaMolh = Esc_Livres.Área(HH, LARGURA_FUNDO, 0, "Triangular")
                    Impressão_QP(Round(HH, 4), Round(LARGURA_SUPERIOR, 4), Round(PMolhado, 3), Round(AreaMolh, 3))
                    Qp = 1
                    Relatório()
                    Exit Sub

            End Select
        End If

' Reached for a blank txtsr_bordalivre, a Nothing text, or a K that no Case handles. Clearing the
' four labels also makes any later Relatório call leave out the quantities block.
TratarErro:
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""

        ' Style 64 is MsgBoxStyle.Information.
        MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
        Exit Sub
' Reached for a negative BLivre or any runtime error raised after On Error, such as CSng on an
' empty result label. Relatório is not called here, so the grid keeps its previous content,
' quantities block included.
Erro:
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""

        MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
    End Sub
    ''' <summary>
    ''' Copies ten values into the value labels lblsr_resultados11 through lblsr_resultadosx11.
    ''' Those labels feed both cmdsr_calcular2_Click and column 1 of the report. The parameters are
    ''' untyped ByRef, so each arrives as Object and becomes text on assignment.
    ''' </summary>
    Public Sub Impressão(ByRef A1, ByRef A2, ByRef A3, ByRef A4, ByRef A5, ByRef A6, ByRef A7, ByRef A8, ByRef A9, ByRef A10)
        lblsr_resultados11.Text = A1
        lblsr_resultados22.Text = A2
        lblsr_resultados33.Text = A3
        lblsr_resultados44.Text = A4
        lblsr_resultados55.Text = A5
        lblsr_resultados66.Text = A6
        lblsr_resultados77.Text = A7
        lblsr_resultados88.Text = A8
        lblsr_resultados99.Text = A9
        lblsr_resultadosx11.Text = A10
    End Sub
    ''' <summary>
    ''' Each Single becomes label text through VB's implicit conversion, which formats with the
    ''' current culture, so the displayed decimal mark follows that culture.
    ''' </summary>
    Private Sub Impressão_QP(ByRef A1 As Single, ByRef A2 As Single, ByRef A3 As Single, ByRef A4 As Single)
        lblsr_profF_resultados.Text = A1
        lblsr_ASup_resultados.Text = A2
        lblsr_ARev_resultados.Text = A3
        lblsr_Vcorte_resultados.Text = A4

    End Sub
    ''' <summary>
    ''' Detects whether the typed inputs changed since the last call. Auxil1 holds the previous
    ''' snapshot; it is copied into Auxil2, refilled from the text boxes, and the two are compared
    ''' slot by slot. Slots start at index 1. K 1, 3 and 4 compare four inputs and K 2 compares
    ''' five.
    ''' </summary>
    Sub QP_Rotina()
        Dim I As Short
        Select Case K
            Case 1, 3, 4
                For I = 1 To 4
                    Auxil2(I) = Auxil1(I)
                Next I
                ' CSng raises on blank or non-numeric text. This method has no error handler, so
                ' the error goes to the caller, and by then Auxil1 may be partly overwritten with
                ' new values.
                Auxil1(1) = CSng(txtsr_variável1.Text)
                Auxil1(2) = CSng(txtsr_variável2.Text)
                Auxil1(3) = CSng(txtsr_variável3.Text)
                Auxil1(4) = CSng(txtsr_variável4.Text)
                For I = 1 To 4
                    ' The first mismatch clears txtsr_bordalivre and the four quantity labels,
                    ' then exits, since the result is the same however many inputs changed.
                    ' Example: snapshot 2, 1, 0.5, 0.01 and a new third value of 0.6 give
                    ' Auxil2(3) = 0.5 against Auxil1(3) = 0.6, so the old quantities are removed.
                    ' When all slots match, nothing is touched.
                    If Auxil2(I) <> Auxil1(I) Then
                        txtsr_bordalivre.Text = ""
                        lblsr_profF_resultados.Text = ""
                        lblsr_ASup_resultados.Text = ""
                        lblsr_ARev_resultados.Text = ""
                        lblsr_Vcorte_resultados.Text = ""
                        Exit Sub
                    End If
                Next I
            ' K 2 adds txtsr_variável5, so both the copy and the comparison cover five slots.
            Case 2
                For I = 1 To 5
                    Auxil2(I) = Auxil1(I)
                Next I
                Auxil1(1) = CSng(txtsr_variável1.Text)
                Auxil1(2) = CSng(txtsr_variável2.Text)
                Auxil1(3) = CSng(txtsr_variável3.Text)
                Auxil1(4) = CSng(txtsr_variável4.Text)
                Auxil1(5) = CSng(txtsr_variável5.Text)
                For I = 1 To 5
                    If Auxil2(I) <> Auxil1(I) Then
                        txtsr_bordalivre.Text = ""
                        lblsr_profF_resultados.Text = ""
                        lblsr_ASup_resultados.Text = ""
                        lblsr_ARev_resultados.Text = ""
                        lblsr_Vcorte_resultados.Text = ""
                        Exit Sub
                    End If
                Next I

        End Select

    End Sub
    ''' <summary>
    ''' The selection colors match the normal colors, so a selected cell looks like any other;
    ''' headers use a point size one larger than the cells.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)

        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With

        With dataGrid.ColumnHeadersDefaultCellStyle

            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With

    End Sub
    ''' <summary>
    ''' Rebuilds the report from scratch on every call. Column 0 holds captions and column 1 holds
    ''' values, and the grid indexer takes (column, row). The rows run in this order: inputs, a
    ''' blank row, the Resultados heading and the results. A blank row, a heading and five quantity
    ''' rows follow only when lblsr_profF_resultados has text.
    ''' </summary>
    Public Sub Relatório()

        Dim I As Integer
        Dim cellRange As HMergedCell
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first stops repeated calls from piling up rows; the single Add then creates row
        ' 0 for the heading.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()

        ' Both cells of the heading row become HMergedCell objects with the span 0 to 1, and the
        ' text goes into the column 0 cell. Every blank and heading row below repeats this
        ' pattern.
        For I = 0 To 1
            GridRelatorioDados.Rows(0).Cells(I) = New HMergedCell
            cellRange = GridRelatorioDados.Rows(0).Cells(I)
            cellRange.LeftColumn = 0
            cellRange.RightColumn = 1
        Next I

        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        Select Case K
            Case 1, 3, 4
                ' This gives 24 rows (0 to 23): inputs in rows 1-4, blank in 5, Resultados in 6
                ' and results from row 7. The quantities end at row 21 for K 1 or row 22 for K 3
                ' and 4, so every index used fits.
                For I = 0 To 22
                    GridRelatorioDados.Rows.Add()
                Next
                GridRelatorioDados(0, 1).Value = lblsr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblsr_variável2.Text
                GridRelatorioDados(0, 3).Value = lblsr_variável3.Text
                GridRelatorioDados(0, 4).Value = lblsr_variável4.Text


                GridRelatorioDados(1, 1).Value = txtsr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtsr_variável2.Text
                GridRelatorioDados(1, 3).Value = txtsr_variável3.Text
                GridRelatorioDados(1, 4).Value = txtsr_variável4.Text

                For I = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(5).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I
                GridRelatorioDados(0, 5).Value = ""

                For I = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(6).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I

                GridRelatorioDados(0, 6).Value = "Resultados"



            Case 2
                ' For K 2 this gives 26 rows (0 to 25): the fifth input pushes the blank to 6, the
                ' header to 7, results to 8-17 and the quantities block to 18-24. Moving any block
                ' means shifting every later row index.
                For I = 0 To 24
                    GridRelatorioDados.Rows.Add()
                Next
                GridRelatorioDados(0, 1).Value = lblsr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblsr_variável2.Text
                GridRelatorioDados(0, 3).Value = lblsr_variável3.Text
                GridRelatorioDados(0, 4).Value = lblsr_variável4.Text
                GridRelatorioDados(0, 5).Value = lblsr_variável5.Text

                GridRelatorioDados(1, 1).Value = txtsr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtsr_variável2.Text
                GridRelatorioDados(1, 3).Value = txtsr_variável3.Text
                GridRelatorioDados(1, 4).Value = txtsr_variável4.Text
                GridRelatorioDados(1, 5).Value = txtsr_variável5.Text

                For I = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(6).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I
                GridRelatorioDados(0, 6).Value = ""

                For I = 0 To 1
                    GridRelatorioDados.Rows(7).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(7).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I

                GridRelatorioDados(0, 7).Value = "Resultados"


        End Select

        ' Results start one row below the Resultados heading: at row 7 for K 1, 3 and 4, and at
        ' row 8 for K 2. K 1 shows eight pairs, K 3 and 4 show nine, and K 2 shows ten.
        Select Case K
            Case 1
                GridRelatorioDados(0, 7).Value = lblsr_resultados1.Text
                GridRelatorioDados(0, 8).Value = lblsr_resultados2.Text
                GridRelatorioDados(0, 9).Value = lblsr_resultados3.Text
                GridRelatorioDados(0, 10).Value = lblsr_resultados4.Text
                GridRelatorioDados(0, 11).Value = lblsr_resultados5.Text
                GridRelatorioDados(0, 12).Value = lblsr_resultados6.Text
                GridRelatorioDados(0, 13).Value = lblsr_resultados7.Text
                GridRelatorioDados(0, 14).Value = lblsr_resultados8.Text

                GridRelatorioDados(1, 7).Value = lblsr_resultados11.Text
                GridRelatorioDados(1, 8).Value = lblsr_resultados22.Text
                GridRelatorioDados(1, 9).Value = lblsr_resultados33.Text
                GridRelatorioDados(1, 10).Value = lblsr_resultados44.Text
                GridRelatorioDados(1, 11).Value = lblsr_resultados55.Text
                GridRelatorioDados(1, 12).Value = lblsr_resultados66.Text
                GridRelatorioDados(1, 13).Value = lblsr_resultados77.Text
                GridRelatorioDados(1, 14).Value = lblsr_resultados88.Text
            Case 3, 4
                GridRelatorioDados(0, 7).Value = lblsr_resultados1.Text
                GridRelatorioDados(0, 8).Value = lblsr_resultados2.Text
                GridRelatorioDados(0, 9).Value = lblsr_resultados3.Text
                GridRelatorioDados(0, 10).Value = lblsr_resultados4.Text
                GridRelatorioDados(0, 11).Value = lblsr_resultados5.Text
                GridRelatorioDados(0, 12).Value = lblsr_resultados6.Text
                GridRelatorioDados(0, 13).Value = lblsr_resultados7.Text
                GridRelatorioDados(0, 14).Value = lblsr_resultados8.Text
                GridRelatorioDados(0, 15).Value = lblsr_resultados9.Text

                GridRelatorioDados(1, 7).Value = lblsr_resultados11.Text
                GridRelatorioDados(1, 8).Value = lblsr_resultados22.Text
                GridRelatorioDados(1, 9).Value = lblsr_resultados33.Text
                GridRelatorioDados(1, 10).Value = lblsr_resultados44.Text
                GridRelatorioDados(1, 11).Value = lblsr_resultados55.Text
                GridRelatorioDados(1, 12).Value = lblsr_resultados66.Text
                GridRelatorioDados(1, 13).Value = lblsr_resultados77.Text
                GridRelatorioDados(1, 14).Value = lblsr_resultados88.Text
                GridRelatorioDados(1, 15).Value = lblsr_resultados99.Text

            Case 2
                GridRelatorioDados(0, 8).Value = lblsr_resultados1.Text
                GridRelatorioDados(0, 9).Value = lblsr_resultados2.Text
                GridRelatorioDados(0, 10).Value = lblsr_resultados3.Text
                GridRelatorioDados(0, 11).Value = lblsr_resultados4.Text
                GridRelatorioDados(0, 12).Value = lblsr_resultados5.Text
                GridRelatorioDados(0, 13).Value = lblsr_resultados6.Text
                GridRelatorioDados(0, 14).Value = lblsr_resultados7.Text
                GridRelatorioDados(0, 15).Value = lblsr_resultados8.Text
                GridRelatorioDados(0, 16).Value = lblsr_resultados9.Text
                ' Only K 2 reaches this tenth pair, whose value label Impressão fills from A10.
                GridRelatorioDados(0, 17).Value = lblsr_resultadosx1.Text

                GridRelatorioDados(1, 8).Value = lblsr_resultados11.Text
                GridRelatorioDados(1, 9).Value = lblsr_resultados22.Text
                GridRelatorioDados(1, 10).Value = lblsr_resultados33.Text
                GridRelatorioDados(1, 11).Value = lblsr_resultados44.Text
                GridRelatorioDados(1, 12).Value = lblsr_resultados55.Text
                GridRelatorioDados(1, 13).Value = lblsr_resultados66.Text
                GridRelatorioDados(1, 14).Value = lblsr_resultados77.Text
                GridRelatorioDados(1, 15).Value = lblsr_resultados88.Text
                GridRelatorioDados(1, 16).Value = lblsr_resultados99.Text
                GridRelatorioDados(1, 17).Value = lblsr_resultadosx11.Text

        End Select

        ' Until cmdsr_calcular2_Click fills the quantity labels, the report ends after the results
        ' and the remaining rows stay empty. Or evaluates both conditions, since it does not
        ' short-circuit.
        If lblsr_profF_resultados.Text = "" Or IsNothing(lblsr_profF_resultados.Text) Then Exit Sub
        Select Case K
            ' The quantities block starts right after the last result row: K 1 ends its results at
            ' row 14, so the blank row is 15, the heading 16 and the pairs 17-21.
            Case 1
                For I = 0 To 1
                    GridRelatorioDados.Rows(15).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(15).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next
                GridRelatorioDados(0, 15).Value = ""

                For I = 0 To 1
                    GridRelatorioDados.Rows(16).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(16).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next

                GridRelatorioDados(0, 16).Value = "Quantitativos de Projeto"

                GridRelatorioDados(0, 17).Value = lblsr_BLivre.Text
                GridRelatorioDados(0, 18).Value = lblsr_ProfFluxo.Text
                GridRelatorioDados(0, 19).Value = lblsr_ASuperficial.Text
                GridRelatorioDados(0, 20).Value = lblsr_ARevestimento.Text
                GridRelatorioDados(0, 21).Value = lblsr_VCorte.Text
                ' This cell shows txtsr_bordalivre exactly as typed, not BLivre after
                ' Configuração_PV; the other four values are the rounded label texts.
                GridRelatorioDados(1, 17).Value = txtsr_bordalivre.Text
                GridRelatorioDados(1, 18).Value = lblsr_profF_resultados.Text
                GridRelatorioDados(1, 19).Value = lblsr_ASup_resultados.Text
                GridRelatorioDados(1, 20).Value = lblsr_ARev_resultados.Text
                GridRelatorioDados(1, 21).Value = lblsr_Vcorte_resultados.Text

            Case 2
                For I = 0 To 1
                    GridRelatorioDados.Rows(18).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(18).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I
                GridRelatorioDados(0, 18).Value = ""

                For I = 0 To 1
                    GridRelatorioDados.Rows(19).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(19).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I

                GridRelatorioDados(0, 19).Value = "Quantitativos de Projeto"

                GridRelatorioDados(0, 20).Value = lblsr_BLivre.Text
                GridRelatorioDados(0, 21).Value = lblsr_ProfFluxo.Text
                GridRelatorioDados(0, 22).Value = lblsr_ASuperficial.Text
                GridRelatorioDados(0, 23).Value = lblsr_ARevestimento.Text
                GridRelatorioDados(0, 24).Value = lblsr_VCorte.Text
                GridRelatorioDados(1, 20).Value = txtsr_bordalivre.Text
                GridRelatorioDados(1, 21).Value = lblsr_profF_resultados.Text
                GridRelatorioDados(1, 22).Value = lblsr_ASup_resultados.Text
                GridRelatorioDados(1, 23).Value = lblsr_ARev_resultados.Text
                GridRelatorioDados(1, 24).Value = lblsr_Vcorte_resultados.Text


            ' K 3 and 4 end their results at row 15, one row later than K 1, so their block moves
            ' down by one: blank 16, heading 17, pairs 18-22.
            Case 3, 4
                For I = 0 To 1
                    GridRelatorioDados.Rows(16).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(16).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I
                GridRelatorioDados(0, 16).Value = ""

                For I = 0 To 1
                    GridRelatorioDados.Rows(17).Cells(I) = New HMergedCell
                    cellRange = GridRelatorioDados.Rows(17).Cells(I)
                    cellRange.LeftColumn = 0
                    cellRange.RightColumn = 1
                Next I

                GridRelatorioDados(0, 17).Value = "Quantitativos de Projeto"

                GridRelatorioDados(0, 18).Value = lblsr_BLivre.Text
                GridRelatorioDados(0, 19).Value = lblsr_ProfFluxo.Text
                GridRelatorioDados(0, 20).Value = lblsr_ASuperficial.Text
                GridRelatorioDados(0, 21).Value = lblsr_ARevestimento.Text
                GridRelatorioDados(0, 22).Value = lblsr_VCorte.Text
                GridRelatorioDados(1, 18).Value = txtsr_bordalivre.Text
                GridRelatorioDados(1, 19).Value = lblsr_profF_resultados.Text
                GridRelatorioDados(1, 20).Value = lblsr_ASup_resultados.Text
                GridRelatorioDados(1, 21).Value = lblsr_ARev_resultados.Text
                GridRelatorioDados(1, 22).Value = lblsr_Vcorte_resultados.Text

        End Select

    End Sub

    Private Sub SalvarComo()


    End Sub

    ''' <summary>
    ''' Replaces a typed period with a comma, so either key produces the same decimal mark in the
    ''' text.
    ''' </summary>
    Private Sub txtsr_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável1.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        ' InStr gives the comma's position, and VB's And of True with any non-zero position is
        ' non-zero. A comma is therefore refused once the text already has one. Example: in "2,5"
        ' a typed period becomes a comma and is refused here.
        If eventArgs.KeyChar = "," And InStr(txtsr_variável1.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            ' Only digits, backspace and the first comma keep their key char; anything else is
            ' overwritten.
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
            ' Every key except a refused second comma passes through here, including rejected
            ' letters, so any edit stops Timer1, zeroes ProgressBar1 and disables cmdOk until the
            ' next run.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Same filter and reset as for the first input box, applied to txtsr_variável2.
    ''' </summary>
    Private Sub txtsr_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável2.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        If eventArgs.KeyChar = "," And InStr(txtsr_variável2.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Same filter and reset, applied to txtsr_variável3.
    ''' </summary>
    Private Sub txtsr_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável3.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        If eventArgs.KeyChar = "," And InStr(txtsr_variável3.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Same filter and reset, applied to txtsr_variável4.
    ''' </summary>
    Private Sub txtsr_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável4.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        If eventArgs.KeyChar = "," And InStr(txtsr_variável4.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same filter for the fifth box, which QP_Rotina and Relatório read only when K is 2.
    ''' </summary>
    Private Sub txtsr_variável5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável5.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        If eventArgs.KeyChar = "," And InStr(txtsr_variável5.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub
End Class
