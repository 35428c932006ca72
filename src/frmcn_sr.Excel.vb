Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

#Region "exportarExcel()"
    'Esta rotina exporta o relatório (dados de entrada, resultados e quantitativos) para o Excel

    Private Sub exportarExcel()
        Exportar_relatorio(GridRelatorioDados, "Escoamento Livre - Seções Regulares - Uniforme")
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
