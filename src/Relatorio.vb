''' <summary>
''' Report grid of the screens (two columns, title rows merged across both) and its export to a
''' new Excel workbook.
''' </summary>
Module Relatorio

    'Estilo das células do relatório: Calibri 11 preto, seleção branca
    Public Sub Estilo_relatorio(ByVal grade As DataGridView)
        With grade.DefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 11, Drawing.FontStyle.Regular)
            .ForeColor = Color.Black
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
    End Sub

    'Linha de título ocupando as duas colunas
    Public Sub Linha_titulo(ByVal grade As DataGridView, ByVal titulo As String)
        Dim linha As Integer = grade.Rows.Add()
        For i As Integer = 0 To 1
            grade.Rows(linha).Cells(i) = New HMergedCell With {.LeftColumn = 0, .RightColumn = 1}
        Next i
        grade(0, linha).Value = titulo
    End Sub

    'Exportação do relatório para o Excel, da linha 4: os títulos ocupam as colunas 1 a 7; as
    'demais linhas têm a legenda nas colunas 1 a 6 e o valor na coluna 7
    Public Sub Exportar_relatorio(ByVal grade As DataGridView, ByVal titulo As String)
        If MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            Dim appExcel As New Excel.Application
            appExcel.Application.Visible = True
            Dim plan As Excel.Worksheet = appExcel.Workbooks.Add.Sheets(1)
            plan.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            plan.Cells(2, 1) = titulo
            plan.Range(plan.Cells(3, 1), plan.Cells(3, 7)).Merge()
            For i As Integer = 0 To grade.Rows.Count - 1
                plan.Cells(i + 4, 1) = grade(0, i).Value
                If TypeOf grade(0, i) Is HMergedCell Then
                    plan.Range(plan.Cells(i + 4, 1), plan.Cells(i + 4, 7)).Merge()
                Else
                    plan.Range(plan.Cells(i + 4, 1), plan.Cells(i + 4, 6)).Merge()
                    plan.Cells(i + 4, 7) = grade(1, i).Value
                End If
            Next
        End If
    End Sub

End Module
