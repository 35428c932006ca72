Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

#Region "exportarExcel()"
    'Esta rotina exporta o relatório (dados de entrada, resultados e quantitativos) para o Excel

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
            xlplanilha.Cells(2, 1) = "                         Escoamento Livre - Seções Regulares - Uniforme"
            xlplanilha.Range(xlplanilha.Cells(3, 1), xlplanilha.Cells(3, 7)).Merge()

            ' The rows follow the report grid: its merged rows (titles and blanks) span A:G, the
            ' others hold the caption in A:F and the value in G.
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

    ''' <summary>
    ''' Same filter as txtsr_variável1. The freeboard belongs to the quantities tab, so the
    ''' progress bar and cmdOk are left as they are.
    ''' </summary>
    Private Sub txtsr_bordalivre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_bordalivre.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If
        If eventArgs.KeyChar = "," And InStr(txtsr_bordalivre.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' The quantities shown belong to the previous freeboard, so they are cleared until Calcular
    ''' is clicked again.
    ''' </summary>
    Private Sub txtsr_bordalivre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsr_bordalivre.TextChanged
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
    End Sub

End Class
