' Filters keystrokes in two numeric text boxes and builds a two-column report grid from the form's
' input boxes and result labels, which is then handed to an export routine. The key handlers
' rewrite or blank characters before the text box receives them, and stop Timer1, zero
' ProgressBar1 and disable cmdOk on most keystrokes. relatorioCurvas clears GridRelatorioDados and
' reads numeroFroude from its text box. The field controleSecao and numeroFroude together decide
' which rows it adds and where each label/value pair lands. Column 0 holds captions and column 1
' holds values, both copied as text at call time. cmdExcel passes the grid, in whatever state it
' is in, to Exportar_relatorio.
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    Private Sub txtRaioEixo_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRaioEixo.KeyPress
        ' A typed '.' is turned into ',' so either key enters the same decimal separator, and the
        ' single-comma test below only has to look for one character.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns 0 when the text has no comma, so a second comma is blanked. Because this
        ' branch skips the Else part, a rejected duplicate comma leaves Timer1, ProgressBar1 and
        ' cmdOk as they were.
        If eventArgs.KeyChar = ","c And InStr(txtRaioEixo.Text, ",") <> 0 Then
            eventArgs.KeyChar = Nothing
        Else
            ' Only digits, backspace (Chr(8)) and the comma survive, and every other key becomes
            ' Nothing, the default Char value. VB's And/Or evaluate both sides here, which is
            ' harmless because each operand is a plain comparison.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Nothing
            ' This runs for every key reaching the Else branch, including ones just blanked above,
            ' so editing the input stops Timer1, resets the bar to 0 and disables cmdOk. Nothing
            ' in these handlers turns them back on.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub


    Private Sub txtInclinacao_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInclinacao.KeyPress
        ' Same filtering and reset rules as the txtRaioEixo handler, applied to txtInclinacao. A
        ' change to one handler's rules has to be repeated in the other to keep both boxes
        ' consistent.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtInclinacao.Text, ",") <> 0 Then
            eventArgs.KeyChar = Nothing
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Nothing
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    'Configura dataGrid
    Sub configuraDataGrid(dataGrid As DataGridView)
        ' Selection colours equal the normal colours, so a selected cell looks like every other
        ' cell and the grid reads as a static report.
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With

        ' Header text is one point larger than the 11-point body font set above.
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the whole report on each call, using DataGridView.Item(column, row), so Item(0, n)
    ''' is a caption and Item(1, n) its value. Every row must be added with Rows.Add before it is
    ''' indexed, because indexing a row that does not exist throws.
    ''' </summary>
    Private Sub relatorioCurvas()
        ' The style is reapplied and the rows cleared first, so repeated calls replace the report
        ' instead of appending to it.
        configuraDataGrid(GridRelatorioDados)
        GridRelatorioDados.Rows.Clear()
        ' CDbl follows the current culture and throws on empty or non-numeric text. Since the rows
        ' were already cleared, a failure here leaves the grid empty.
        numeroFroude = CDbl(txtNumeroFroude.Text)


        ' Row 0 becomes a title spanning both columns. Each of its two cells is replaced by an
        ' HMergedCell with the same LeftColumn 0 and RightColumn 1 span, and only column 0
        ' receives the text.
        GridRelatorioDados.Rows.Add()
        For i As Integer = 0 To 1
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            With CType(GridRelatorioDados.Rows(0).Cells(i), HMergedCell)
                .LeftColumn = 0
                .RightColumn = 1
            End With
        Next
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        ' Only the values 1 and 2 are handled; any other value leaves just the title row. Case 2
        ' has two more input rows, so every later row index is shifted by 2 relative to case 1.
        Select Case controleSecao
            Case 1
                ' Adds nine rows, so indexes 0 to 9 exist for the input block and the headings
                ' that follow.
                For i As Integer = 0 To 8
                    GridRelatorioDados.Rows.Add()
                Next
                ' The row 1 caption is fixed text, while rows 2 to 5 copy their captions from the
                ' form's labels.
                GridRelatorioDados.Item(0, 1).Value = "Profundidade Normal - Ynormal (m)"
                GridRelatorioDados.Item(0, 2).Value = lblVelocidade.Text
                GridRelatorioDados.Item(0, 3).Value = lblNumeroFroude.Text
                GridRelatorioDados.Item(0, 4).Value = lblLarguraCanal.Text
                GridRelatorioDados.Item(0, 5).Value = lblRaioEixo.Text
                GridRelatorioDados.Item(1, 1).Value = txtYnormal.Text
                GridRelatorioDados.Item(1, 2).Value = txtVelocidade.Text
                GridRelatorioDados.Item(1, 3).Value = txtNumeroFroude.Text
                GridRelatorioDados.Item(1, 4).Value = txtLarguraCanal.Text
                GridRelatorioDados.Item(1, 5).Value = txtRaioEixo.Text

                ' Rows 6, 7 and 8 are merged across both columns: a blank spacer, the "Resultados"
                ' heading and the height sub-heading.
                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(6).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 6).Value = ""

                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(7).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(7).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 7).Value = "Resultados"


                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(8).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(8).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 8).Value = "Altura da Sobrelevação"

                ' Below 1 only the four height rows are shown. From 1 upward the points and length
                ' blocks are added as well. Example: numeroFroude 0.8 gives 1 + 9 + 4 = 14 rows
                ' filled up to index 12, and 1.5 gives 1 + 9 + 22 = 32 rows filled up to index 26.
                If numeroFroude < 1 Then
                    For i As Integer = 0 To 3
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 9).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 10).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 11).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 12).Value = lblLarguraText.Text
                    GridRelatorioDados.Item(1, 9).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 10).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lblLarguraResp.Text
                ElseIf numeroFroude >= 1 Then
                    For i As Integer = 0 To 21
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 9).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 10).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 11).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 12).Value = lblLarguraText.Text
                    GridRelatorioDados.Item(1, 9).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 10).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lblLarguraResp.Text


                    ' Rows 13 and 14 are merged as a spacer and the points heading, followed by
                    ' four caption/value rows at 15 to 18.
                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(13).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(13).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    GridRelatorioDados.Item(0, 13).Value = ""

                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(14).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(14).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next

                    GridRelatorioDados.Item(0, 14).Value = "Pontos de Sobrelevação"
                    GridRelatorioDados.Item(0, 15).Value = lblAnguloPontoText.Text
                    GridRelatorioDados.Item(0, 16).Value = lblAnguloOnda2Text.Text
                    GridRelatorioDados.Item(0, 17).Value = lblDistanciaCDText.Text
                    GridRelatorioDados.Item(0, 18).Value = lblDistanciaFGText.Text
                    GridRelatorioDados.Item(1, 15).Value = lblAnguloPontoResp.Text
                    GridRelatorioDados.Item(1, 16).Value = lblAnguloOnda2Resp.Text
                    GridRelatorioDados.Item(1, 17).Value = lblDistanciaCDResp.Text
                    GridRelatorioDados.Item(1, 18).Value = lblDistanciaFGResp.Text


                    ' Rows 19 and 20 are merged as a spacer and the length heading, followed by
                    ' six rows at 21 to 26 for the top width, wave angle and the L, 2L, 3L and 5L
                    ' values.
                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(19).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(19).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    GridRelatorioDados.Item(0, 19).Value = ""

                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(20).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(20).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    GridRelatorioDados.Item(0, 20).Value = "Comprimento da Sobrelevação"
                    GridRelatorioDados.Item(0, 21).Value = lbllarguraTopoText.Text
                    GridRelatorioDados.Item(0, 22).Value = lblAnguloOndaText.Text
                    GridRelatorioDados.Item(0, 23).Value = lblLText.Text
                    GridRelatorioDados.Item(0, 24).Value = lbl2LText.Text
                    GridRelatorioDados.Item(0, 25).Value = lbl3LText.Text
                    GridRelatorioDados.Item(0, 26).Value = lbl5LText.Text
                    GridRelatorioDados.Item(1, 21).Value = lbllarguraTopoResp.Text
                    GridRelatorioDados.Item(1, 22).Value = lblAnguloOndaResp.Text
                    GridRelatorioDados.Item(1, 23).Value = lblLResp.Text
                    GridRelatorioDados.Item(1, 24).Value = lbl2LResp.Text
                    GridRelatorioDados.Item(1, 25).Value = lbl3LResp.Text
                    GridRelatorioDados.Item(1, 26).Value = lbl5LResp.Text

                End If

            ' Adds eleven rows (indexes 0 to 11), because the input block here runs through row 7
            ' with the two extra entries for inclination and smaller base.
            Case 2
                For i As Integer = 0 To 10
                    GridRelatorioDados.Rows.Add()
                Next
                GridRelatorioDados.Item(0, 1).Value = "Profundidade Normal - Ynormal (m)"
                GridRelatorioDados.Item(0, 2).Value = lblVelocidade.Text
                GridRelatorioDados.Item(0, 3).Value = lblNumeroFroude.Text
                GridRelatorioDados.Item(0, 4).Value = lblLarguraCanal.Text
                GridRelatorioDados.Item(0, 5).Value = lblRaioEixo.Text
                GridRelatorioDados.Item(0, 6).Value = lblInclinacao.Text
                GridRelatorioDados.Item(0, 7).Value = lblBaseMenor.Text
                GridRelatorioDados.Item(1, 1).Value = txtYnormal.Text
                GridRelatorioDados.Item(1, 2).Value = txtVelocidade.Text
                GridRelatorioDados.Item(1, 3).Value = txtNumeroFroude.Text
                GridRelatorioDados.Item(1, 4).Value = txtLarguraCanal.Text
                GridRelatorioDados.Item(1, 5).Value = txtRaioEixo.Text
                GridRelatorioDados.Item(1, 6).Value = txtInclinacao.Text
                GridRelatorioDados.Item(1, 7).Value = txtBaseMenor.Text

                ' Rows 8, 9 and 10 are merged as a spacer, the "Resultados" heading and the height
                ' sub-heading, two rows later than in case 1.
                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(8).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(8).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 8).Value = ""

                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(9).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(9).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 9).Value = "Resultados"


                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(10).Cells(i) = New HMergedCell
                    With CType(GridRelatorioDados.Rows(10).Cells(i), HMergedCell)
                        .LeftColumn = 0
                        .RightColumn = 1
                    End With
                Next
                GridRelatorioDados.Item(0, 10).Value = "Altura da Sobrelevação"

                ' Example: numeroFroude 0.8 gives 1 + 11 + 4 = 16 rows filled up to index 14, and
                ' 1.5 gives 1 + 11 + 18 = 30 rows filled up to index 22. This case has no "Pontos
                ' de Sobrelevação" block, so the length block follows the height rows directly.
                If numeroFroude < 1 Then
                    For i As Integer = 0 To 3
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 11).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 12).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 13).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 14).Value = lblLarguraText.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 13).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 14).Value = lblLarguraResp.Text
                ElseIf numeroFroude >= 1 Then
                    For i As Integer = 0 To 17
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 11).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 12).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 13).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 14).Value = lblLarguraText.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 13).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 14).Value = lblLarguraResp.Text

                    ' Rows 15 and 16 are merged as a spacer and the length heading, followed by
                    ' the same six caption/value pairs as case 1, at 17 to 22.
                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(15).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(15).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    GridRelatorioDados.Item(0, 15).Value = ""

                    For i As Integer = 0 To 1
                        GridRelatorioDados.Rows(16).Cells(i) = New HMergedCell
                        With CType(GridRelatorioDados.Rows(16).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    GridRelatorioDados.Item(0, 16).Value = "Comprimento da Sobrelevação"
                    GridRelatorioDados.Item(0, 17).Value = lbllarguraTopoText.Text
                    GridRelatorioDados.Item(0, 18).Value = lblAnguloOndaText.Text
                    GridRelatorioDados.Item(0, 19).Value = lblLText.Text
                    GridRelatorioDados.Item(0, 20).Value = lbl2LText.Text
                    GridRelatorioDados.Item(0, 21).Value = lbl3LText.Text
                    GridRelatorioDados.Item(0, 22).Value = lbl5LText.Text
                    GridRelatorioDados.Item(1, 17).Value = lbllarguraTopoResp.Text
                    GridRelatorioDados.Item(1, 18).Value = lblAnguloOndaResp.Text
                    GridRelatorioDados.Item(1, 19).Value = lblLResp.Text
                    GridRelatorioDados.Item(1, 20).Value = lbl2LResp.Text
                    GridRelatorioDados.Item(1, 21).Value = lbl3LResp.Text
                    GridRelatorioDados.Item(1, 22).Value = lbl5LResp.Text

                End If

        End Select

    End Sub

    ''' <summary>
    ''' The button only delegates, so the export can be reached through exportarExcel without a
    ''' click.
    ''' </summary>
    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    Private Sub exportarExcel()
        ' Passes the grid as it currently stands together with a fixed title. Within this code the
        ' grid is filled only by relatorioCurvas, so its rows reflect the last time that method
        ' ran.
        Exportar_relatorio(GridRelatorioDados, "Singularidades - Curvas em Canais")
    End Sub
End Class
