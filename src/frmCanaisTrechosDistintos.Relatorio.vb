Partial Public Class frmCanaisTrechosDistintos
    Inherits Form

    ''' <summary>
    ''' Fills the three report grids with the values already on the form's text boxes and labels.
    ''' Apart from calling configuraDataGrid, it only copies their Text and works out row indices;
    ''' no hydraulic value is calculated here. The grids are rebuilt from empty on every call, so it
    ''' can run again after the inputs change. At most twenty segments are listed, because the
    ''' Select Case below stops at Case 20.
    ''' </summary>
    Public Sub relatorioTrechosDistintos()

        ' Each of the three grids goes through configuraDataGrid before its rows are cleared or
        ' added, so whatever that call sets up is already in place when the rows below are built.
        ' The call is repeated on every run of this method, not only the first.
        configuraDataGrid(GridRelatorioDados)
        configuraDataGrid(GridRelatorioTrechos)
        configuraDataGrid(GridRelatorioResult)


        ' Clearing removes the rows left by the previous call, along with their merged cells.
        ' Without it, each call would add a second copy of the report below the first, and the
        ' fixed indices used below (Rows(0), Rows(4) and so on) would point at the old rows.
        GridRelatorioDados.Rows.Clear()
        ' The three grids share no rows, so the order of these Clear calls has no effect. What
        ' matters is that each grid is cleared before any of its own rows are added further down.
        GridRelatorioResult.Rows.Clear()
        GridRelatorioTrechos.Rows.Clear()

        ' A single variable is reused for every merged cell. It refers only to the cell most
        ' recently placed, so each LeftColumn and RightColumn pair is set straight after its own
        ' cell is put in the row.
        Dim loopMerge As HMergedCell
        ' ultimaLinha is assigned only inside the Select Case branches, each time to numeroTrechos
        ' + 9. When the count matches no Case it keeps the Integer default of 0, and nothing else
        ' in this method reads it.
        Dim ultimaLinha As Integer
        'Inserindo valores do relatório para trechos dsitintos'
        Dim i As Integer

        ' There are five fixed rows: 0 for the title, 1 for the number of segments, 2 for the
        ' inlet depth, 3 for the final width and 4 as an empty closing row. Rows 0 and 4 are
        ' merged across both columns below.
        For i = 0 To 4
            ' Rows.Add with no arguments appends one row whose cells come from each column's cell
            ' template, all without a value. The loop below replaces those template cells in rows
            ' 0 and 4 with merged cells.
            GridRelatorioDados.Rows.Add()
        Next

        ' Each cell inside a span is replaced by an HMergedCell with the same LeftColumn and
        ' RightColumn, here 0 and 1. Rows 0 and 4 therefore each get one such cell in column 0 and
        ' one in column 1. The five rows must already exist, which the loop above ensures.
        Dim u = 0
        ' The body runs twice, with u = 0 and then u = 1, once for each column of this two-column
        ' grid. Rows 0 and 4 are both handled in the same pass, so after the first pass each of
        ' them has only its column 0 cell replaced.
        Do Until u > 1
            ' Putting a new cell object into Cells(u) discards the cell that was there, along with
            ' any Value it held. For that reason the captions and values for rows 0 and 4 are
            ' written only after this loop; text written earlier would be lost with the old cell.
            GridRelatorioDados.Rows(0).Cells(u) = New HMergedCell
            ' Cells(u) is typed as a plain grid cell. Assigning it back to loopMerge converts it
            ' to HMergedCell, and that works only because the line above has just stored an
            ' HMergedCell in that slot.
            loopMerge = GridRelatorioDados.Rows(0).Cells(u)
            ' LeftColumn marks the first column of the span. Both cells of the row get the same
            ' value, so they describe one shared span rather than two separate ones.
            loopMerge.LeftColumn = 0

            ' RightColumn 1 is the last column this grid uses, so the span runs across the full
            ' width of the row.
            loopMerge.RightColumn = 1


            ' Index 4 is valid only because exactly five rows exist after the Clear and the Add
            ' loop above. Row 4 is the last of them.
            GridRelatorioDados.Rows(4).Cells(u) = New HMergedCell
            ' loopMerge now points at the row 4 cell. The row 0 cell keeps the LeftColumn and
            ' RightColumn it was given a few lines up, because those values belong to the cell
            ' object and not to the variable.
            loopMerge = GridRelatorioDados.Rows(4).Cells(u)
            ' Row 4 gets the same span as row 0, from column 0 to column 1.
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            ' When u reaches 2, the Do Until u > 1 test stops the loop, so no column past index 1
            ' is touched.
            u = u + 1
        Loop


        ' Item takes the column first and the row second, so Item(0, 1) is column 0, row 1, and
        ' Item(1, 3) is column 1, row 3. Every assignment in this method uses that order, and so
        ' does every row number named in these comments.
        GridRelatorioDados.Item(0, 0).Value() = "Dados básicos dos trechos"
        ' The caption of row 1 comes from lblNumeroTrechos, and its value, in column 1, from
        ' txtNumeroTrechos.
        GridRelatorioDados.Item(0, 1).Value() = lblNumeroTrechos.Text
        ' Rows 2 and 3 use fixed caption strings, while row 1 takes its caption from a label.
        ' Renaming the label changes row 1 of the report, but changing these two captions means
        ' editing the strings here.
        GridRelatorioDados.Item(0, 2).Value() = "Prof. Entrada do Canal - y inicio (m)"
        ' The value for this caption comes from txtLarguraFinalCanal and goes into column 1 of the
        ' same row, a few lines below.
        GridRelatorioDados.Item(0, 3).Value() = "Largura Final do Canal - B final (m)"
        ' Row 4 is the merged closing row. It is given an empty string so it stays blank.
        GridRelatorioDados.Item(0, 4).Value() = ""
        ' Alignment is set for each whole column through DefaultCellStyle: captions in column 0
        ' are left-aligned and values in column 1 are centred on every row.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        ' The values are the raw contents of the text boxes. The units (m) appear only in the
        ' captions in column 0.
        GridRelatorioDados.Item(1, 1).Value() = txtNumeroTrechos.Text
        ' Row 2 pairs txtProfInicialCanal's text with the inlet-depth caption written in column 0
        ' of that row.
        GridRelatorioDados.Item(1, 2).Value() = txtProfInicialCanal.Text
        ' Row 3 pairs txtLarguraFinalCanal's text with the final-width caption written in column 0
        ' of that row.
        GridRelatorioDados.Item(1, 3).Value() = txtLarguraFinalCanal.Text
        ' A column's DefaultCellStyle applies to every row in that column, including rows added
        ' before this line, except where a row or cell sets its own style.
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


        ' numeroTrechos controls everything from here on: the row counts of GridRelatorioTrechos
        ' and GridRelatorioResult, the indices of their closing merged rows, and which Case fills
        ' the segments. It is read from txtNumeroTrechos, the same box shown on row 1 of the
        ' basic-data grid, so the report always follows what is typed there.
        numeroTrechos = txtNumeroTrechos.Text


        ' This adds 3 + numeroTrechos rows: row 0 for the title, row 1 for the column headers,
        ' rows 2 to 1 + numeroTrechos for the segments (one each), and row 2 + numeroTrechos as an
        ' empty closing row. With 4 segments that is rows 0 to 6, with the segments on rows 2 to 5
        ' and the closing row at 6.
        For i = 0 To 2 + numeroTrechos
            ' With 20 segments, the largest count any Case fills, this loop adds 23 rows, numbered
            ' 0 to 22. With 0 segments it adds rows 0 to 2, and row 2 becomes the closing row
            ' straight under the header row.
            GridRelatorioTrechos.Rows.Add()
        Next


        ' Rows 0 and 2 + numeroTrechos are merged across columns 0 to 5, so the grid needs at
        ' least six columns. All six cells in each of those rows are replaced, so the whole span
        ' carries the same LeftColumn and RightColumn. Row 2 + numeroTrechos is the last row
        ' created above, so this loop must run after those rows are added.
        Dim t = 0
        ' t takes the values 0 to 5, six passes, one for each column covered by the span.
        Do Until t > 5
            ' Row 0 is the title row of this grid. Its text is written only after the loop, once
            ' all six cells have been replaced; written before, it would be lost with the old
            ' cell.
            GridRelatorioTrechos.Rows(0).Cells(t) = New HMergedCell
            loopMerge = GridRelatorioTrechos.Rows(0).Cells(t)
            ' Every cell of the span gets LeftColumn 0, so all six point at the same first column.
            loopMerge.LeftColumn = 0

            ' RightColumn 5 matches the last header column, "Yf (m)", written further down.
            loopMerge.RightColumn = 5


            ' 2 + numeroTrechos is worked out again on each pass. numeroTrechos does not change
            ' inside the loop, so all six cells land in the same closing row; with 4 segments that
            ' is row 6.
            GridRelatorioTrechos.Rows(2 + numeroTrechos).Cells(t) = New HMergedCell
            loopMerge = GridRelatorioTrechos.Rows(2 + numeroTrechos).Cells(t)
            ' The closing row gets the same column range as the title row, so both rows span the
            ' full width of the table.
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 5


            ' Once t becomes 6, the Do Until test ends the loop.
            t = t + 1
        Loop

        ' Row 1 holds the column headers. From row 2 on, each segment row has its name and then Q,
        ' B, H, Eres and Yf in columns 0 to 5, in that order.
        GridRelatorioTrechos.Item(0, 0).Value() = "Dados de entrada dos trechos"
        ' Column 0 of row 1 heads the name column. The rows below it hold "Trecho 01", "Trecho 02"
        ' and so on.
        GridRelatorioTrechos.Item(0, 1).Value() = "Trechos"
        ' The headers are plain strings. The per-segment values under them are label text copied
        ' as it stands, with no unit added.
        GridRelatorioTrechos.Item(1, 1).Value() = "Q (m)"
        GridRelatorioTrechos.Item(2, 1).Value() = "B (m)"
        GridRelatorioTrechos.Item(3, 1).Value() = "H (m)"
        GridRelatorioTrechos.Item(4, 1).Value() = "Eres (m)"
        ' Column 5 is the last header column and the last column the merges above reach, which
        ' matches RightColumn = 5.
        GridRelatorioTrechos.Item(5, 1).Value() = "Yf (m)"


        ' The first batch adds 10 + numeroTrechos rows. That covers the fixed block (rows 0 to 8),
        ' one row per segment (rows 9 to 8 + numeroTrechos) and the closing row 9 + numeroTrechos,
        ' which is merged next. With 3 segments this gives rows 0 to 12, with the segments on rows
        ' 9 to 11 and the closing row at 12.
        For i = 0 To 9 + numeroTrechos
            ' This is the first of three batches of rows added to GridRelatorioResult. The other
            ' two are added later, after the merges, and go at the end of the grid.
            GridRelatorioResult.Rows.Add()
        Next

        ' These merges span columns 0 to 2, so the grid needs at least three columns. Row 0 is the
        ' "Resultados finais" title, row 6 an empty spacer, row 7 the "Resultados por trecho"
        ' title, and row 9 + numeroTrechos the empty closing row. That last row is the final row
        ' of the first batch, so this loop must come after the batch is added; Rows on a missing
        ' index throws ArgumentOutOfRangeException.
        Dim p = 0
        ' p takes the values 0, 1 and 2, one pass for each column of the three-column span.
        Do Until p > 2
            ' Row 0 is the title row of the result grid. "Resultados finais" is written only after
            ' every merge loop has run, so replacing its cells cannot wipe the text.
            GridRelatorioResult.Rows(0).Cells(p) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(0).Cells(p)
            ' All three cells of row 0 start their span at column 0.
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 2


            ' Row 6 separates the five overall-result rows from the per-segment block. Its text is
            ' set to an empty string further down.
            GridRelatorioResult.Rows(6).Cells(p) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(6).Cells(p)
            loopMerge.LeftColumn = 0

            ' The spacer row spans the same three columns as the title row.
            loopMerge.RightColumn = 2


            ' Row 7 is merged here and receives its title text after the second batch of rows is
            ' added.
            GridRelatorioResult.Rows(7).Cells(p) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(7).Cells(p)
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 2


            ' numeroTrechos + 9 is the same row as the 9 + numeroTrechos used by the loop that
            ' added this batch, and the same row linhafinal is set to later. With 3 segments it is
            ' row 12.
            GridRelatorioResult.Rows(numeroTrechos + 9).Cells(p) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(numeroTrechos + 9).Cells(p)
            loopMerge.LeftColumn = 0

            ' The closing row spans all three columns, like rows 0, 6 and 7.
            loopMerge.RightColumn = 2

            ' p = 3 ends the loop, so column indices stay within 0 to 2.
            p = p + 1
        Loop

        ' Rows 1 to 5 merge only columns 0 and 1 and leave column 2 on its own. The caption goes
        ' in column 0 and the value in column 2, and nothing is written to column 1. Row 3, for
        ' example, shows lblProfFinalTrecho's text across the first two columns and
        ' lblProfFinalTrechoResp's text in the third.
        Dim j = 0
        ' j takes only the values 0 and 1, so column 2 of rows 1 to 5 keeps its ordinary cell and
        ' can show its own value.
        Do Until j > 1
            ' Rows 1 to 5 already exist from the first batch, so these indices are valid for any
            ' count of 1 or more, which adds at least eleven rows.
            GridRelatorioResult.Rows(1).Cells(j) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(1).Cells(j)
            ' Both cells of each of these rows share the span from column 0 to column 1.
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            ' Row 2, like the other rows in this loop, is split into a merged caption area and a
            ' separate value cell.
            GridRelatorioResult.Rows(2).Cells(j) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(2).Cells(j)
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            GridRelatorioResult.Rows(3).Cells(j) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(3).Cells(j)
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            GridRelatorioResult.Rows(4).Cells(j) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(4).Cells(j)
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            ' Row 5 is the last row with this two-column span. Row 6 below was already merged
            ' across all three columns by the previous loop.
            GridRelatorioResult.Rows(5).Cells(j) = New HMergedCell
            loopMerge = GridRelatorioResult.Rows(5).Cells(j)
            loopMerge.LeftColumn = 0

            loopMerge.RightColumn = 1


            ' j = 2 ends the loop, so column 2 is left untouched in every one of rows 1 to 5.
            j = j + 1
        Loop

        ' This second batch of 10 + numeroTrechos rows goes after row 9 + numeroTrechos. Every row
        ' index set above therefore stays valid, and the grid now holds 20 + 2 × numeroTrechos
        ' rows.
        For i = 0 To 9 + numeroTrechos
            ' With 3 segments this batch adds rows 13 to 25, bringing the grid to 26 rows before
            ' the last batch.
            GridRelatorioResult.Rows.Add()
        Next

        ' The captions of the overall results sit in column 0 of rows 1 to 5. Their values are set
        ' further down, in column 2 of the same rows.
        GridRelatorioResult.Item(0, 0).Value() = "Resultados finais"
        ' Value receives the label's string at the moment of the call. If the label changes
        ' afterwards, the grid keeps the old text until this method runs again.
        GridRelatorioResult.Item(0, 1).Value() = lblEnergiaTotal.Text
        GridRelatorioResult.Item(0, 2).Value() = lblEnergiaResidualCanal.Text
        GridRelatorioResult.Item(0, 3).Value() = lblProfFinalTrecho.Text
        GridRelatorioResult.Item(0, 4).Value() = lblVelocidadeFinalCanal.Text
        ' Row 5 is the last caption row and the last row covered by the two-column merge.
        GridRelatorioResult.Item(0, 5).Value() = lblNumeroFroude.Text
        ' Row 6 is the blank merged spacer between the overall block and the per-segment block.
        GridRelatorioResult.Item(0, 6).Value() = ""
        ' Row 7 titles the per-segment block and is merged across all three columns.
        GridRelatorioResult.Item(0, 7).Value() = "Resultados por trecho"

        ' linhafinal is not declared in this method. Here it is set to the closing merged row, 9 +
        ' numeroTrechos, which is 12 with three segments.
        linhafinal = 9 + numeroTrechos
        ' This is the merged closing row created above. It is kept blank, like the spacer rows.
        GridRelatorioResult.Item(0, linhafinal).Value() = ""


        ' These nine rows also go at the end, after the closing row, so no index used in this
        ' method moves. The total becomes 29 + 2 × numeroTrechos rows; with 3 segments that is 35.
        For i = 0 To 8
            ' For i = 0 To 8 runs nine times. With 20 segments the grid ends at 69 rows, numbered
            ' 0 to 68.
            GridRelatorioResult.Rows.Add()
        Next


        ' Row 8 is the header row of the per-segment block. Column 1 gets lblEnergiaTotalTabela
        ' and column 2 gets lblPerdaCargaTabela, lining up with the two values each segment row
        ' puts in columns 1 and 2. Column 0 of row 8 is left empty.
        GridRelatorioResult.Item(1, 8).Value() = lblEnergiaTotalTabela.Text
        ' The overall values go in column 2, on the same rows as their captions:
        ' lblEnergiaTotalResp on row 1, lblEnergiaResidualCanalResp on row 2,
        ' lblProfFinalTrechoResp on row 3, lblVelocidadeFinalCanalResp on row 4 and
        ' lblNumeroFroudeResp on row 5.
        GridRelatorioResult.Item(2, 1).Value() = lblEnergiaTotalResp.Text
        ' These values go in column 2, which the two-column merge of rows 1 to 5 left as an
        ' ordinary cell.
        GridRelatorioResult.Item(2, 2).Value() = lblEnergiaResidualCanalResp.Text
        GridRelatorioResult.Item(2, 3).Value() = lblProfFinalTrechoResp.Text
        GridRelatorioResult.Item(2, 4).Value() = lblVelocidadeFinalCanalResp.Text
        GridRelatorioResult.Item(2, 5).Value() = lblNumeroFroudeResp.Text
        ' Row 8, column 2 heads the per-segment values that each segment row puts in column 2,
        ' from row 9 on.
        GridRelatorioResult.Item(2, 8).Value() = lblPerdaCargaTabela.Text


        ' Each Case k fills segments 01 to k. Segment s goes to GridRelatorioTrechos row s + 1 and
        ' to GridRelatorioResult row s + 8. Segment 05, for example, lands on Trechos row 6 and
        ' Result row 13. Each branch repeats all the segments before it, so a change to how one
        ' segment is shown has to be made in every Case that lists it. Segment 01 appears in all
        ' twenty. A count outside 1 to 20 matches no Case: the grids are still sized and merged
        ' from that count, but no segment row is written.
        Select Case numeroTrechos

            ' One segment: Trechos row 2, with the closing row at 3; Result row 9, with the
            ' closing row at 10.
            Case 1
                ' For one segment: the name goes in column 0, and the segment's Q, B, H, Eres and
                ' Yf labels go in columns 1 to 5, in the order of the header row. The result grid
                ' gets the same name in column 0, with lblResultadoEnergiaTotal01 in column 1 and
                ' lblResultadoPerdaCarga01 in column 2. Only label Text is copied, so each value
                ' appears exactly as the label shows it.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                ' Segment 01 sits on Trechos row 2, the first row after the header, in every Case.
                ' Its value under "Q (m)" is lblVazaoTrecho01's text.
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                ' Segment s uses result row s + 8, so segment 01 uses row 9, the first row after
                ' the header row 8.
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                ' In this branch numeroTrechos + 8 is row 9. The other branches write that same
                ' row as the literal 9, and the caption on the line above already uses 9 directly.
                GridRelatorioResult.Item(1, numeroTrechos + 8).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, numeroTrechos + 8).Value() = lblResultadoPerdaCarga01.Text
                ' ultimaLinha gets 1 + 9 = 10, the same row as linhafinal, which is the merged
                ' closing row of GridRelatorioResult.
                ultimaLinha = numeroTrechos + 9

            ' Two segments: Trechos rows 2 to 3, with the closing row at 4; Result rows 9 to 10,
            ' with the closing row at 11.
            Case 2
                ' With two segments GridRelatorioTrechos holds 5 rows (0 to 4) and
                ' GridRelatorioResult holds 29 + 2 × 2 = 33. The segment 01 block here matches
                ' Case 1, except that the result row is written as the literal 9.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                ' Segment 02 goes to Trechos row 3 (2 + 1) and to result row 10 (2 + 8), read from
                ' the labels ending in 02.
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                ' lblResultadoEnergiaTotal02 sits in column 1 under the lblEnergiaTotalTabela
                ' header on row 8, and the loss label goes in column 2 under lblPerdaCargaTabela.
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                ' ultimaLinha becomes 11, the result grid's closing row for two segments.
                ultimaLinha = numeroTrechos + 9

            ' Three segments: Trechos rows 2 to 4, with the closing row at 5; Result rows 9 to 11,
            ' with the closing row at 12.
            Case 3
                ' Three segments: GridRelatorioTrechos has 6 rows and GridRelatorioResult has 35.
                ' Rows 13 to 34 of the result grid are added but get no value in this method.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                ' Up to this line the branch matches Case 2 line for line. Segment 03 adds Trechos
                ' row 4 (3 + 1) and result row 11 (3 + 8), from the labels ending in 03.
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                ' The result grid repeats the segment name in column 0, so each of rows 9 to 11
                ' can be read without looking at the other grid.
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                ' ultimaLinha becomes 12, equal to linhafinal for three segments.
                ultimaLinha = numeroTrechos + 9


            ' Four segments: Trechos rows 2 to 5, with the closing row at 6; Result rows 9 to 12,
            ' with the closing row at 13.
            Case 4
                ' Four segments: GridRelatorioTrechos has 7 rows and GridRelatorioResult has 37,
                ' numbered 0 to 36. Rows 14 to 36 of the result grid stay empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                ' Segments 01 to 03 here are written exactly as in Case 3, to the same rows, from
                ' the same labels.
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                ' Up to this line the branch matches Case 3 line for line. Segment 04 adds Trechos
                ' row 5 (4 + 1) and result row 12 (4 + 8), from the labels ending in 04.
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                ' ultimaLinha becomes 13, the closing row for four segments.
                ultimaLinha = numeroTrechos + 9


            ' Five segments: Trechos rows 2 to 6, with the closing row at 7; Result rows 9 to 13,
            ' with the closing row at 14.
            Case 5
                ' Five segments: GridRelatorioTrechos has 8 rows and GridRelatorioResult has 39.
                ' Rows 15 to 38 of the result grid receive nothing in this method.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                ' Segment 03 here uses Trechos row 4 and result row 11, as it does in every branch
                ' from Case 3 on.
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                ' Up to this line the branch matches Case 4 line for line. Segment 05 adds Trechos
                ' row 6 (5 + 1) and result row 13 (5 + 8), from the labels ending in 05.
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                ' Result row 13 is the last segment row; row 14 below it is the merged closing
                ' row.
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                ' ultimaLinha becomes 14 for five segments.
                ultimaLinha = numeroTrechos + 9

            ' Six segments: Trechos rows 2 to 7, with the closing row at 8; Result rows 9 to 14,
            ' with the closing row at 15.
            Case 6
                ' Six segments: GridRelatorioTrechos has 9 rows and GridRelatorioResult has 41.
                ' Rows 16 to 40 of the result grid are left empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                ' Segment 04 here uses Trechos row 5 and result row 12, the same rows as in every
                ' branch from Case 4 on.
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                ' Up to this line the branch matches Case 5 line for line. Segment 06 adds Trechos
                ' row 7 (6 + 1) and result row 14 (6 + 8), from the labels ending in 06.
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                ' After this row comes result row 15, the merged closing row for six segments.
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                ' ultimaLinha becomes 15 for six segments.
                ultimaLinha = numeroTrechos + 9

            ' Seven segments: Trechos rows 2 to 8, with the closing row at 9; Result rows 9 to 15,
            ' with the closing row at 16.
            Case 7
                ' Seven segments: GridRelatorioTrechos has 10 rows and GridRelatorioResult has 43.
                ' Rows 17 to 42 of the result grid receive nothing here.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                ' Segment 04 keeps Trechos row 5 and result row 12. A segment's rows depend only
                ' on its own number, never on the Case.
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                ' Up to this line the branch matches Case 6 line for line. Segment 07 adds Trechos
                ' row 8 (7 + 1) and result row 15 (7 + 8), from the labels ending in 07.
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                ' Result row 15 is the last segment row; the closing row 16 follows.
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                ' ultimaLinha becomes 16 for seven segments.
                ultimaLinha = numeroTrechos + 9

            ' Eight segments: Trechos rows 2 to 9, with the closing row at 10; Result rows 9 to
            ' 16, with the closing row at 17.
            Case 8
                ' Eight segments: GridRelatorioTrechos has 11 rows and GridRelatorioResult has 45.
                ' Rows 18 to 44 of the result grid stay empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                ' Segment 05 here uses Trechos row 6 and result row 13, as in every branch from
                ' Case 5 on.
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                ' Up to this line the branch matches Case 7 line for line. Segment 08 adds Trechos
                ' row 9 (8 + 1) and result row 16 (8 + 8), from the labels ending in 08.
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                ' Trechos row 9 and result row 16 are the last segment rows; the closing rows 10
                ' and 17 come right after them.
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                ' ultimaLinha becomes 17 for eight segments.
                ultimaLinha = numeroTrechos + 9

            ' Nine segments: Trechos rows 2 to 10, with the closing row at 11; Result rows 9 to
            ' 17, with the closing row at 18.
            Case 9
                ' Nine segments: GridRelatorioTrechos has 12 rows and GridRelatorioResult has 47.
                ' Rows 19 to 46 of the result grid are left empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                ' Segment 06 here uses Trechos row 7 and result row 14, as in every branch from
                ' Case 6 on.
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                ' Up to this line the branch matches Case 8 line for line. Segment 09 adds Trechos
                ' row 10 (9 + 1) and result row 17 (9 + 8), from the labels ending in 09.
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                ' Result row 17 is the last segment row for nine segments.
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                ' ultimaLinha becomes 18 for nine segments.
                ultimaLinha = numeroTrechos + 9

            ' Ten segments: Trechos rows 2 to 11, with the closing row at 12; Result rows 9 to 18,
            ' with the closing row at 19.
            Case 10
                ' Ten segments: GridRelatorioTrechos has 13 rows and GridRelatorioResult has 49.
                ' Rows 20 to 48 of the result grid receive nothing here.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                ' Segment 07 here uses Trechos row 8 and result row 15, as in every branch from
                ' Case 7 on.
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                ' Up to this line the branch matches Case 9 line for line. Segment 10 adds Trechos
                ' row 11 (10 + 1) and result row 18 (10 + 8), from the labels ending in 10. Its
                ' name, "Trecho 10", keeps the two-digit form used for 01 to 09.
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                ' Result row 18 is the last segment row; row 19 below it is the merged closing
                ' row.
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                ' ultimaLinha becomes 19 for ten segments.
                ultimaLinha = numeroTrechos + 9

            ' Eleven segments: Trechos rows 2 to 12, with the closing row at 13; Result rows 9 to
            ' 19, with the closing row at 20.
            Case 11
                ' Eleven segments: GridRelatorioTrechos has 14 rows and GridRelatorioResult has
                ' 51. Rows 21 to 50 of the result grid stay empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                ' Segment 08 here uses Trechos row 9 and result row 16, as in every branch from
                ' Case 8 on.
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                ' Up to this line the branch matches Case 10 line for line. Segment 11 adds
                ' Trechos row 12 (11 + 1) and result row 19 (11 + 8), from the labels ending in
                ' 11.
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                ' Result row 19 is the last segment row for eleven segments.
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                ' ultimaLinha becomes 20 for eleven segments.
                ultimaLinha = numeroTrechos + 9

            ' Twelve segments: Trechos rows 2 to 13, with the closing row at 14; Result rows 9 to
            ' 20, with the closing row at 21.
            Case 12
                ' Twelve segments: GridRelatorioTrechos has 15 rows and GridRelatorioResult has
                ' 53. Rows 22 to 52 of the result grid are left empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                ' Segment 09 here uses Trechos row 10 and result row 17, as in every branch from
                ' Case 9 on.
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                ' Up to this line the branch matches Case 11 line for line. Segment 12 adds
                ' Trechos row 13 (12 + 1) and result row 20 (12 + 8), from the labels ending in
                ' 12.
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                ' Result row 20 is the last segment row; the closing row 21 follows.
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                ' ultimaLinha becomes 21 for twelve segments.
                ultimaLinha = numeroTrechos + 9

            ' Thirteen segments: Trechos rows 2 to 14, with the closing row at 15; Result rows 9
            ' to 21, with the closing row at 22.
            Case 13
                ' Thirteen segments: GridRelatorioTrechos has 16 rows and GridRelatorioResult has
                ' 55. Rows 23 to 54 of the result grid receive nothing here.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                ' Segment 10 here uses Trechos row 11 and result row 18, as in every branch from
                ' Case 10 on.
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                ' Up to this line the branch matches Case 12 line for line. Segment 13 adds
                ' Trechos row 14 (13 + 1) and result row 21 (13 + 8), from the labels ending in
                ' 13.
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                ' Result row 21 is the last segment row for thirteen segments.
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                ' ultimaLinha becomes 22 for thirteen segments.
                ultimaLinha = numeroTrechos + 9

            ' Fourteen segments: Trechos rows 2 to 15, with the closing row at 16; Result rows 9
            ' to 22, with the closing row at 23.
            Case 14
                ' Fourteen segments: GridRelatorioTrechos has 17 rows and GridRelatorioResult has
                ' 57. Rows 24 to 56 of the result grid stay empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                ' Segment 11 here uses Trechos row 12 and result row 19, as in every branch from
                ' Case 11 on.
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                ' Up to this line the branch matches Case 13 line for line. Segment 14 adds
                ' Trechos row 15 (14 + 1) and result row 22 (14 + 8), from the labels ending in
                ' 14.
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                ' Result row 22 is the last segment row; row 23 below it is the merged closing
                ' row.
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                ' ultimaLinha becomes 23 for fourteen segments.
                ultimaLinha = numeroTrechos + 9

            ' Fifteen segments: Trechos rows 2 to 16, with the closing row at 17; Result rows 9 to
            ' 23, with the closing row at 24.
            Case 15
                ' Fifteen segments: GridRelatorioTrechos has 18 rows and GridRelatorioResult has
                ' 59. Rows 25 to 58 of the result grid are left empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                ' Segment 12 here uses Trechos row 13 and result row 20, as in every branch from
                ' Case 12 on.
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                ' Up to this line the branch matches Case 14 line for line. Segment 15 adds
                ' Trechos row 16 (15 + 1) and result row 23 (15 + 8), from the labels ending in
                ' 15.
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                ' Result row 23 is the last segment row for fifteen segments.
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                ' ultimaLinha becomes 24 for fifteen segments.
                ultimaLinha = numeroTrechos + 9

            ' Sixteen segments: Trechos rows 2 to 17, with the closing row at 18; Result rows 9 to
            ' 24, with the closing row at 25.
            Case 16
                ' Sixteen segments: GridRelatorioTrechos has 19 rows and GridRelatorioResult has
                ' 61. Rows 26 to 60 of the result grid receive nothing here.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                ' Segment 13 here uses Trechos row 14 and result row 21, as in every branch from
                ' Case 13 on.
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                ' Up to this line the branch matches Case 15 line for line. Segment 16 adds
                ' Trechos row 17 (16 + 1) and result row 24 (16 + 8), from the labels ending in
                ' 16.
                GridRelatorioTrechos.Item(0, 17).Value() = "Trecho 16"
                GridRelatorioTrechos.Item(1, 17).Value() = lblVazaoTrecho16.Text
                GridRelatorioTrechos.Item(2, 17).Value() = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos.Item(3, 17).Value() = lblAlturaTrecho16.Text
                GridRelatorioTrechos.Item(4, 17).Value() = lblEnergiaResidualTrecho16.Text
                GridRelatorioTrechos.Item(5, 17).Value() = lblProfFinalTrecho16.Text
                ' Result row 24 is the last segment row; the closing row 25 follows.
                GridRelatorioResult.Item(0, 24).Value() = "Trecho 16"
                GridRelatorioResult.Item(1, 24).Value() = lblResultadoEnergiaTotal16.Text
                GridRelatorioResult.Item(2, 24).Value() = lblResultadoPerdaCarga16.Text
                ' ultimaLinha becomes 25 for sixteen segments.
                ultimaLinha = numeroTrechos + 9

            ' Seventeen segments: Trechos rows 2 to 18, with the closing row at 19; Result rows 9
            ' to 25, with the closing row at 26.
            Case 17
                ' Seventeen segments: GridRelatorioTrechos has 20 rows and GridRelatorioResult has
                ' 63. Rows 27 to 62 of the result grid stay empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                ' Segment 14 here uses Trechos row 15 and result row 22, as in every branch from
                ' Case 14 on.
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                GridRelatorioTrechos.Item(0, 17).Value() = "Trecho 16"
                GridRelatorioTrechos.Item(1, 17).Value() = lblVazaoTrecho16.Text
                GridRelatorioTrechos.Item(2, 17).Value() = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos.Item(3, 17).Value() = lblAlturaTrecho16.Text
                GridRelatorioTrechos.Item(4, 17).Value() = lblEnergiaResidualTrecho16.Text
                GridRelatorioTrechos.Item(5, 17).Value() = lblProfFinalTrecho16.Text
                GridRelatorioResult.Item(0, 24).Value() = "Trecho 16"
                GridRelatorioResult.Item(1, 24).Value() = lblResultadoEnergiaTotal16.Text
                GridRelatorioResult.Item(2, 24).Value() = lblResultadoPerdaCarga16.Text
                ' Up to this line the branch matches Case 16 line for line. Segment 17 adds
                ' Trechos row 18 (17 + 1) and result row 25 (17 + 8), from the labels ending in
                ' 17.
                GridRelatorioTrechos.Item(0, 18).Value() = "Trecho 17"
                GridRelatorioTrechos.Item(1, 18).Value() = lblVazaoTrecho17.Text
                GridRelatorioTrechos.Item(2, 18).Value() = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos.Item(3, 18).Value() = lblAlturaTrecho17.Text
                GridRelatorioTrechos.Item(4, 18).Value() = lblEnergiaResidualTrecho17.Text
                GridRelatorioTrechos.Item(5, 18).Value() = lblProfFinalTrecho17.Text
                ' Result row 25 is the last segment row for seventeen segments.
                GridRelatorioResult.Item(0, 25).Value() = "Trecho 17"
                GridRelatorioResult.Item(1, 25).Value() = lblResultadoEnergiaTotal17.Text
                GridRelatorioResult.Item(2, 25).Value() = lblResultadoPerdaCarga17.Text
                ' ultimaLinha becomes 26 for seventeen segments.
                ultimaLinha = numeroTrechos + 9

            ' Eighteen segments: Trechos rows 2 to 19, with the closing row at 20; Result rows 9
            ' to 26, with the closing row at 27.
            Case 18
                ' Eighteen segments: GridRelatorioTrechos has 21 rows and GridRelatorioResult has
                ' 65. Rows 28 to 64 of the result grid are left empty.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                ' Segment 15 here uses Trechos row 16 and result row 23, as in every branch from
                ' Case 15 on.
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                GridRelatorioTrechos.Item(0, 17).Value() = "Trecho 16"
                GridRelatorioTrechos.Item(1, 17).Value() = lblVazaoTrecho16.Text
                GridRelatorioTrechos.Item(2, 17).Value() = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos.Item(3, 17).Value() = lblAlturaTrecho16.Text
                GridRelatorioTrechos.Item(4, 17).Value() = lblEnergiaResidualTrecho16.Text
                GridRelatorioTrechos.Item(5, 17).Value() = lblProfFinalTrecho16.Text
                GridRelatorioResult.Item(0, 24).Value() = "Trecho 16"
                GridRelatorioResult.Item(1, 24).Value() = lblResultadoEnergiaTotal16.Text
                GridRelatorioResult.Item(2, 24).Value() = lblResultadoPerdaCarga16.Text
                GridRelatorioTrechos.Item(0, 18).Value() = "Trecho 17"
                GridRelatorioTrechos.Item(1, 18).Value() = lblVazaoTrecho17.Text
                GridRelatorioTrechos.Item(2, 18).Value() = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos.Item(3, 18).Value() = lblAlturaTrecho17.Text
                GridRelatorioTrechos.Item(4, 18).Value() = lblEnergiaResidualTrecho17.Text
                GridRelatorioTrechos.Item(5, 18).Value() = lblProfFinalTrecho17.Text
                GridRelatorioResult.Item(0, 25).Value() = "Trecho 17"
                GridRelatorioResult.Item(1, 25).Value() = lblResultadoEnergiaTotal17.Text
                GridRelatorioResult.Item(2, 25).Value() = lblResultadoPerdaCarga17.Text
                ' Up to this line the branch matches Case 17 line for line. Segment 18 adds
                ' Trechos row 19 (18 + 1) and result row 26 (18 + 8), from the labels ending in
                ' 18.
                GridRelatorioTrechos.Item(0, 19).Value() = "Trecho 18"
                GridRelatorioTrechos.Item(1, 19).Value() = lblVazaoTrecho18.Text
                GridRelatorioTrechos.Item(2, 19).Value() = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos.Item(3, 19).Value() = lblAlturaTrecho18.Text
                GridRelatorioTrechos.Item(4, 19).Value() = lblEnergiaResidualTrecho18.Text
                GridRelatorioTrechos.Item(5, 19).Value() = lblProfFinalTrecho18.Text
                ' Result row 26 is the last segment row; row 27 below it is the merged closing
                ' row.
                GridRelatorioResult.Item(0, 26).Value() = "Trecho 18"
                GridRelatorioResult.Item(1, 26).Value() = lblResultadoEnergiaTotal18.Text
                GridRelatorioResult.Item(2, 26).Value() = lblResultadoPerdaCarga18.Text
                ' ultimaLinha becomes 27 for eighteen segments.
                ultimaLinha = numeroTrechos + 9

            ' Nineteen segments: Trechos rows 2 to 20, with the closing row at 21; Result rows 9
            ' to 27, with the closing row at 28.
            Case 19
                ' Nineteen segments: GridRelatorioTrechos has 22 rows and GridRelatorioResult has
                ' 67. Rows 29 to 66 of the result grid receive nothing here.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                ' Segment 16 here uses Trechos row 17 and result row 24, as in every branch from
                ' Case 16 on.
                GridRelatorioTrechos.Item(0, 17).Value() = "Trecho 16"
                GridRelatorioTrechos.Item(1, 17).Value() = lblVazaoTrecho16.Text
                GridRelatorioTrechos.Item(2, 17).Value() = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos.Item(3, 17).Value() = lblAlturaTrecho16.Text
                GridRelatorioTrechos.Item(4, 17).Value() = lblEnergiaResidualTrecho16.Text
                GridRelatorioTrechos.Item(5, 17).Value() = lblProfFinalTrecho16.Text
                GridRelatorioResult.Item(0, 24).Value() = "Trecho 16"
                GridRelatorioResult.Item(1, 24).Value() = lblResultadoEnergiaTotal16.Text
                GridRelatorioResult.Item(2, 24).Value() = lblResultadoPerdaCarga16.Text
                GridRelatorioTrechos.Item(0, 18).Value() = "Trecho 17"
                GridRelatorioTrechos.Item(1, 18).Value() = lblVazaoTrecho17.Text
                GridRelatorioTrechos.Item(2, 18).Value() = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos.Item(3, 18).Value() = lblAlturaTrecho17.Text
                GridRelatorioTrechos.Item(4, 18).Value() = lblEnergiaResidualTrecho17.Text
                GridRelatorioTrechos.Item(5, 18).Value() = lblProfFinalTrecho17.Text
                GridRelatorioResult.Item(0, 25).Value() = "Trecho 17"
                GridRelatorioResult.Item(1, 25).Value() = lblResultadoEnergiaTotal17.Text
                GridRelatorioResult.Item(2, 25).Value() = lblResultadoPerdaCarga17.Text
                GridRelatorioTrechos.Item(0, 19).Value() = "Trecho 18"
                GridRelatorioTrechos.Item(1, 19).Value() = lblVazaoTrecho18.Text
                GridRelatorioTrechos.Item(2, 19).Value() = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos.Item(3, 19).Value() = lblAlturaTrecho18.Text
                GridRelatorioTrechos.Item(4, 19).Value() = lblEnergiaResidualTrecho18.Text
                GridRelatorioTrechos.Item(5, 19).Value() = lblProfFinalTrecho18.Text
                GridRelatorioResult.Item(0, 26).Value() = "Trecho 18"
                GridRelatorioResult.Item(1, 26).Value() = lblResultadoEnergiaTotal18.Text
                GridRelatorioResult.Item(2, 26).Value() = lblResultadoPerdaCarga18.Text
                ' Up to this line the branch matches Case 18 line for line. Segment 19 adds
                ' Trechos row 20 (19 + 1) and result row 27 (19 + 8), from the labels ending in
                ' 19.
                GridRelatorioTrechos.Item(0, 20).Value() = "Trecho 19"
                GridRelatorioTrechos.Item(1, 20).Value() = lblVazaoTrecho19.Text
                GridRelatorioTrechos.Item(2, 20).Value() = lblLarguraInicialTrecho19.Text
                GridRelatorioTrechos.Item(3, 20).Value() = lblAlturaTrecho19.Text
                GridRelatorioTrechos.Item(4, 20).Value() = lblEnergiaResidualTrecho19.Text
                GridRelatorioTrechos.Item(5, 20).Value() = lblProfFinalTrecho19.Text
                ' Result row 27 is the last segment row for nineteen segments.
                GridRelatorioResult.Item(0, 27).Value() = "Trecho 19"
                GridRelatorioResult.Item(1, 27).Value() = lblResultadoEnergiaTotal19.Text
                GridRelatorioResult.Item(2, 27).Value() = lblResultadoPerdaCarga19.Text
                ' ultimaLinha becomes 28 for nineteen segments.
                ultimaLinha = numeroTrechos + 9


            ' Twenty segments is the largest count any Case handles: Trechos rows 2 to 21, with
            ' the closing row at 22; Result rows 9 to 28, with the closing row at 29.
            Case 20
                ' Twenty segments: GridRelatorioTrechos has 23 rows and GridRelatorioResult has
                ' 69, numbered 0 to 68. Rows 30 to 68 of the result grid get no value in this
                ' method.
                GridRelatorioTrechos.Item(0, 2).Value() = "Trecho 01"
                GridRelatorioTrechos.Item(1, 2).Value() = lblVazaoTrecho01.Text
                GridRelatorioTrechos.Item(2, 2).Value() = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos.Item(3, 2).Value() = lblAlturaTrecho01.Text
                GridRelatorioTrechos.Item(4, 2).Value() = lblEnergiaResidualTrecho01.Text
                GridRelatorioTrechos.Item(5, 2).Value() = lblProfFinalTrecho01.Text
                GridRelatorioResult.Item(0, 9).Value() = "Trecho 01"
                GridRelatorioResult.Item(1, 9).Value() = lblResultadoEnergiaTotal01.Text
                GridRelatorioResult.Item(2, 9).Value() = lblResultadoPerdaCarga01.Text
                GridRelatorioTrechos.Item(0, 3).Value() = "Trecho 02"
                GridRelatorioTrechos.Item(1, 3).Value() = lblVazaoTrecho02.Text
                GridRelatorioTrechos.Item(2, 3).Value() = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos.Item(3, 3).Value() = lblAlturaTrecho02.Text
                GridRelatorioTrechos.Item(4, 3).Value() = lblEnergiaResidualTrecho02.Text
                GridRelatorioTrechos.Item(5, 3).Value() = lblProfFinalTrecho02.Text
                GridRelatorioResult.Item(0, 10).Value() = "Trecho 02"
                GridRelatorioResult.Item(1, 10).Value() = lblResultadoEnergiaTotal02.Text
                GridRelatorioResult.Item(2, 10).Value() = lblResultadoPerdaCarga02.Text
                GridRelatorioTrechos.Item(0, 4).Value() = "Trecho 03"
                GridRelatorioTrechos.Item(1, 4).Value() = lblVazaoTrecho03.Text
                GridRelatorioTrechos.Item(2, 4).Value() = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos.Item(3, 4).Value() = lblAlturaTrecho03.Text
                GridRelatorioTrechos.Item(4, 4).Value() = lblEnergiaResidualTrecho03.Text
                GridRelatorioTrechos.Item(5, 4).Value() = lblProfFinalTrecho03.Text
                GridRelatorioResult.Item(0, 11).Value() = "Trecho 03"
                GridRelatorioResult.Item(1, 11).Value() = lblResultadoEnergiaTotal03.Text
                GridRelatorioResult.Item(2, 11).Value() = lblResultadoPerdaCarga03.Text
                GridRelatorioTrechos.Item(0, 5).Value() = "Trecho 04"
                GridRelatorioTrechos.Item(1, 5).Value() = lblVazaoTrecho04.Text
                GridRelatorioTrechos.Item(2, 5).Value() = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos.Item(3, 5).Value() = lblAlturaTrecho04.Text
                GridRelatorioTrechos.Item(4, 5).Value() = lblEnergiaResidualTrecho04.Text
                GridRelatorioTrechos.Item(5, 5).Value() = lblProfFinalTrecho04.Text
                GridRelatorioResult.Item(0, 12).Value() = "Trecho 04"
                GridRelatorioResult.Item(1, 12).Value() = lblResultadoEnergiaTotal04.Text
                GridRelatorioResult.Item(2, 12).Value() = lblResultadoPerdaCarga04.Text
                GridRelatorioTrechos.Item(0, 6).Value() = "Trecho 05"
                GridRelatorioTrechos.Item(1, 6).Value() = lblVazaoTrecho05.Text
                GridRelatorioTrechos.Item(2, 6).Value() = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos.Item(3, 6).Value() = lblAlturaTrecho05.Text
                GridRelatorioTrechos.Item(4, 6).Value() = lblEnergiaResidualTrecho05.Text
                GridRelatorioTrechos.Item(5, 6).Value() = lblProfFinalTrecho05.Text
                GridRelatorioResult.Item(0, 13).Value() = "Trecho 05"
                GridRelatorioResult.Item(1, 13).Value() = lblResultadoEnergiaTotal05.Text
                GridRelatorioResult.Item(2, 13).Value() = lblResultadoPerdaCarga05.Text
                GridRelatorioTrechos.Item(0, 7).Value() = "Trecho 06"
                GridRelatorioTrechos.Item(1, 7).Value() = lblVazaoTrecho06.Text
                GridRelatorioTrechos.Item(2, 7).Value() = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos.Item(3, 7).Value() = lblAlturaTrecho06.Text
                GridRelatorioTrechos.Item(4, 7).Value() = lblEnergiaResidualTrecho06.Text
                GridRelatorioTrechos.Item(5, 7).Value() = lblProfFinalTrecho06.Text
                GridRelatorioResult.Item(0, 14).Value() = "Trecho 06"
                GridRelatorioResult.Item(1, 14).Value() = lblResultadoEnergiaTotal06.Text
                GridRelatorioResult.Item(2, 14).Value() = lblResultadoPerdaCarga06.Text
                GridRelatorioTrechos.Item(0, 8).Value() = "Trecho 07"
                GridRelatorioTrechos.Item(1, 8).Value() = lblVazaoTrecho07.Text
                GridRelatorioTrechos.Item(2, 8).Value() = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos.Item(3, 8).Value() = lblAlturaTrecho07.Text
                GridRelatorioTrechos.Item(4, 8).Value() = lblEnergiaResidualTrecho07.Text
                GridRelatorioTrechos.Item(5, 8).Value() = lblProfFinalTrecho07.Text
                GridRelatorioResult.Item(0, 15).Value() = "Trecho 07"
                GridRelatorioResult.Item(1, 15).Value() = lblResultadoEnergiaTotal07.Text
                GridRelatorioResult.Item(2, 15).Value() = lblResultadoPerdaCarga07.Text
                GridRelatorioTrechos.Item(0, 9).Value() = "Trecho 08"
                GridRelatorioTrechos.Item(1, 9).Value() = lblVazaoTrecho08.Text
                GridRelatorioTrechos.Item(2, 9).Value() = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos.Item(3, 9).Value() = lblAlturaTrecho08.Text
                GridRelatorioTrechos.Item(4, 9).Value() = lblEnergiaResidualTrecho08.Text
                GridRelatorioTrechos.Item(5, 9).Value() = lblProfFinalTrecho08.Text
                GridRelatorioResult.Item(0, 16).Value() = "Trecho 08"
                GridRelatorioResult.Item(1, 16).Value() = lblResultadoEnergiaTotal08.Text
                GridRelatorioResult.Item(2, 16).Value() = lblResultadoPerdaCarga08.Text
                GridRelatorioTrechos.Item(0, 10).Value() = "Trecho 09"
                GridRelatorioTrechos.Item(1, 10).Value() = lblVazaoTrecho09.Text
                GridRelatorioTrechos.Item(2, 10).Value() = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos.Item(3, 10).Value() = lblAlturaTrecho09.Text
                GridRelatorioTrechos.Item(4, 10).Value() = lblEnergiaResidualTrecho09.Text
                GridRelatorioTrechos.Item(5, 10).Value() = lblProfFinalTrecho09.Text
                GridRelatorioResult.Item(0, 17).Value() = "Trecho 09"
                GridRelatorioResult.Item(1, 17).Value() = lblResultadoEnergiaTotal09.Text
                GridRelatorioResult.Item(2, 17).Value() = lblResultadoPerdaCarga09.Text
                GridRelatorioTrechos.Item(0, 11).Value() = "Trecho 10"
                GridRelatorioTrechos.Item(1, 11).Value() = lblVazaoTrecho10.Text
                GridRelatorioTrechos.Item(2, 11).Value() = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos.Item(3, 11).Value() = lblAlturaTrecho10.Text
                GridRelatorioTrechos.Item(4, 11).Value() = lblEnergiaResidualTrecho10.Text
                GridRelatorioTrechos.Item(5, 11).Value() = lblProfFinalTrecho10.Text
                GridRelatorioResult.Item(0, 18).Value() = "Trecho 10"
                GridRelatorioResult.Item(1, 18).Value() = lblResultadoEnergiaTotal10.Text
                GridRelatorioResult.Item(2, 18).Value() = lblResultadoPerdaCarga10.Text
                GridRelatorioTrechos.Item(0, 12).Value() = "Trecho 11"
                GridRelatorioTrechos.Item(1, 12).Value() = lblVazaoTrecho11.Text
                GridRelatorioTrechos.Item(2, 12).Value() = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos.Item(3, 12).Value() = lblAlturaTrecho11.Text
                GridRelatorioTrechos.Item(4, 12).Value() = lblEnergiaResidualTrecho11.Text
                GridRelatorioTrechos.Item(5, 12).Value() = lblProfFinalTrecho11.Text
                GridRelatorioResult.Item(0, 19).Value() = "Trecho 11"
                GridRelatorioResult.Item(1, 19).Value() = lblResultadoEnergiaTotal11.Text
                GridRelatorioResult.Item(2, 19).Value() = lblResultadoPerdaCarga11.Text
                GridRelatorioTrechos.Item(0, 13).Value() = "Trecho 12"
                GridRelatorioTrechos.Item(1, 13).Value() = lblVazaoTrecho12.Text
                GridRelatorioTrechos.Item(2, 13).Value() = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos.Item(3, 13).Value() = lblAlturaTrecho12.Text
                GridRelatorioTrechos.Item(4, 13).Value() = lblEnergiaResidualTrecho12.Text
                GridRelatorioTrechos.Item(5, 13).Value() = lblProfFinalTrecho12.Text
                GridRelatorioResult.Item(0, 20).Value() = "Trecho 12"
                GridRelatorioResult.Item(1, 20).Value() = lblResultadoEnergiaTotal12.Text
                GridRelatorioResult.Item(2, 20).Value() = lblResultadoPerdaCarga12.Text
                GridRelatorioTrechos.Item(0, 14).Value() = "Trecho 13"
                GridRelatorioTrechos.Item(1, 14).Value() = lblVazaoTrecho13.Text
                GridRelatorioTrechos.Item(2, 14).Value() = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos.Item(3, 14).Value() = lblAlturaTrecho13.Text
                GridRelatorioTrechos.Item(4, 14).Value() = lblEnergiaResidualTrecho13.Text
                GridRelatorioTrechos.Item(5, 14).Value() = lblProfFinalTrecho13.Text
                GridRelatorioResult.Item(0, 21).Value() = "Trecho 13"
                GridRelatorioResult.Item(1, 21).Value() = lblResultadoEnergiaTotal13.Text
                GridRelatorioResult.Item(2, 21).Value() = lblResultadoPerdaCarga13.Text
                GridRelatorioTrechos.Item(0, 15).Value() = "Trecho 14"
                GridRelatorioTrechos.Item(1, 15).Value() = lblVazaoTrecho14.Text
                GridRelatorioTrechos.Item(2, 15).Value() = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos.Item(3, 15).Value() = lblAlturaTrecho14.Text
                GridRelatorioTrechos.Item(4, 15).Value() = lblEnergiaResidualTrecho14.Text
                GridRelatorioTrechos.Item(5, 15).Value() = lblProfFinalTrecho14.Text
                GridRelatorioResult.Item(0, 22).Value() = "Trecho 14"
                GridRelatorioResult.Item(1, 22).Value() = lblResultadoEnergiaTotal14.Text
                GridRelatorioResult.Item(2, 22).Value() = lblResultadoPerdaCarga14.Text
                GridRelatorioTrechos.Item(0, 16).Value() = "Trecho 15"
                GridRelatorioTrechos.Item(1, 16).Value() = lblVazaoTrecho15.Text
                GridRelatorioTrechos.Item(2, 16).Value() = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos.Item(3, 16).Value() = lblAlturaTrecho15.Text
                GridRelatorioTrechos.Item(4, 16).Value() = lblEnergiaResidualTrecho15.Text
                GridRelatorioTrechos.Item(5, 16).Value() = lblProfFinalTrecho15.Text
                GridRelatorioResult.Item(0, 23).Value() = "Trecho 15"
                GridRelatorioResult.Item(1, 23).Value() = lblResultadoEnergiaTotal15.Text
                GridRelatorioResult.Item(2, 23).Value() = lblResultadoPerdaCarga15.Text
                GridRelatorioTrechos.Item(0, 17).Value() = "Trecho 16"
                GridRelatorioTrechos.Item(1, 17).Value() = lblVazaoTrecho16.Text
                GridRelatorioTrechos.Item(2, 17).Value() = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos.Item(3, 17).Value() = lblAlturaTrecho16.Text
                GridRelatorioTrechos.Item(4, 17).Value() = lblEnergiaResidualTrecho16.Text
                GridRelatorioTrechos.Item(5, 17).Value() = lblProfFinalTrecho16.Text
                GridRelatorioResult.Item(0, 24).Value() = "Trecho 16"
                GridRelatorioResult.Item(1, 24).Value() = lblResultadoEnergiaTotal16.Text
                GridRelatorioResult.Item(2, 24).Value() = lblResultadoPerdaCarga16.Text
                ' Segment 17 here uses Trechos row 18 and result row 25, as in every branch from
                ' Case 17 on.
                GridRelatorioTrechos.Item(0, 18).Value() = "Trecho 17"
                GridRelatorioTrechos.Item(1, 18).Value() = lblVazaoTrecho17.Text
                GridRelatorioTrechos.Item(2, 18).Value() = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos.Item(3, 18).Value() = lblAlturaTrecho17.Text
                GridRelatorioTrechos.Item(4, 18).Value() = lblEnergiaResidualTrecho17.Text
                GridRelatorioTrechos.Item(5, 18).Value() = lblProfFinalTrecho17.Text
                GridRelatorioResult.Item(0, 25).Value() = "Trecho 17"
                GridRelatorioResult.Item(1, 25).Value() = lblResultadoEnergiaTotal17.Text
                GridRelatorioResult.Item(2, 25).Value() = lblResultadoPerdaCarga17.Text
                GridRelatorioTrechos.Item(0, 19).Value() = "Trecho 18"
                GridRelatorioTrechos.Item(1, 19).Value() = lblVazaoTrecho18.Text
                GridRelatorioTrechos.Item(2, 19).Value() = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos.Item(3, 19).Value() = lblAlturaTrecho18.Text
                GridRelatorioTrechos.Item(4, 19).Value() = lblEnergiaResidualTrecho18.Text
                GridRelatorioTrechos.Item(5, 19).Value() = lblProfFinalTrecho18.Text
                GridRelatorioResult.Item(0, 26).Value() = "Trecho 18"
                GridRelatorioResult.Item(1, 26).Value() = lblResultadoEnergiaTotal18.Text
                GridRelatorioResult.Item(2, 26).Value() = lblResultadoPerdaCarga18.Text
                ' Segment 19 here uses Trechos row 20 and result row 27, the same rows it has in
                ' Case 19.
                GridRelatorioTrechos.Item(0, 20).Value() = "Trecho 19"
                GridRelatorioTrechos.Item(1, 20).Value() = lblVazaoTrecho19.Text
                GridRelatorioTrechos.Item(2, 20).Value() = lblLarguraInicialTrecho19.Text
                GridRelatorioTrechos.Item(3, 20).Value() = lblAlturaTrecho19.Text
                GridRelatorioTrechos.Item(4, 20).Value() = lblEnergiaResidualTrecho19.Text
                GridRelatorioTrechos.Item(5, 20).Value() = lblProfFinalTrecho19.Text
                GridRelatorioResult.Item(0, 27).Value() = "Trecho 19"
                GridRelatorioResult.Item(1, 27).Value() = lblResultadoEnergiaTotal19.Text
                GridRelatorioResult.Item(2, 27).Value() = lblResultadoPerdaCarga19.Text
                ' Segment 20 is the last segment this method writes in either grid.
                GridRelatorioTrechos.Item(0, 21).Value() = "Trecho 20"
                ' Up to the line above, the branch matches Case 19 line for line. Segment 20 adds
                ' Trechos row 21 (20 + 1), just above the closing row 22.
                GridRelatorioTrechos.Item(1, 21).Value() = lblVazaoTrecho20.Text
                GridRelatorioTrechos.Item(2, 21).Value() = lblLarguraInicialTrecho20.Text
                GridRelatorioTrechos.Item(3, 21).Value() = lblAlturaTrecho20.Text
                GridRelatorioTrechos.Item(4, 21).Value() = lblEnergiaResidualTrecho20.Text
                GridRelatorioTrechos.Item(5, 21).Value() = lblProfFinalTrecho20.Text
                ' Result row 28 is 20 + 8, the row just above the merged closing row 29.
                GridRelatorioResult.Item(0, 28).Value() = "Trecho 20"
                GridRelatorioResult.Item(1, 28).Value() = lblResultadoEnergiaTotal20.Text
                GridRelatorioResult.Item(2, 28).Value() = lblResultadoPerdaCarga20.Text
                ' ultimaLinha becomes 29, the largest value any branch gives it, matching
                ' linhafinal for twenty segments.
                ultimaLinha = numeroTrechos + 9


        End Select

    End Sub


End Class
