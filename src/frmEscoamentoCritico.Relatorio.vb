' Fills the form's result labels, builds a two-column report grid from the input boxes and result
' labels, limits the numeric text boxes to digits and a single comma, and passes the Excel button
' to the export routine. The form-level value K picks the layout throughout: 1 shows two inputs
' and seven results, 2 shows three inputs and nine results, and 3 or 4 show two inputs and eight
' results. Impressão_de_resultados must run before Relatório, because the report copies the label
' texts that routine sets. Most keystrokes in an input box stop Timer1, zero ProgressBar1 and
' disable cmdOk.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "Métodos genéricos"

    ''' <summary>
    ''' Writes the computed values into the second column of result labels (the double-digit names),
    ''' using as many labels as the layout chosen by K has. Option Strict Off lets each Single be
    ''' turned into text implicitly, in the current culture's number format. For K = 1, A8 and A9
    ''' are ignored. For K = 3 or 4, A9 is ignored. For any other K, no label changes.
    ''' </summary>
    Sub Impressão_de_resultados(ByRef A1 As Single, ByRef A2 As Single, ByRef A3 As Single, ByRef A4 As Single, ByRef A5 As Single, ByRef A6 As Single, ByRef A7 As Single, ByRef A8 As Single, ByRef A9 As Single)

        Select Case K

            Case 1

                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7

            Case 2

                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7
                lblcr_resultados88.Text = A8
                lblcr_resultados99.Text = A9

            ' Cases 3 and 4 share one layout with eight results, so A9 has no label here.
            Case 3, 4

                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7
                lblcr_resultados88.Text = A8

        End Select

    End Sub

    ''' <summary>
    ''' Sets fonts and colours on the grid's own default and header styles, changing them in place
    ''' rather than assigning new styles.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        Dim style As DataGridViewCellStyle
        style = dataGrid.DefaultCellStyle
        style.Font = New Font("Calibri", 11, FontStyle.Regular)
        style.ForeColor = Color.Black
        style.BackColor = Color.White
        ' Selection colours match the normal ones, so selected cells look the same as unselected
        ' ones.
        style.SelectionBackColor = Color.White
        style.SelectionForeColor = Color.Black
        ' Setting these to Nothing only clears the local variables; the grid keeps the changed
        ' styles.
        style = Nothing

        Dim header_style As DataGridViewCellStyle
        header_style = dataGrid.ColumnHeadersDefaultCellStyle
        header_style.Font = New Font("Calibri", 12, FontStyle.Regular)
        header_style = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the whole report from scratch. Row 0 is a header, the input rows come next, then a
    ''' blank separator row, a "Resultados" header and one row per result. Column 0 takes label
    ''' captions and column 1 takes values. The grid indexer is (column, row). If K is not 1 to 4,
    ''' only the header row is built.
    ''' </summary>
    Public Sub Relatório()
        Dim x, y As Integer
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first means that calling the routine again replaces the old report instead of
        ' adding to it.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()
        Dim theCell As HMergedCell
        ' Both cells of row 0 are replaced by HMergedCell instances with LeftColumn 0 and
        ' RightColumn 1, so both point to the same 0–1 span.
        For y = 0 To 1
            GridRelatorioDados.Rows(0).Cells(y) = New HMergedCell()
            theCell = GridRelatorioDados.Rows(0).Cells(y)
            theCell.LeftColumn = 0
            theCell.RightColumn = 1
        Next y
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        Select Case K

            Case 1, 3, 4

                ' One row already exists, and 14 more are added, giving rows 0 to 14. Rows 1 and 2
                ' hold the inputs, row 3 is the blank separator and row 4 is the "Resultados"
                ' header.
                For x = 0 To 13
                    GridRelatorioDados.Rows.Add()
                Next x
                GridRelatorioDados(0, 1).Value = lblcr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblcr_variável2.Text

                GridRelatorioDados(1, 1).Value = txtcr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtcr_variável2.Text

                ' The separator and section header are spanned across both columns in the same way
                ' as row 0.
                For y = 0 To 1
                    GridRelatorioDados.Rows(3).Cells(y) = New HMergedCell()
                    theCell = GridRelatorioDados.Rows(3).Cells(y)
                    theCell.LeftColumn = 0
                    theCell.RightColumn = 1
                Next y
                GridRelatorioDados(0, 3).Value = ""

                For y = 0 To 1
                    GridRelatorioDados.Rows(4).Cells(y) = New HMergedCell()
                    theCell = GridRelatorioDados.Rows(4).Cells(y)
                    theCell.LeftColumn = 0
                    theCell.RightColumn = 1
                Next y
                GridRelatorioDados(0, 4).Value = "Resultados"

            Case 2

                ' With three inputs, the rows move down by one: 1 + 16 rows = rows 0 to 16. Inputs
                ' are in rows 1 to 3, the separator is row 4 and the header is row 5.
                For x = 0 To 15
                    GridRelatorioDados.Rows.Add()
                Next x
                GridRelatorioDados(0, 1).Value = lblcr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblcr_variável2.Text
                GridRelatorioDados(0, 3).Value = lblcr_variável3.Text

                GridRelatorioDados(1, 1).Value = txtcr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtcr_variável2.Text
                GridRelatorioDados(1, 3).Value = txtcr_variável3.Text

                For y = 0 To 1
                    GridRelatorioDados.Rows(4).Cells(y) = New HMergedCell()
                    theCell = GridRelatorioDados.Rows(4).Cells(y)
                    theCell.LeftColumn = 0
                    theCell.RightColumn = 1
                Next y
                GridRelatorioDados(0, 4).Value = ""

                For y = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(y) = New HMergedCell()
                    theCell = GridRelatorioDados.Rows(5).Cells(y)
                    theCell.LeftColumn = 0
                    theCell.RightColumn = 1
                Next y
                GridRelatorioDados(0, 5).Value = "Resultados"

        End Select

        ' This second Select writes into rows created by the first one, so the row counts above
        ' must cover the highest row used here.
        Select Case K

            ' Results take rows 5 to 11, straight after the header in row 4. Rows 12 to 14 stay
            ' empty.
            Case 1

                GridRelatorioDados(0, 5).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 6).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados7.Text

                GridRelatorioDados(1, 5).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 6).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados77.Text

            ' Results start one row lower, at row 6, because of the third input. Nine results fill
            ' rows 6 to 14, and rows 15 and 16 stay empty.
            Case 2

                GridRelatorioDados(0, 6).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 12).Value = lblcr_resultados7.Text
                GridRelatorioDados(0, 13).Value = lblcr_resultados8.Text
                GridRelatorioDados(0, 14).Value = lblcr_resultados9.Text

                GridRelatorioDados(1, 6).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 12).Value = lblcr_resultados77.Text
                GridRelatorioDados(1, 13).Value = lblcr_resultados88.Text
                GridRelatorioDados(1, 14).Value = lblcr_resultados99.Text

            ' Eight results fill rows 5 to 12, and rows 13 and 14 stay empty.
            Case 3, 4

                GridRelatorioDados(0, 5).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 6).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados7.Text
                GridRelatorioDados(0, 12).Value = lblcr_resultados8.Text

                GridRelatorioDados(1, 5).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 6).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados77.Text
                GridRelatorioDados(1, 12).Value = lblcr_resultados88.Text

        End Select
    End Sub

    Private Sub SalvarComo()

    End Sub

#End Region

    Private Sub _SSTabcr_TabPage0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _SSTabcr_TabPage0.Click

    End Sub

    '****************************************************************************
    'TEXTBOX
    '****************************************************************************
    Private Sub txtcr_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável1.KeyPress
        ' A typed period becomes a comma, so comma is the only decimal separator. For example,
        ' "1.5" is entered as "1,5".
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' A comma is rejected when the text already has one anywhere, even inside selected text
        ' that would be overwritten. Rejection replaces the key with Chr(0). This branch skips the
        ' reset below, so pressing a second "." leaves Timer1 and cmdOk unchanged.
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Only digits, backspace (Chr(8)) and the comma are kept. Anything else is replaced
            ' with Chr(0).
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If

            ' This runs for every key that reaches the Else branch, including keys just rejected
            ' above. Any edit attempt therefore stops Timer1, empties the progress bar and
            ' disables cmdOk.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub txtcr_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável2.KeyPress
        ' Uses the same rules as the first input box, but checks its own text for an existing
        ' comma.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rules as the first input box. It only matters when K = 2, because only that
    ''' layout reports a third input.
    ''' </summary>
    Private Sub txtcr_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável3.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    '******************************************************************************************
    '***Rotinas para geração de arquivos no formato "Excel"
    '******************************************************************************************
    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        ' Hands the whole export to exportarExcel. Nothing is done with the grid here first.
        exportarExcel()
    End Sub

#Region "Componentes"

#End Region

End Class
