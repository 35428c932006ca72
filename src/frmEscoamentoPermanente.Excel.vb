' Copies the steady-flow form's current input and result texts into a new Excel worksheet, and
' handles the OK button and the progress timer. The export lays out rows from fixed numbers, but
' how many rows it writes depends on optcs_FUniversal: when checked, it adds one input row and two
' more result rows, and every later block moves down. The method copies whatever text the labels
' and text boxes hold when it runs, so results appear in the sheet only if the form is already
' showing them. The timer fills the progress bar and then enables cmdOk, whose click moves the
' form to its second tab.
Partial Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

#Region "exportarExcel()"
    'Esta rotina exporta os dados de entrada e os resultados para o Excel

    Private Sub exportarExcel()

        Dim exportado As Boolean = True

        Dim resp As DialogResult

        ' The workbook is built only when the user answers Yes; answering No leaves Excel
        ' untouched and ends the method.
        resp = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resp = Windows.Forms.DialogResult.Yes Then

            ' Starts a new Excel instance and makes it visible, so the user sees the sheet as it
            ' is filled; nothing here saves or closes the workbook, which is left open for the
            ' user.
            Dim xlobjeto As New Microsoft.Office.Interop.Excel.Application()
            xlobjeto.Application.Visible = True
            Dim xllivro As Microsoft.Office.Interop.Excel.Workbook = xlobjeto.Workbooks.Add
            ' Sheets(1) is the first sheet of the new workbook, and every write below goes to it.
            Dim xlplanilha As Microsoft.Office.Interop.Excel.Worksheet = xllivro.Sheets(1)

            ' Rows 1, 2 and 4 hold title texts and row 3 is a blank spacer merged across columns 1
            ' to 7, the width the whole report uses.
            xlplanilha.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            xlplanilha.Cells(2, 1) = "                                              Escoamentos Permanentes                                              "
            xlplanilha.Range(xlplanilha.Cells(3, 1), xlplanilha.Cells(3, 7)).Merge() 'mescla ou agrupa as células
            xlplanilha.Cells(4, 1) = "                                                       Dados de Entrada                                                    "

            '-----------------------------------------------------------------------------
            'Dados fornecidos para o cálculo
            '-----------------------------------------------------------------------------

            Select Case optcs_FUniversal.Checked
                ' Each input row keeps one layout: the caption in column 1, merged through column
                ' 6, and the value in column 7. With the option unchecked, three inputs fill rows
                ' 5 to 7, row 8 is a spacer and row 9 holds the results header.
                Case False
                    xlplanilha.Cells(5, 1) = lblcs_variável1.Text
                    xlplanilha.Range(xlplanilha.Cells(5, 1), xlplanilha.Cells(5, 6)).Merge()
                    xlplanilha.Cells(5, 7) = txtcs_variável1.Text

                    xlplanilha.Cells(6, 1) = lblcs_variável2.Text
                    xlplanilha.Range(xlplanilha.Cells(6, 1), xlplanilha.Cells(6, 6)).Merge()
                    xlplanilha.Cells(6, 7) = txtcs_variável2.Text

                    xlplanilha.Cells(7, 1) = lblcs_variável3.Text
                    xlplanilha.Range(xlplanilha.Cells(7, 1), xlplanilha.Cells(7, 6)).Merge()
                    xlplanilha.Cells(7, 7) = txtcs_variável3.Text

                    xlplanilha.Range(xlplanilha.Cells(8, 1), xlplanilha.Cells(8, 7)).Merge()
                    xlplanilha.Cells(9, 1) = "                                                             Resultados                                                       "

                ' With the option checked, a fourth input goes in row 8, which moves the spacer to
                ' row 9 and the header to row 10; every result row below shifts down by one.
                Case True
                    xlplanilha.Cells(5, 1) = lblcs_variável1.Text
                    xlplanilha.Range(xlplanilha.Cells(5, 1), xlplanilha.Cells(5, 6)).Merge()
                    xlplanilha.Cells(5, 7) = txtcs_variável1.Text

                    xlplanilha.Cells(6, 1) = lblcs_variável2.Text
                    xlplanilha.Range(xlplanilha.Cells(6, 1), xlplanilha.Cells(6, 6)).Merge()
                    xlplanilha.Cells(6, 7) = txtcs_variável2.Text

                    xlplanilha.Cells(7, 1) = lblcs_variável3.Text
                    xlplanilha.Range(xlplanilha.Cells(7, 1), xlplanilha.Cells(7, 6)).Merge()
                    xlplanilha.Cells(7, 7) = txtcs_variável3.Text

                    xlplanilha.Cells(8, 1) = lblcs_variável4.Text
                    xlplanilha.Range(xlplanilha.Cells(8, 1), xlplanilha.Cells(8, 6)).Merge()
                    xlplanilha.Cells(8, 7) = txtcs_variável4.Text

                    xlplanilha.Range(xlplanilha.Cells(9, 1), xlplanilha.Cells(9, 7)).Merge()
                    xlplanilha.Cells(10, 1) = "                                                             Resultados                                                       "

            End Select
            '-----------------------------------------------------------------------------

            '-----------------------------------------------------------------------------
            'Resultados dos cálculos  
            '-----------------------------------------------------------------------------

            Select Case optcs_FUniversal.Checked
                ' Here the results start at row 10, right after the header. The first row splits
                ' its columns differently: the caption is merged over columns 1 to 5 and the value
                ' over 6 to 7. Result pairs 5 and 8 are not written, so six rows fill 10 to 15.
                Case False
                    xlplanilha.Cells(10, 1) = lblcs_resultados1.Text
                    xlplanilha.Range(xlplanilha.Cells(10, 1), xlplanilha.Cells(10, 5)).Merge()
                    xlplanilha.Cells(10, 6) = lblcs_resultados11.Text
                    xlplanilha.Range(xlplanilha.Cells(10, 6), xlplanilha.Cells(10, 7)).Merge()
                    xlplanilha.Cells(11, 1) = lblcs_resultados2.Text
                    xlplanilha.Range(xlplanilha.Cells(11, 1), xlplanilha.Cells(11, 6)).Merge()
                    xlplanilha.Cells(11, 7) = lblcs_resultados22.Text
                    xlplanilha.Cells(12, 1) = lblcs_resultados3.Text
                    xlplanilha.Range(xlplanilha.Cells(12, 1), xlplanilha.Cells(12, 6)).Merge()
                    xlplanilha.Cells(12, 7) = lblcs_resultados33.Text
                    xlplanilha.Cells(13, 1) = lblcs_resultados4.Text
                    xlplanilha.Range(xlplanilha.Cells(13, 1), xlplanilha.Cells(13, 6)).Merge()
                    xlplanilha.Cells(13, 7) = lblcs_resultados44.Text
                    xlplanilha.Cells(14, 1) = lblcs_resultados6.Text
                    xlplanilha.Range(xlplanilha.Cells(14, 1), xlplanilha.Cells(14, 6)).Merge()
                    xlplanilha.Cells(14, 7) = lblcs_resultados66.Text
                    xlplanilha.Cells(15, 1) = lblcs_resultados7.Text
                    xlplanilha.Range(xlplanilha.Cells(15, 1), xlplanilha.Cells(15, 6)).Merge()
                    xlplanilha.Cells(15, 7) = lblcs_resultados77.Text

                ' All eight result pairs are written here, one per row from 11 to 18, each with
                ' the caption in columns 1 to 6 and the value in column 7.
                Case True
                    xlplanilha.Cells(11, 1) = lblcs_resultados1.Text
                    xlplanilha.Range(xlplanilha.Cells(11, 1), xlplanilha.Cells(11, 6)).Merge()
                    xlplanilha.Cells(11, 7) = lblcs_resultados11.Text

                    xlplanilha.Cells(12, 1) = lblcs_resultados2.Text
                    xlplanilha.Range(xlplanilha.Cells(12, 1), xlplanilha.Cells(12, 6)).Merge()
                    xlplanilha.Cells(12, 7) = lblcs_resultados22.Text

                    xlplanilha.Cells(13, 1) = lblcs_resultados3.Text
                    xlplanilha.Range(xlplanilha.Cells(13, 1), xlplanilha.Cells(13, 6)).Merge()
                    xlplanilha.Cells(13, 7) = lblcs_resultados33.Text

                    xlplanilha.Cells(14, 1) = lblcs_resultados4.Text
                    xlplanilha.Range(xlplanilha.Cells(14, 1), xlplanilha.Cells(14, 6)).Merge()
                    xlplanilha.Cells(14, 7) = lblcs_resultados44.Text

                    xlplanilha.Cells(15, 1) = lblcs_resultados5.Text
                    xlplanilha.Range(xlplanilha.Cells(15, 1), xlplanilha.Cells(15, 6)).Merge()
                    xlplanilha.Cells(15, 7) = lblcs_resultados55.Text

                    xlplanilha.Cells(16, 1) = lblcs_resultados6.Text
                    xlplanilha.Range(xlplanilha.Cells(16, 1), xlplanilha.Cells(16, 6)).Merge()
                    xlplanilha.Cells(16, 7) = lblcs_resultados66.Text

                    xlplanilha.Cells(17, 1) = lblcs_resultados7.Text
                    xlplanilha.Range(xlplanilha.Cells(17, 1), xlplanilha.Cells(17, 6)).Merge()
                    xlplanilha.Cells(17, 7) = lblcs_resultados77.Text

                    xlplanilha.Cells(18, 1) = lblcs_resultados8.Text
                    xlplanilha.Range(xlplanilha.Cells(18, 1), xlplanilha.Cells(18, 6)).Merge()
                    xlplanilha.Cells(18, 7) = lblcs_resultados88.Text

            End Select
            'Para qualquer metodo

            If (lblcs_Hf3.Text <> "" Or Not IsNothing(lblcs_Hf3.Text)) Then
                Select Case optcs_FUniversal.Checked
                    ' Unchecked layout: the last result is in row 15, so the head-loss rows are 16
                    ' and 17, followed by two merged blank rows, 18 and 19.
                    Case False
                        xlplanilha.Cells(16, 1) = lblcs_Hf1.Text
                        xlplanilha.Range(xlplanilha.Cells(16, 1), xlplanilha.Cells(16, 6)).Merge()
                        xlplanilha.Cells(16, 7) = txtcs_Hf.Text

                        ' This caption is a fixed text, while the value next to it comes from
                        ' lblcs_Hf3.
                        xlplanilha.Cells(17, 1) = "Perda de Carga"
                        xlplanilha.Range(xlplanilha.Cells(17, 1), xlplanilha.Cells(17, 6)).Merge()
                        xlplanilha.Cells(17, 7) = lblcs_Hf3.Text
                        xlplanilha.Range(xlplanilha.Cells(18, 1), xlplanilha.Cells(18, 7)).Merge()
                        xlplanilha.Range(xlplanilha.Cells(19, 1), xlplanilha.Cells(19, 7)).Merge()

                    ' Checked layout: the last result is in row 18, so the same block moves to
                    ' rows 19 and 20, with blank rows 21 and 22.
                    Case True
                        xlplanilha.Cells(19, 1) = lblcs_Hf1.Text
                        xlplanilha.Range(xlplanilha.Cells(19, 1), xlplanilha.Cells(19, 6)).Merge()
                        xlplanilha.Cells(19, 7) = txtcs_Hf.Text

                        xlplanilha.Cells(20, 1) = "Perda de Carga"
                        xlplanilha.Range(xlplanilha.Cells(20, 1), xlplanilha.Cells(20, 6)).Merge()
                        xlplanilha.Cells(20, 7) = lblcs_Hf3.Text
                        xlplanilha.Range(xlplanilha.Cells(21, 1), xlplanilha.Cells(21, 7)).Merge()
                        xlplanilha.Range(xlplanilha.Cells(22, 1), xlplanilha.Cells(22, 7)).Merge()

                End Select
            End If

            ' These assignments only clear this method's variables; the Excel window and its
            ' workbook stay open.
            xlplanilha = Nothing
            xllivro = Nothing
            xlobjeto = Nothing

        Else

        End If

    End Sub

#End Region

#Region "Botão OK"
    'Este botão ok1 se conecta com o botão de cálculo da abba Dados Iniciais
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Tab indexes count from zero, so 1 selects the second tab page.
        SSTabcs.SelectedIndex = 1

    End Sub
#End Region

#Region "Temporizador para a barra de progresso"
    ''' <summary>
    ''' Each tick adds 5 to the bar. For example, with Minimum 0 and Maximum 100, the bar reaches
    ''' the end on the twentieth tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Me.ProgressBar1.Value += 5
        If Me.ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Stopping the timer here ends the increments once the bar is full, and this is the
            ' only place in this code that enables cmdOk.
            Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub
#End Region

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub
End Class
