' Handles navigation on a form: closing it, jumping to the report tab, and holding the user on the
' first tab until eight input boxes are filled, cmdOk is enabled and ProgressBar1 reads 100. A
' helper gives a DataGridView's cells and both header kinds the same Calibri 12 black-on-white
' style.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub

    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' Changing the index raises SelectedIndexChanged, so the report tab appears only if the
        ' guards there allow it.
        Me.SSTabCanaisDistintos.SelectedIndex = 2
    End Sub

    Private Sub SSTabCanaisDistintos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabCanaisDistintos.SelectedIndexChanged
        Static tabIndex As Int16 = CShort(SSTabCanaisDistintos.SelectedIndex)
        ' Or does not short-circuit, so every box is read; any empty one sends the user back to
        ' tab 0. Setting SelectedIndex to 0 raises this event again, and that nested call finds
        ' index 0 and exits, so the warning is shown once.
        If (txtNumeroTrechos.Text = "" Or (txtLarguraFinalCanal.Text = "" Or (txtProfInicialCanal.Text = "" Or (txtVazaoEntrada.Text = "" Or (txtLarguraInicialEntrada.Text = "" Or (txtAlturaTrechoEntrada.Text = "" Or (txtEnergiaResidualEntrada.Text = "" Or txtProfFinalEntrada.Text = ""))))))) Then
            If (SSTabCanaisDistintos.SelectedIndex <> 0) Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                Exit Sub
            End If
        End If
        ' Reached only with all eight boxes filled; a disabled cmdOk still keeps the user on tab
        ' 0.
        If Not (cmdOk.Enabled) Then
            If (SSTabCanaisDistintos.SelectedIndex <> 0) Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                Exit Sub
            End If
        End If
        ' With cmdOk enabled, any progress value other than exactly 100 is treated as a
        ' calculation still running.
        If (cmdOk.Enabled And ProgressBar1.Value <> 100) Then
            If (SSTabCanaisDistintos.SelectedIndex <> 0) Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Realizando cálculos. Aguarde!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selection colours equal the normal ones, so selected cells look unselected.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.RowHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
    End Sub

End Class
