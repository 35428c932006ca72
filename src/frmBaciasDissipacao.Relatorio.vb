' Shows and reports the results of a dissipation-basin calculation on this form.
' Impressao_de_resultados_bacias writes the computed values into result labels, choosing which
' label gets which argument from the basin type. Relatório_Bacias then copies the input text boxes
' and those result labels into a two-column grid, and exportarExcel copies the same labels into a
' new Excel worksheet, so both must run after the labels are filled. Tab changes are gated: the
' results tab opens only when the three inputs are filled and cmdOk is enabled. Timer1 enables
' cmdOk when the progress bar is full, and cmdOk then moves to tab 1.
Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters are untyped ByRef, so each arrives as Object and is converted to text when
    ''' assigned to a label. Which label receives an argument depends on the type. For example,
    ''' resp17 goes to w3 for Tipo I, to h3 for Tipo II and to LIII for Tipo III.
    ''' </summary>
    Public Sub Impressao_de_resultados_bacias(ByRef resp1, ByRef resp2, ByRef resp3, ByRef resp4, ByRef resp5, ByRef resp6, ByRef resp7, ByRef resp8, ByRef resp9, ByRef resp10, ByRef resp11, _
            ByRef resp12, ByRef resp13, ByRef resp14, ByRef resp15, ByRef resp16, ByRef resp17, ByRef resp18)
        'Apresenta os resultados
        Tipo_bacia = resp1
        ' The type is matched as an exact string against the four cases. A value matching none of
        ' them leaves every label with its previous text.
        Select Case Tipo_bacia
            Case "USBR Tipo I"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                ' In all four cases resp1 to resp5 fill the same five labels, and resp18 always
                ' holds the exit velocity.
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespw3_bacias.Text = resp17

            Case "USBR Tipo II"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                ' Tipo II also fills the geometry labels A to h3.
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp9
                lblRespw1_bacias.Text = resp10
                lblRespw3_bacias.Text = resp11
                lblRespS1_bacias.Text = resp12
                lblRespS3_bacias.Text = resp13
                lblResph1_bacias.Text = resp14
                lblResph3_bacias.Text = resp17

            ' Tipo III maps resp6 to resp17 in order and is the only case that fills h4, D and
            ' LIII.
            Case "USBR Tipo III"

                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp8
                lblRespw1_bacias.Text = resp9
                lblRespw3_bacias.Text = resp10
                lblRespS1_bacias.Text = resp11
                lblRespS3_bacias.Text = resp12
                lblResph1_bacias.Text = resp13
                lblResph3_bacias.Text = resp14
                lblResph4_bacias.Text = resp15
                lblRespD_bacias.Text = resp16
                lblRespLIII_bacias.Text = resp17

            ' Tipo IV fills A to S1 in the same order as Tipo III. The h1, h3, h4, D and LIII
            ' labels are not written, so they keep text from any earlier calculation.
            Case "USBR Tipo IV"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp8
                lblRespw1_bacias.Text = resp9
                lblRespw3_bacias.Text = resp10
                lblRespS1_bacias.Text = resp11

        End Select
    End Sub

    ''' <summary>
    ''' Builds a 15-row report in which column 0 holds captions and column 1 holds values. Row 0 is
    ''' the input header and rows 1 to 3 are the inputs. Row 4 is a blank spacer, row 5 is the
    ''' results header and rows 6 to 14 are the results. Values are read from labels and text boxes,
    ''' so the report shows whatever Impressao_de_resultados_bacias last wrote.
    ''' </summary>
    Public Sub Relatório_Bacias() 'Gera um relatório dos dados de entrada de resultados para a tela do SisCCOH
        ' Styling is reapplied on every call, before the rows are rebuilt.
        configuraDataGrid(GridRelatorioDados)

        ' Reused to set the column span of each merged cell after it is placed in the row.
        Dim CrgRange As HMergedCell

        'Remove todas as linhas existentes
        GridRelatorioDados.Rows.Clear()
        ' Clearing and re-adding exactly 15 rows guarantees that indices 0 to 14 exist for the
        ' writes below.
        For j As Integer = 0 To 14
            GridRelatorioDados.Rows.Add()
        Next

        'Caption
        For j As Integer = 0 To 1
            ' Both cells of the row are replaced with merged cells spanning columns 0 to 1, so the
            ' caption stretches across the full width.
            GridRelatorioDados.Rows(0).Cells(j) = New HMergedCell
            CrgRange = GridRelatorioDados.Rows(0).Cells(j)
            CrgRange.LeftColumn = 0       'Primeira coluna
            CrgRange.RightColumn = 1       'Última coluna
        Next
        ' Item takes the column first, then the row. Item(0, 5) is column 0 of row 5.
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"

        GridRelatorioDados.Item(0, 1).Value = "Vazão (m³/s)"
        GridRelatorioDados.Item(0, 2).Value = "Largura a montante (m)"
        GridRelatorioDados.Item(0, 3).Value = "Profundidade montante D1 (m)"

        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        GridRelatorioDados.Item(1, 1).Value = txtVazao_Bacias.Text
        GridRelatorioDados.Item(1, 2).Value = txtLargura_bacias.Text
        GridRelatorioDados.Item(1, 3).Value = txtY1_bacias.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Saltar uma linha
        For j As Integer = 0 To 1
            GridRelatorioDados.Rows(4).Cells(j) = New HMergedCell
            CrgRange = GridRelatorioDados.Rows(4).Cells(j)
            CrgRange.LeftColumn = 0       'Primeira coluna
            CrgRange.RightColumn = 1       'Última coluna

        Next
        ' The spacer row gets a few spaces of text and so shows as an empty line.
        GridRelatorioDados.Item(0, 4).Value = "   "

        'Caption
        For j As Integer = 0 To 1
            GridRelatorioDados.Rows(5).Cells(j) = New HMergedCell
            CrgRange = GridRelatorioDados.Rows(5).Cells(j)
            CrgRange.LeftColumn = 0       'Primeira coluna
            CrgRange.RightColumn = 1       'Última coluna

        Next
        GridRelatorioDados.Item(0, 5).Value = "Resultados"


        ' Captions come from the form's own label texts, so changing a label's text also changes
        ' the report.
        GridRelatorioDados.Item(0, 6).Value = lblTipo_bacias.Text
        GridRelatorioDados.Item(0, 7).Value = lblFroude_bacias.Text
        GridRelatorioDados.Item(0, 8).Value = lblVelocidadeEntrada.Text
        GridRelatorioDados.Item(0, 9).Value = lblY2_bacias.Text
        GridRelatorioDados.Item(0, 10).Value = lblL_bacias.Text
        GridRelatorioDados.Item(0, 11).Value = lblBordaLivre.Text
        GridRelatorioDados.Item(0, 12).Value = lblAlturaParede.Text
        GridRelatorioDados.Item(0, 13).Value = lblEnergia_bacias.Text
        GridRelatorioDados.Item(0, 14).Value = lblVelocidade_saida_bacias.Text

        GridRelatorioDados.Item(1, 6).Value = lblResp_Tipo_bacias.Text
        GridRelatorioDados.Item(1, 7).Value = lblResp_Froude_bacias.Text
        GridRelatorioDados.Item(1, 8).Value = lblVelocidadeEntradaResp.Text
        GridRelatorioDados.Item(1, 9).Value = lblResp_Y2_bacias.Text
        GridRelatorioDados.Item(1, 10).Value = lblResp_lL_bacias.Text
        GridRelatorioDados.Item(1, 11).Value = lblBordaLivreResp.Text
        GridRelatorioDados.Item(1, 12).Value = lblAlturaParedeResp.Text
        GridRelatorioDados.Item(1, 13).Value = lblResp_Energia_bacias.Text
        GridRelatorioDados.Item(1, 14).Value = lblRespVelocidade_saida_bacias.Text

    End Sub

    ''' <summary>
    ''' The selection colors match the normal colors, so clicking a cell shows no highlight.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As System.Windows.Forms.DataGridView)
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

    Private Sub Salvar_como_Bacias()

    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    Private Sub exportarExcel()

        Dim resExportar As DialogResult
        ' Only Yes exports. No leaves the method without doing anything.
        resExportar = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resExportar = Windows.Forms.DialogResult.Yes Then
            ' Starts Excel through COM interop and makes it visible, so the user sees and saves
            ' the new workbook.
            Dim oExcel As New Microsoft.Office.Interop.Excel.Application
            oExcel.Application.Visible = True
            Dim oBooks As Microsoft.Office.Interop.Excel.Workbook = oExcel.Workbooks.Add
            ' Excel collections and cells are 1-based, so Sheets(1) is the first sheet and
            ' Cells(row, column) starts at 1.
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = CType(oBooks.Sheets(1), Microsoft.Office.Interop.Excel.Worksheet)
            oSheet.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            oSheet.Cells(2, 1) = "                                                    Bacias de Dissipação                                          "
            ' Rows merged across columns 1 to 7 with no text act as blank separators.
            oSheet.Range(oSheet.Cells(3, 1), oSheet.Cells(3, 7)).Merge()
            oSheet.Cells(4, 1) = "                                                 Dados de Entrada                                                       "
            ' Input captions go in column 1, merged across columns 1 to 6, and their values go in
            ' column 7.
            oSheet.Cells(5, 1) = lblVazao_Bacias.Text
            oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge()
            oSheet.Cells(6, 1) = lblLargura_montante_bacias.Text
            oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge()
            oSheet.Cells(7, 1) = lblY1_bacias.Text
            oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge()
            oSheet.Cells(5, 7) = txtVazao_Bacias.Text
            oSheet.Cells(6, 7) = txtLargura_bacias.Text
            oSheet.Cells(7, 7) = txtY1_bacias.Text
            oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 7)).Merge()
            oSheet.Cells(9, 1) = "                                                      Resultados                                                                 "
            oSheet.Cells(10, 1) = "Tipo de Bacia"
            ' The basin type is written to column 6 and its caption merge covers only columns 1 to
            ' 5. Every other result uses columns 1 to 6 for the caption and 7 for the value.
            oSheet.Cells(10, 6) = lblResp_Tipo_bacias.Text
            oSheet.Range(oSheet.Cells(10, 1), oSheet.Cells(10, 5)).Merge()
            oSheet.Cells(11, 1) = "Número de Froude à montante"
            oSheet.Cells(11, 7) = lblResp_Froude_bacias.Text
            oSheet.Range(oSheet.Cells(11, 1), oSheet.Cells(11, 6)).Merge()
            oSheet.Cells(12, 1) = "Velocidade de entrada (m/s)"
            oSheet.Cells(12, 7) = lblVelocidadeEntradaResp.Text
            oSheet.Range(oSheet.Cells(12, 1), oSheet.Cells(12, 6)).Merge()
            ' Row 13 is left empty between the entry velocity and D2.
            oSheet.Cells(14, 1) = "Profundidade jusante D2 (m)"
            oSheet.Cells(14, 7) = lblResp_Y2_bacias.Text
            oSheet.Range(oSheet.Cells(14, 1), oSheet.Cells(14, 6)).Merge()
            oSheet.Cells(15, 1) = "Comprimento da bacia (m)"
            oSheet.Cells(15, 7) = lblResp_lL_bacias.Text
            oSheet.Range(oSheet.Cells(15, 1), oSheet.Cells(15, 6)).Merge()
            oSheet.Cells(16, 1) = "Borda livre calculada (m)"
            oSheet.Cells(16, 7) = lblBordaLivreResp.Text
            oSheet.Range(oSheet.Cells(16, 1), oSheet.Cells(16, 6)).Merge()
            oSheet.Cells(17, 1) = "Altura de referência da parede (m)"
            oSheet.Cells(17, 7) = lblAlturaParedeResp.Text
            oSheet.Range(oSheet.Cells(17, 1), oSheet.Cells(17, 6)).Merge()
            oSheet.Cells(18, 1) = "Energia dissipada (m)"
            oSheet.Cells(18, 7) = lblResp_Energia_bacias.Text
            oSheet.Range(oSheet.Cells(18, 1), oSheet.Cells(18, 6)).Merge()
            oSheet.Cells(19, 1) = "Velocidade de saída (m/s)"
            oSheet.Cells(19, 7) = lblRespVelocidade_saida_bacias.Text
            oSheet.Range(oSheet.Cells(19, 1), oSheet.Cells(19, 6)).Merge()
            oSheet.Range(oSheet.Cells(20, 1), oSheet.Cells(20, 7)).Merge()
            oSheet.Range(oSheet.Cells(21, 1), oSheet.Cells(21, 7)).Merge()

            ' Dropping the references does not close Excel, which stays open with the filled
            ' sheet.
            oSheet = Nothing
            oBooks = Nothing
            oExcel = Nothing
        Else

        End If
    End Sub

    Private Sub SSTabBacias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabBacias.SelectedIndexChanged
        Static Rows As Short = SSTabBacias.SelectedIndex
        ' Or evaluates all three tests. If any input box is empty, the user is sent back to tab 0.
        If txtVazao_Bacias.Text = "" Or txtLargura_bacias.Text = "" Or txtY1_bacias.Text = "" Then
            ' Setting SelectedIndex to 0 raises this event again. The check against 0 stops that
            ' second call from showing the message twice.
            If SSTabBacias.SelectedIndex <> 0 Then
                SSTabBacias.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Else
            ' Inputs are filled but cmdOk is still disabled, meaning the progress bar has not
            ' finished. Leaving tab 0 is blocked until it does.
            If cmdOk.Enabled = False Then
                If SSTabBacias.SelectedIndex <> 0 Then
                    SSTabBacias.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Changing the tab raises SSTabBacias_SelectedIndexChanged. That handler allows the change
        ' only while all three inputs are filled, because cmdOk is already enabled here.
        Me.SSTabBacias.SelectedIndex = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value grows by 5 per tick. With a Maximum of 100 and a start at 0, cmdOk is enabled
        ' after 20 ticks.
        Me.ProgressBar1.Value += 5
        ' The timer stops only when Value equals Maximum exactly.
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdBLHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBLHelp.Click
        ' Shows the bibliographic reference for the design method in an information box.
        MessageBox.Show("USBR - United States Departament of the Interior-Bureau of Reclamation. Design of Small Dams. 2nd edition, Washington: Bureau of Reclamation, 1987. 859 p.", "Referência", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub txtVazao_Bacias_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVazao_Bacias.TextChanged

    End Sub

End Class
