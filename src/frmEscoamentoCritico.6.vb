Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "exportarExcel()"
    'Esta rotina exporta o relatório (dados de entrada e resultados) para o Excel

    Private Sub exportarExcel()

        Dim resp As DialogResult
        Dim i, linha As Integer

        resp = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If resp = Windows.Forms.DialogResult.Yes Then

            Dim xlobjeto As New Microsoft.Office.Interop.Excel.Application()
            xlobjeto.Application.Visible = True
            Dim xllivro As Microsoft.Office.Interop.Excel.Workbook = xlobjeto.Workbooks.Add
            Dim xlplanilha As Microsoft.Office.Interop.Excel.Worksheet = xllivro.Sheets(1)

            xlplanilha.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            xlplanilha.Cells(2, 1) = "                                        Escoamentos Livres - Regime Crítico"
            xlplanilha.Range(xlplanilha.Cells(3, 1), xlplanilha.Cells(3, 7)).Merge()

            ' The rows follow the report grid: its merged rows ("Dados de Entrada", the blank row
            ' and "Resultados") span A:G, the others hold the caption in A:F and the value in G.
            For i = 0 To GridRelatorioDados.Rows.Count - 1
                linha = i + 4
                If TypeOf GridRelatorioDados.Rows(i).Cells(0) Is HMergedCell Then
                    xlplanilha.Cells(linha, 1) = GridRelatorioDados(0, i).Value
                    xlplanilha.Range(xlplanilha.Cells(linha, 1), xlplanilha.Cells(linha, 7)).Merge()
                Else
                    xlplanilha.Cells(linha, 1) = GridRelatorioDados(0, i).Value
                    xlplanilha.Range(xlplanilha.Cells(linha, 1), xlplanilha.Cells(linha, 6)).Merge()
                    xlplanilha.Cells(linha, 7) = GridRelatorioDados(1, i).Value
                End If
            Next i

            xlplanilha = Nothing
            xllivro = Nothing
            xlobjeto = Nothing

        End If

    End Sub

#End Region

#Region "Botão OK"
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Index 1 is the results tab.
        SSTabcr.SelectedIndex = 1
    End Sub
#End Region

#Region "Temporizador para a barra de progresso"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rotina_de_erros starts the bar at 0 of 100, so 20 ticks of 5 reach the maximum exactly.
        Me.ProgressBar1.Value += 5
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub
#End Region

End Class
