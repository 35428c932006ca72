' Shows, checks and exports the results of a gradually varied flow calculation. Impressão writes
' four result arrays into GridPontosGV, and exportarExcel later reads that grid back, together
' with the input labels and text boxes, into fixed rows of a new Excel worksheet. Each input box
' filters its keystrokes and, on most keys, stops Timer1, zeroes ProgressBar1 and disables cmdOk.
' Timer1_Tick enables cmdOk again only once the bar fills. cmdOk then moves to the results tab and
' warns about the depths.
#Region "Import(s)"
Imports Excel = Microsoft.Office.Interop.Excel
#End Region '"Import(s)"

Partial Class frmGVariado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends Interações - 1 blank rows in one Rows.Add call and fills them from index 1 of each
    ''' array, skipping index 0, so row cont - 1 holds element cont. For Interações = 4, rows 0 to 2
    ''' receive elements 1 to 3. Writing starts at row 0, so the grid is expected to be empty
    ''' beforehand, which the input KeyPress handlers bring about by clearing it. With Interações of
    ''' 1 or less nothing is added or written.
    ''' </summary>
    Public Sub Impressão(ByRef Variável1() As Single, ByRef variável2() As Single, ByRef Variável3() As Single, ByRef Variável4() As Single, ByRef Interações As Short)

        If Interações > 1 Then GridPontosGV.Rows.Add(Interações - 1)

        Grid = GridPontosGV.Rows.Count - 2
        For cont As Integer = 1 To Interações - 1

            ' Columns 0, 2 and 3 keep three decimals and column 1 keeps five, so 2.7182818 becomes
            ' 2.718 or 2.71828. Math.Round uses banker's rounding at exact midpoints, and CStr
            ' formats with the current culture's decimal separator.
            GridPontosGV.Item(0, cont - 1).Value = CStr(Math.Round(CDbl(Variável1(cont)), 3))
            GridPontosGV.Item(1, cont - 1).Value = CStr(Math.Round(CDbl(variável2(cont)), 5))
            GridPontosGV.Item(2, cont - 1).Value = CStr(Math.Round(CDbl(Variável3(cont)), 3))
            GridPontosGV.Item(3, cont - 1).Value = CStr(Math.Round(CDbl(Variável4(cont)), 3))

        Next

    End Sub

    Private Sub SalvarComo()

    End Sub

    ''' <summary>
    ''' Esc_Livres.Form is assigned before Show so the Manning table already finds it set when it
    ''' opens. Show is modeless, so this form stays usable while the table is open.
    ''' </summary>
    Private Sub cmdgv_TabManning_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdgv_TabManning.Click

        'Tela da página em questão

        Esc_Livres.Form = "Gradualmente Variado"

        'chamada da caixa de diálogo de coeficiente de Manning

        frmSecoesRegularesTabM.Show()


    End Sub

    ''' <summary>
    ''' cmdgv_terminar, cmdgv_cancelar and cmdgv_terminar2 all do the same single thing, closing the
    ''' form, with no other step.
    ''' </summary>
    Private Sub cmdgv_terminar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdgv_terminar.Click

        Close()

    End Sub

    Private Sub cmdgv_cancelar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdgv_cancelar.Click

        Close()

    End Sub

    ''' <summary>
    ''' Builds an eight-column report in a new workbook. Titles go in rows 1 and 2, input labels are
    ''' merged across columns 1 to 6 with their values merged across 7 and 8, headings go on row 13
    ''' and results start at row 14. Nothing happens unless the user answers Yes. The workbook is
    ''' never saved or closed here and is left open in the Excel window.
    ''' </summary>
    Private Sub exportarExcel()

        Dim excelSelection As DialogResult
        Dim i As Integer

        excelSelection = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If excelSelection = System.Windows.Forms.DialogResult.Yes Then
            ' If Excel cannot be started through COM interop, the exception leaves this method and
            ' cmdExcel_Click, as neither catches it.
            Dim oExcel As New Excel.Application

            ' Because the method never closes Excel, making the instance visible is what leaves
            ' the finished report in the user's hands.
            oExcel.Application.Visible = True

            Dim oBooks As Excel.Workbook = oExcel.Workbooks.Add
            ' Sheets.Item is 1-based, so the whole report goes on the first sheet of the new
            ' workbook.
            Dim oSheet As Excel.Worksheet = oBooks.Sheets.Item(1)


            oSheet.Cells(1, 1) = "                SisCCoH - Sistema para Cálculos de Componentes Hidráulicos     "

            oSheet.Cells(2, 1) = "                                                  Regime Gradualmente Variado                                         "
            ' Row 3 is merged across columns 1 to 8 and left empty as a spacer under the two title
            ' rows.
            oSheet.Range(oSheet.Cells(3, 1), oSheet.Cells(3, 8)).Merge()


            ' Values 1, 3 and 4 of K give six input rows, and value 2 gives seven by adding
            ' lblgv_variável6 and txtgv_variável6. For any other value no branch runs, so only the
            ' titles and the result rows are written, with no headings on row 13.
            Select Case K

                Case 1, 3, 4
                    oSheet.Cells(4, 1) = "                                                               Dados de Entrada                                                       "
                    oSheet.Cells(5, 1) = lblgv_variável1.Text
                    oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge()
                    oSheet.Cells(6, 1) = lblgv_variável2.Text
                    oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge()
                    oSheet.Cells(7, 1) = lblgv_variável3.Text
                    oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge()
                    oSheet.Cells(8, 1) = lblgv_variável4.Text
                    oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 6)).Merge()
                    oSheet.Cells(9, 1) = lblgv_variável5.Text
                    oSheet.Range(oSheet.Cells(9, 1), oSheet.Cells(9, 6)).Merge()
                    ' In this layout the sixth input row pairs lblgv_variável7 with
                    ' txtgv_intervalo, and lblgv_variável6 and txtgv_variável6 are left out.
                    oSheet.Cells(10, 1) = lblgv_variável7.Text
                    oSheet.Range(oSheet.Cells(10, 1), oSheet.Cells(10, 6)).Merge()

                    oSheet.Cells(5, 7) = txtgv_variável1.Text
                    oSheet.Range(oSheet.Cells(5, 7), oSheet.Cells(5, 8)).Merge()
                    oSheet.Cells(6, 7) = txtgv_variável2.Text
                    oSheet.Range(oSheet.Cells(6, 7), oSheet.Cells(6, 8)).Merge()
                    oSheet.Cells(7, 7) = txtgv_variável3.Text
                    oSheet.Range(oSheet.Cells(7, 7), oSheet.Cells(7, 8)).Merge()
                    oSheet.Cells(8, 7) = txtgv_variável4.Text
                    oSheet.Range(oSheet.Cells(8, 7), oSheet.Cells(8, 8)).Merge()
                    oSheet.Cells(9, 7) = txtgv_variável5.Text
                    oSheet.Range(oSheet.Cells(9, 7), oSheet.Cells(9, 8)).Merge()
                    oSheet.Cells(10, 7) = txtgv_intervalo.Text
                    oSheet.Range(oSheet.Cells(10, 7), oSheet.Cells(10, 8)).Merge()

                    ' Row 11 is unused in this layout, so it becomes a merged blank spacer. The
                    ' seven-input layout fills row 11 instead, which is why both layouts can put
                    ' Resultados on row 12.
                    oSheet.Range(oSheet.Cells(11, 1), oSheet.Cells(11, 8)).Merge()

                    oSheet.Cells(12, 1) = "                                                                    Resultados                                                                 "

                    ' Each heading spans two merged columns, matching the four grid columns copied
                    ' later: 1-2 distance, 3-4 depth, 5-6 velocity and 7-8 Froude number.
                    oSheet.Cells(13, 1) = "Distância (m)"
                    oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 2)).Merge()
                    oSheet.Cells(13, 3) = "Profundidade (m)"
                    oSheet.Range(oSheet.Cells(13, 3), oSheet.Cells(13, 4)).Merge()
                    oSheet.Cells(13, 5) = "Velocidade (m/s)"
                    oSheet.Range(oSheet.Cells(13, 5), oSheet.Cells(13, 6)).Merge()
                    oSheet.Cells(13, 7) = "Nº de Froude"
                    oSheet.Range(oSheet.Cells(13, 7), oSheet.Cells(13, 8)).Merge()

                Case 2
                    oSheet.Cells(4, 1) = "                                                               Dados de Entrada                                                       "
                    oSheet.Cells(5, 1) = lblgv_variável1.Text
                    oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge()
                    oSheet.Cells(6, 1) = lblgv_variável2.Text
                    oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge()
                    oSheet.Cells(7, 1) = lblgv_variável3.Text
                    oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge()
                    oSheet.Cells(8, 1) = lblgv_variável4.Text
                    oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 6)).Merge()
                    oSheet.Cells(9, 1) = lblgv_variável5.Text
                    oSheet.Range(oSheet.Cells(9, 1), oSheet.Cells(9, 6)).Merge()
                    oSheet.Cells(10, 1) = lblgv_variável6.Text
                    oSheet.Range(oSheet.Cells(10, 1), oSheet.Cells(10, 6)).Merge()
                    ' With seven inputs, rows 5 to 11 are all used, leaving row 12 for Resultados
                    ' with no spacer row.
                    oSheet.Cells(11, 1) = lblgv_variável7.Text
                    oSheet.Range(oSheet.Cells(11, 1), oSheet.Cells(11, 6)).Merge()

                    oSheet.Cells(5, 7) = txtgv_variável1.Text
                    oSheet.Range(oSheet.Cells(5, 7), oSheet.Cells(5, 8)).Merge()
                    oSheet.Cells(6, 7) = txtgv_variável2.Text
                    oSheet.Range(oSheet.Cells(6, 7), oSheet.Cells(6, 8)).Merge()
                    oSheet.Cells(7, 7) = txtgv_variável3.Text
                    oSheet.Range(oSheet.Cells(7, 7), oSheet.Cells(7, 8)).Merge()
                    oSheet.Cells(8, 7) = txtgv_variável4.Text
                    oSheet.Range(oSheet.Cells(8, 7), oSheet.Cells(8, 8)).Merge()
                    oSheet.Cells(9, 7) = txtgv_variável5.Text
                    oSheet.Range(oSheet.Cells(9, 7), oSheet.Cells(9, 8)).Merge()
                    oSheet.Cells(10, 7) = txtgv_variável6.Text
                    oSheet.Range(oSheet.Cells(10, 7), oSheet.Cells(10, 8)).Merge()
                    oSheet.Cells(11, 7) = txtgv_intervalo.Text
                    oSheet.Range(oSheet.Cells(11, 7), oSheet.Cells(11, 8)).Merge()

                    oSheet.Cells(12, 1) = "                                                                      Resultados                                                                 "

                    oSheet.Cells(13, 1) = "Distância (m)"
                    oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 2)).Merge()
                    oSheet.Cells(13, 3) = "Profundidade (m)"
                    oSheet.Range(oSheet.Cells(13, 3), oSheet.Cells(13, 4)).Merge()
                    oSheet.Cells(13, 5) = "Velocidade (m/s)"
                    oSheet.Range(oSheet.Cells(13, 5), oSheet.Cells(13, 6)).Merge()
                    oSheet.Cells(13, 7) = "Nº de Froude"
                    oSheet.Range(oSheet.Cells(13, 7), oSheet.Cells(13, 8)).Merge()

            End Select

            ' Results always start at row 14, below the headers on row 13, whichever layout was
            ' used. The loop runs to Rows.Count - 1, so every profile point is exported.
            For i = 0 To GridPontosGV.Rows.Count - 1

                ' Grid row i lands on sheet row i + 14, so row 0 goes to 14 and row 2 to 16.
                ' Values are copied as stored in the cells, which Impressão writes as strings.
                oSheet.Cells(i + 14, 1) = GridPontosGV.Item(0, i).Value
                oSheet.Range(oSheet.Cells(i + 14, 1), oSheet.Cells(i + 14, 2)).Merge()
                oSheet.Cells(i + 14, 3) = GridPontosGV.Item(1, i).Value
                oSheet.Range(oSheet.Cells(i + 14, 3), oSheet.Cells(i + 14, 4)).Merge()
                oSheet.Cells(i + 14, 5) = GridPontosGV.Item(2, i).Value
                oSheet.Range(oSheet.Cells(i + 14, 5), oSheet.Cells(i + 14, 6)).Merge()
                oSheet.Cells(i + 14, 7) = GridPontosGV.Item(3, i).Value
                oSheet.Range(oSheet.Cells(i + 14, 7), oSheet.Cells(i + 14, 8)).Merge()

            Next

            ' Only the .NET references are dropped here; Excel keeps running with the workbook
            ' open.
            oSheet = Nothing
            oBooks = Nothing
            oExcel = Nothing

        Else
            Exit Sub
        End If

    End Sub

    Private Sub cmdgv_salvarcomo_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SalvarComo()

    End Sub

    ''' <summary>
    ''' This is the only route into the export, and the Yes/No prompt inside exportarExcel is its
    ''' only confirmation.
    ''' </summary>
    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click

        exportarExcel()

    End Sub

    Private Sub limparelatório()

        GridRelatorioDados.Rows.Clear()

    End Sub

    Private Sub cmdgv_terminar2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgv_terminar2.Click

        Close()

    End Sub

    ''' <summary>
    ''' Allows only digits, backspace and a single decimal comma. A period is turned into a comma
    ''' first, so either key gives the separator. A comma is then refused when InStr finds one
    ''' already in the text (InStr returns 0 when absent). Every key reaching the Else branch, even
    ''' one whose KeyChar gets overwritten there, also stops Timer1, zeroes the bar, disables cmdOk
    ''' and clears the points grid, so old results cannot stay beside new inputs. A refused second
    ''' comma skips that reset.
    ''' </summary>
    Private Sub txtgv_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável1.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            ' These are Char code comparisons, so only '0' to '9' pass as digits. vbBack is let
            ' through so deleting still reaches the text box; any other key has KeyChar
            ' overwritten.
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    ''' <summary>
    ''' The handlers for txtgv_variável2 to txtgv_variável6 repeat txtgv_variável1_KeyPress exactly,
    ''' each checking its own box for an existing comma. A change to the filter or the reset must be
    ''' made in every one of them.
    ''' </summary>
    Private Sub txtgv_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável2.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    Private Sub txtgv_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável3.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    Private Sub txtgv_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável4.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável4.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    Private Sub txtgv_variável5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável5.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável5.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    Private Sub txtgv_variável6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável6.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_variável6.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset as the other boxes, except that GridPontosGV is not cleared here.
    ''' Typing an interval therefore leaves any shown points in place while still disabling cmdOk.
    ''' </summary>
    Private Sub txtgv_intervalo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_intervalo.KeyPress

        If eventArgs.KeyChar = CChar(".") Then eventArgs.KeyChar = CChar(",")
        If eventArgs.KeyChar = CChar(",") And InStr(txtgv_intervalo.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < CChar("0") Or eventArgs.KeyChar > CChar("9")) And eventArgs.KeyChar <> vbBack And eventArgs.KeyChar <> CChar(",") Then eventArgs.KeyChar = ""
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each tick adds 5, so starting from the 0 that the KeyPress handlers set, a Maximum of 100 is
    ''' reached on the twentieth tick, which stops the timer and enables cmdOk. The equality test
    ''' relies on Maximum being a multiple of 5. ProgressBar throws ArgumentOutOfRangeException for
    ''' a Value above Maximum.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ProgressBar1.Value += 5

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Switches to the second tab first, so the warning appears over the results view. The check is
    ''' advisory only: when profundidadeNormal is at or below profundidadeCritica the message shows,
    ''' but nothing is stopped or reset. Both depths are class fields read as they stand; this
    ''' handler does not recompute them.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click


        SSTabgv.SelectedIndex = 1


        If profundidadeNormal <= profundidadeCritica Then MessageBox.Show("Assegure-se que a profundidade inicial permite a definição de uma curva de remanso.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


    End Sub

    Private Sub grafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grafico.Click

    End Sub

End Class
