' Fills the report grid GridRelatorioDados with a two-column text snapshot of the form: column 0
' holds captions and column 1 holds the matching values, copied from the Text of the form's labels
' and text boxes. Relatório_bueiros rebuilds the grid on every call, then picks one of several
' fixed row layouts from the shared form state opcao_tipo, opcao_condição and
' Funcionamento_bueiro. That state and the result labels must already hold their final text,
' because nothing is recomputed here. Every layout is an input block, two coefficient rows when
' opcao_condição is 1, a blank full-width row, a full-width "Resultados" heading and a results
' block.
Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the report for the current form state. Cells are addressed through the DataGridView
    ''' indexer as (columnIndex, rowIndex), so GridRelatorioDados(0, 3) is the caption cell of row 3
    ''' and GridRelatorioDados(1, 3) is its value cell. Text is copied at call time, so the report
    ''' shows what the controls display at that moment. Later edits to the form do not reach the
    ''' grid until this method runs again.
    ''' </summary>
    Public Sub Relatório_bueiros()
        ' The grid is set up first and then emptied, so rows, values and merged cells left by an
        ' earlier call with a different layout are removed. Without the clear, the 20 rows added
        ' below would be appended after the old ones, and the fixed row indices would point at
        ' stale content.
        configuraDataGrid(GridRelatorioDados)
        GridRelatorioDados.Rows.Clear()

        ' Twenty rows, indices 0 to 19, are the most any branch uses. The opcao_tipo 4 to 6,
        ' opcao_condição 1 layout writes its last result into row 19: 1 header + 8 inputs + 2
        ' coefficients + 1 blank + 1 heading + 7 results = 20 rows. Writing to a row index above
        ' 19 would throw, so the count must grow if a layout gets longer.
        For i As Integer = 0 To 19
            GridRelatorioDados.Rows.Add()
        Next

        Dim n As Integer
        Dim cellResultados As HMergedCell

        ' Both cells of row 0 are replaced by HMergedCell objects whose LeftColumn and RightColumn
        ' are 0 and 1, so the heading row is declared to span both columns. Each cell of a merged
        ' row gets the same bounds. The text is then written only into the column 0 cell.
        For n = 0 To 1
            GridRelatorioDados.Rows(0).Cells(n) = New HMergedCell()
            cellResultados = GridRelatorioDados.Rows(0).Cells(n)
            cellResultados.LeftColumn = 0
            cellResultados.RightColumn = 1
        Next
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        ' Only opcao_tipo values 1 to 6 and opcao_condição values 1 and 2 are handled. Any other
        ' combination leaves the grid with just the "Dados de Entrada" heading and 19 blank rows,
        ' and no error is raised.
        Select Case opcao_tipo
            Case 1, 2, 3
                ' Condition 1 is the only layout with the two coefficient rows placed between the
                ' inputs and the results.
                Select Case opcao_condição
                    Case 1
                        ' Captions come from label controls and values from text boxes with the
                        ' same index, so lbbueiroN and txtbueiroN always share row N in this
                        ' block.
                        GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                        GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                        GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                        GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                        GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                        GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                        GridRelatorioDados(0, 7).Value = lbbueiro7.Text

                        GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                        GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                        GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                        GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                        GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                        GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                        GridRelatorioDados(1, 7).Value = txtbueiro7.Text

                        ' Fixed captions are used here because the coefficients have no caption
                        ' labels. The values are taken directly from the coefficient text boxes.
                        GridRelatorioDados(0, 8).Value = "Coeficiente de entrada"
                        GridRelatorioDados(0, 9).Value = "Coeficiente de saída"

                        GridRelatorioDados(1, 8).Value = txtCoef_entrada.Text
                        GridRelatorioDados(1, 9).Value = txtCoef_saida.Text


                        ' Row 10 is a blank separator spanning both columns, placed right after
                        ' the last coefficient row, 9. The empty string clears any caption text in
                        ' the merged cell.
                        For n = 0 To 1
                            GridRelatorioDados.Rows(10).Cells(n) = New HMergedCell()
                            cellResultados = GridRelatorioDados.Rows(10).Cells(n)
                            cellResultados.LeftColumn = 0
                            cellResultados.RightColumn = 1
                        Next
                        GridRelatorioDados(0, 10).Value = ""

                        ' Row 11 carries the full-width results heading. Its index is one past the
                        ' separator, so moving or adding input rows means shifting rows 10 and 11
                        ' and every results row below them.
                        For n = 0 To 1
                            GridRelatorioDados.Rows(11).Cells(n) = New HMergedCell()
                            cellResultados = GridRelatorioDados.Rows(11).Cells(n)
                            cellResultados.LeftColumn = 0
                            cellResultados.RightColumn = 1
                        Next
                        GridRelatorioDados(0, 11).Value = "Resultados"

                        ' Five results fill rows 12 to 16. Rows 17 to 19 stay empty in this
                        ' layout, because the grid always has 20 rows.
                        GridRelatorioDados(0, 12).Value = lblResultado1_bueiro.Text
                        GridRelatorioDados(0, 13).Value = lblResultado2_bueiro.Text
                        GridRelatorioDados(0, 14).Value = lblResultado3_bueiro.Text
                        GridRelatorioDados(0, 15).Value = lblResultado4_bueiro.Text
                        GridRelatorioDados(0, 16).Value = lblResultado5_bueiro.Text

                        ' Result values come from the lblResposta labels with the same number as
                        ' the caption label in the same row. For example, lblResposta3_bueiro goes
                        ' to row 14 beside lblResultado3_bueiro.
                        GridRelatorioDados(1, 12).Value = lblResposta1_bueiro.Text
                        GridRelatorioDados(1, 13).Value = lblResposta2_bueiro.Text
                        GridRelatorioDados(1, 14).Value = lblResposta3_bueiro.Text
                        GridRelatorioDados(1, 15).Value = lblResposta4_bueiro.Text
                        GridRelatorioDados(1, 16).Value = lblResposta5_bueiro.Text

                    ' Under condition 2 the layout depends on the text of Funcionamento_bueiro.
                    ' Only the exact values "Canal" and "Orifício" write anything past the
                    ' heading; any other text leaves rows 1 to 19 blank.
                    Case 2
                        Select Case Funcionamento_bueiro
                            ' Six inputs occupy rows 1 to 6, and no coefficient rows are written
                            ' in this layout.
                            Case "Canal"
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text

                                ' With six inputs, the separator moves up to row 7 and the heading
                                ' to row 8. Both positions are derived as the last input row plus
                                ' one and plus two.
                                For n = 0 To 1
                                    GridRelatorioDados.Rows(7).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(7).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 7).Value = ""

                                For n = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(8).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 8).Value = "Resultados"

                                ' Seven results fill rows 9 to 15, from 9 + (result number − 1).
                                ' Rows 16 to 19 are left empty.
                                GridRelatorioDados(0, 9).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 10).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado7_bueiro.Text

                                GridRelatorioDados(1, 9).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 10).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta7_bueiro.Text
                            ' Same input block, separator and heading rows as "Canal", but only
                            ' six results are written.
                            Case "Orifício"
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text

                                For n = 0 To 1
                                    GridRelatorioDados.Rows(7).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(7).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 7).Value = ""

                                For n = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(8).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 8).Value = "Resultados"

                                ' Results 1 to 6 go to rows 9 to 14. lblResultado7_bueiro and
                                ' lblResposta7_bueiro are not read in this branch, so rows 15 to
                                ' 19 stay empty.
                                GridRelatorioDados(0, 9).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 10).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado6_bueiro.Text

                                GridRelatorioDados(1, 9).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 10).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta6_bueiro.Text
                        End Select
                End Select
            ' Types 4 to 6 use the same structure as types 1 to 3 with one more input row, so
            ' every row after the input block shifts down by one.
            Case 4, 5, 6
                Select Case opcao_condição
                    Case 1
                        ' Eight inputs occupy rows 1 to 8. This is the longest input block, and it
                        ' pushes the last result row to the end of the grid.
                        GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                        GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                        GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                        GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                        GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                        GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                        GridRelatorioDados(0, 7).Value = lbbueiro7.Text
                        GridRelatorioDados(0, 8).Value = lbbueiro8.Text

                        GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                        GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                        GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                        GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                        GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                        GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                        GridRelatorioDados(1, 7).Value = txtbueiro7.Text
                        GridRelatorioDados(1, 8).Value = txtbueiro8.Text

                        ' The coefficients follow the eight inputs in rows 9 and 10, one row lower
                        ' than in the types 1 to 3 layout.
                        GridRelatorioDados(0, 9).Value = "Coeficiente de entrada"
                        GridRelatorioDados(0, 10).Value = "Coeficiente de saída"

                        GridRelatorioDados(1, 9).Value = txtCoef_entrada.Text
                        GridRelatorioDados(1, 10).Value = txtCoef_saida.Text


                        ' Separator row 11 spans both columns. It sits directly after coefficient
                        ' row 10.
                        For n = 0 To 1
                            GridRelatorioDados.Rows(11).Cells(n) = New HMergedCell()
                            cellResultados = GridRelatorioDados.Rows(11).Cells(n)
                            cellResultados.LeftColumn = 0
                            cellResultados.RightColumn = 1
                        Next
                        GridRelatorioDados(0, 11).Value = ""

                        ' Heading row 12 spans both columns. It is followed directly by the
                        ' results block.
                        For n = 0 To 1
                            GridRelatorioDados.Rows(12).Cells(n) = New HMergedCell()
                            cellResultados = GridRelatorioDados.Rows(12).Cells(n)
                            cellResultados.LeftColumn = 0
                            cellResultados.RightColumn = 1
                        Next
                        GridRelatorioDados(0, 12).Value = "Resultados"

                        ' Seven results fill rows 13 to 19, so row 19, the last of the 20 rows
                        ' added at the start, is used. Any extra row in this layout would need a
                        ' larger row count.
                        GridRelatorioDados(0, 13).Value = lblResultado1_bueiro.Text
                        GridRelatorioDados(0, 14).Value = lblResultado2_bueiro.Text
                        GridRelatorioDados(0, 15).Value = lblResultado3_bueiro.Text
                        GridRelatorioDados(0, 16).Value = lblResultado4_bueiro.Text
                        GridRelatorioDados(0, 17).Value = lblResultado5_bueiro.Text
                        GridRelatorioDados(0, 18).Value = lblResultado6_bueiro.Text
                        GridRelatorioDados(0, 19).Value = lblResultado7_bueiro.Text

                        GridRelatorioDados(1, 13).Value = lblResposta1_bueiro.Text
                        GridRelatorioDados(1, 14).Value = lblResposta2_bueiro.Text
                        GridRelatorioDados(1, 15).Value = lblResposta3_bueiro.Text
                        GridRelatorioDados(1, 16).Value = lblResposta4_bueiro.Text
                        GridRelatorioDados(1, 17).Value = lblResposta5_bueiro.Text
                        GridRelatorioDados(1, 18).Value = lblResposta6_bueiro.Text
                        GridRelatorioDados(1, 19).Value = lblResposta7_bueiro.Text
                    ' As in types 1 to 3, condition 2 branches on Funcionamento_bueiro, and text
                    ' other than "Canal" or "Orifício" leaves only the main heading.
                    Case 2
                        Select Case Funcionamento_bueiro
                            Case "Canal"
                                ' Same layout as the orifice branch below: seven inputs, blank row
                                ' 8, header row 9, results 1 to 7 in rows 10 to 16.
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                                GridRelatorioDados(0, 7).Value = lbbueiro7.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                                GridRelatorioDados(1, 7).Value = txtbueiro7.Text

                                ' Seven inputs end at row 7, so the separator is row 8 and the
                                ' heading row 9.
                                For n = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(8).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 8).Value = ""

                                For n = 0 To 1
                                    GridRelatorioDados.Rows(9).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(9).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 9).Value = "Resultados"

                                GridRelatorioDados(0, 10).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 16).Value = lblResultado7_bueiro.Text

                                ' Values pair with captions row by row. lblRespostaN_bueiro sits
                                ' in row 9 + N next to lblResultadoN_bueiro.
                                GridRelatorioDados(1, 10).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 16).Value = lblResposta7_bueiro.Text

                            ' For types 4 to 6 this branch writes exactly the same cells as
                            ' "Canal", including the seventh result. This differs from types 1 to
                            ' 3, where the orifice layout stops at six results.
                            Case "Orifício"
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                                GridRelatorioDados(0, 7).Value = lbbueiro7.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                                GridRelatorioDados(1, 7).Value = txtbueiro7.Text

                                ' The separator and heading rows are 8 and 9 here, matching the
                                ' seven-input block above.
                                For n = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(8).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 8).Value = ""

                                For n = 0 To 1
                                    GridRelatorioDados.Rows(9).Cells(n) = New HMergedCell()
                                    cellResultados = GridRelatorioDados.Rows(9).Cells(n)
                                    cellResultados.LeftColumn = 0
                                    cellResultados.RightColumn = 1
                                Next
                                GridRelatorioDados(0, 9).Value = "Resultados"

                                ' Results 1 to 7 go to rows 10 to 16. Rows 17 to 19 remain empty.
                                GridRelatorioDados(0, 10).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 16).Value = lblResultado7_bueiro.Text

                                GridRelatorioDados(1, 10).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 16).Value = lblResposta7_bueiro.Text
                        End Select
                End Select

        End Select
    End Sub

    Private Sub Salvar_como_bueiro()

    End Sub
End Class
