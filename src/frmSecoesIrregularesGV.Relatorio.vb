' Builds the calculation report for this form in two forms: an on-screen two-column grid, and an
' Excel worksheet opened through COM interop. Both read the current texts of the form's labels and
' text boxes and a few fields, so they show whatever results are on screen when they run and
' should be called after those labels have been filled. Relatório rebuilds GridRelatorioDados from
' scratch on each call, while exportarExcel writes a fixed layout of labels and values and then
' copies every row of DataGridView1 into a results table. The two KeyPress handlers limit typed
' input to a decimal number with a comma separator.
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

#Region "Relatório"
    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        exportarExcel()
    End Sub
    ''' <summary>
    ''' Asks for confirmation first and does nothing when the user answers No. The workbook is
    ''' created in a visible Excel window and is never saved here, so the user decides whether to
    ''' keep it.
    ''' </summary>
    Private Sub exportarExcel()
        Dim resposta As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resposta = DialogResult.Yes Then

            Dim app As New Excel.Application
            app.Application.Visible = True
            Dim wb As Excel.Workbook = app.Workbooks.Add
            Dim ws As Excel.Worksheet = wb.Sheets(1)


            ws.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            ws.Cells(2, 1) = "         Escoamentos Livres - Seções Irregulares - Gradualmente Variado    "
            ' Row 3 is merged across columns 1–7 as a blank spacer under the title; each later
            ' section uses the same pattern of a caption merged over columns 1–6 with its value in
            ' column 7.
            ws.Range(ws.Cells(3, 1), ws.Cells(3, 7)).Merge()

            ws.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            ws.Cells(5, 1) = lblVariavel01.Text
            ws.Range(ws.Cells(5, 1), ws.Cells(5, 6)).Merge()
            ws.Cells(6, 1) = lblVariavel02.Text
            ws.Range(ws.Cells(6, 1), ws.Cells(6, 6)).Merge()
            ws.Cells(7, 1) = Label35.Text
            ws.Range(ws.Cells(7, 1), ws.Cells(7, 6)).Merge()
            ws.Cells(8, 1) = lblVariavel03.Text
            ws.Range(ws.Cells(8, 1), ws.Cells(8, 6)).Merge()
            ' With no value in txtVariavel04, rows 9 and 10 are still written and merged, with
            ' blanks, so every row below keeps the same position whether or not that input was
            ' given.
            If txtVariavel04.Text = vbNullString Then
                ws.Cells(9, 1) = " "
                ws.Cells(9, 7) = " "
                ws.Range(ws.Cells(9, 1), ws.Cells(9, 6)).Merge()
                ws.Cells(10, 1) = " "
                ws.Cells(10, 7) = " "
                ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()
            Else
                ws.Cells(9, 1) = lblVariavel04.Text
                ws.Cells(9, 7) = txtVariavel04.Text
                ws.Cells(10, 1) = Label31.Text
                ws.Cells(10, 7) = coefplan.Text
                ws.Range(ws.Cells(9, 1), ws.Cells(9, 6)).Merge()
                ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()
            End If
            ws.Cells(5, 7) = Label4.Text
            ws.Cells(6, 7) = Label3.Text
            ws.Cells(7, 7) = Label34.Text
            ws.Cells(8, 7) = Label2.Text
            ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()

            ws.Cells(11, 1) = "                                                          Resultados                                                             "
            ws.Cells(12, 1) = "El. da Profundidade Normal (m)"
            ws.Range(ws.Cells(12, 1), ws.Cells(12, 6)).Merge()
            ws.Cells(12, 7) = Label8.Text
            ws.Cells(13, 1) = "Froude"
            ws.Range(ws.Cells(13, 1), ws.Cells(13, 6)).Merge()
            ' The Froude number comes from the n_froude field rather than a label and is formatted
            ' with three decimals, so 0.84567 is written as 0.846, using the current culture's
            ' decimal separator.
            ws.Cells(13, 7) = Format(n_froude, "F3")
            ws.Cells(14, 1) = "Profundidade Normal (m)"
            ws.Range(ws.Cells(14, 1), ws.Cells(14, 6)).Merge()
            ws.Cells(14, 7) = Label5.Text
            ws.Cells(15, 1) = "Profundidade Critica (m)"
            ws.Range(ws.Cells(15, 1), ws.Cells(15, 6)).Merge()
            ws.Cells(15, 7) = Label19.Text
            ws.Cells(16, 1) = "Regime de Escoamento"
            ws.Range(ws.Cells(16, 1), ws.Cells(16, 6)).Merge()
            ws.Cells(16, 7) = Label20.Text
            ws.Cells(17, 1) = Label28.Text
            ws.Range(ws.Cells(17, 1), ws.Cells(17, 6)).Merge()
            ws.Cells(17, 7) = Label27.Text
            ws.Cells(18, 1) = "El. do NA na Seção de Controle (m)"
            ws.Range(ws.Cells(18, 1), ws.Cells(18, 6)).Merge()
            ws.Cells(18, 7) = Label10.Text
            ws.Cells(19, 1) = "El. do NA na Seção oposta (m)"
            ws.Range(ws.Cells(19, 1), ws.Cells(19, 6)).Merge()
            ws.Cells(19, 7) = Label6.Text
            ws.Range(ws.Cells(20, 1), ws.Cells(20, 6)).Merge()

            ws.Cells(21, 1) = "                                                          Limites Laterais                                                             "
            ' The value cells for the lateral limits are written as empty strings, unlike the
            ' screen grid, which shows ladoesq and ladodir.
            ws.Cells(22, 1) = "Limite Esquerdo"
            ws.Range(ws.Cells(22, 1), ws.Cells(22, 6)).Merge()
            ws.Cells(22, 7) = ""
            ws.Cells(23, 1) = "Limite Direito"
            ws.Range(ws.Cells(23, 1), ws.Cells(23, 6)).Merge()
            ws.Cells(23, 7) = ""
            ws.Range(ws.Cells(24, 1), ws.Cells(24, 6)).Merge()

            ws.Cells(25, 1) = "                                                          Condição de Contorno                                                           "
            ws.Cells(26, 1) = Label42.Text
            ws.Range(ws.Cells(26, 1), ws.Cells(26, 6)).Merge()
            ws.Cells(26, 7) = Label43.Text
            ws.Range(ws.Cells(27, 1), ws.Cells(27, 6)).Merge()

            ' This header spans ten columns because the table below it uses five values, each
            ' merged over two columns.
            ws.Cells(28, 1) = "                                                                      Resultados                                                                 "
            ws.Range(ws.Cells(28, 1), ws.Cells(28, 10)).Merge()

            ws.Cells(29, 1) = "Distância (m)"
            ws.Range(ws.Cells(29, 1), ws.Cells(29, 2)).Merge()
            ws.Cells(29, 3) = "Elevação (m)"
            ws.Range(ws.Cells(29, 3), ws.Cells(29, 4)).Merge()
            ws.Cells(29, 5) = "Profundidade (m)"
            ws.Range(ws.Cells(29, 5), ws.Cells(29, 6)).Merge()
            ws.Cells(29, 7) = "Velocidade (m/s)"
            ws.Range(ws.Cells(29, 7), ws.Cells(29, 8)).Merge()
            ws.Cells(29, 9) = "Froude"
            ws.Range(ws.Cells(29, 9), ws.Cells(29, 10)).Merge()

            ' Grid row i goes to sheet row i + 30, directly under the headers in row 29; grid
            ' columns 0–4 go to sheet columns 1, 3, 5, 7 and 9, each merged with the next. For
            ' example, a grid with 5 rows fills sheet rows 30 to 34.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1 Step 1
                ws.Cells(i + 30, 1) = DataGridView1.Item(0, i).Value
                ws.Range(ws.Cells(i + 30, 1), ws.Cells(i + 30, 2)).Merge()
                ws.Cells(i + 30, 3) = DataGridView1.Item(1, i).Value
                ws.Range(ws.Cells(i + 30, 3), ws.Cells(i + 30, 4)).Merge()
                ws.Cells(i + 30, 5) = DataGridView1.Item(2, i).Value
                ws.Range(ws.Cells(i + 30, 5), ws.Cells(i + 30, 6)).Merge()
                ws.Cells(i + 30, 7) = DataGridView1.Item(3, i).Value
                ws.Range(ws.Cells(i + 30, 7), ws.Cells(i + 30, 8)).Merge()
                ws.Cells(i + 30, 9) = DataGridView1.Item(4, i).Value
                ws.Range(ws.Cells(i + 30, 9), ws.Cells(i + 30, 10)).Merge()
            Next i

            ' Only the local references are cleared; the workbook stays open in Excel for the
            ' user.
            ws = Nothing
            wb = Nothing
            app = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Applies Calibri 11 to cells and Calibri 12 to headers. Selection colours equal the normal
    ''' colours, so selecting a row leaves no visible highlight.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)

        ' *** Cores e Estilo da Fonte
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        'cabeçalho
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub
    ''' <summary>
    ''' Lays out a fixed report of 29 rows by 2 columns: caption in column 0, value in column 1.
    ''' Section headers and spacer rows are turned into HMergedCell cells with LeftColumn 0 and
    ''' RightColumn 1 in both columns, and their text goes only into column 0. Rows 0, 8, 10, 11,
    ''' 12, 21, 22, 23 and 26 are set up this way.
    ''' </summary>
    Sub Relatório()

        Dim cell As HMergedCell
        Dim i, l, p, m, n, t, q, o As Integer

        configuraDataGrid(GridRelatorioDados)

        ' Clearing and re-adding the rows lets repeated calls rebuild the report without leftover
        ' values. Every later Item(column, row) index, up to row 26, relies on these 29 rows
        ' existing.
        GridRelatorioDados.Rows.Clear()
        For i = 0 To 28 Step 1
            GridRelatorioDados.Rows.Add()
        Next

        For l = 0 To 1 Step 1
            ' Both cells of the row are replaced and given the same span, 0 to 1, so the pair is
            ' configured as one unit.
            GridRelatorioDados.Rows(0).Cells(l) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(0).Cells(l), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"

        GridRelatorioDados.Item(0, 2).Value = lblVariavel01.Text
        GridRelatorioDados.Item(0, 3).Value = lblVariavel02.Text
        GridRelatorioDados.Item(0, 4).Value = Label29.Text
        GridRelatorioDados.Item(0, 5).Value = lblVariavel03.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        GridRelatorioDados.Item(1, 2).Value = Label4.Text
        GridRelatorioDados.Item(1, 3).Value = Label3.Text
        GridRelatorioDados.Item(1, 4).Value = TextBox1.Text
        GridRelatorioDados.Item(1, 5).Value = Label2.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' As in the Excel export, rows 6 and 7 are filled with blanks when txtVariavel04 is empty,
        ' keeping the rows below in place.
        If txtVariavel04.Text = vbNullString Then
            GridRelatorioDados.Item(0, 6).Value = " "
            GridRelatorioDados.Item(1, 6).Value = " "
            GridRelatorioDados.Item(0, 7).Value = " "
            GridRelatorioDados.Item(1, 7).Value = " "
        Else
            GridRelatorioDados.Item(0, 6).Value = lblVariavel04.Text
            GridRelatorioDados.Item(1, 6).Value = txtVariavel04.Text
            GridRelatorioDados.Item(0, 7).Value = Label31.Text
            GridRelatorioDados.Item(1, 7).Value = coefplan.Text
        End If

        For p = 0 To 1 Step 1
            GridRelatorioDados.Rows(8).Cells(p) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(8).Cells(p), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        GridRelatorioDados.Item(0, 8).Value = "Condição de Contorno"
        ' Each check writes the same cell. If both boxes are checked, the montante text wins
        ' because it is assigned last. If neither is checked, the cell stays empty because the
        ' rows were just recreated.
        If Eljusante.Checked = True Then GridRelatorioDados.Item(0, 9).Value = "Elevação de Jusante"
        If Elmontante.Checked = True Then GridRelatorioDados.Item(0, 9).Value = "Elevação de Montante"
        GridRelatorioDados.Item(1, 9).Value = Label43.Text

        For m = 0 To 1 Step 1
            GridRelatorioDados.Rows(10).Cells(m) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(10).Cells(m), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        ' Rows 10 and 12 are merged spacers; the results themselves start at row 13, after the
        ' Resultados header in row 11.
        GridRelatorioDados.Item(0, 10).Value = ""

        For n = 0 To 1 Step 1
            GridRelatorioDados.Rows(11).Cells(n) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(11).Cells(n), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        GridRelatorioDados.Item(0, 11).Value = "Resultados"

        For t = 0 To 1 Step 1
            GridRelatorioDados.Rows(12).Cells(t) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(12).Cells(t), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        ' Captions for rows 13–20 come from labels; the matching values are assigned to column 1
        ' of the same rows below, so the two lists must stay in the same order.
        GridRelatorioDados.Item(0, 13).Value = Label12.Text
        GridRelatorioDados.Item(0, 14).Value = Label17.Text
        GridRelatorioDados.Item(0, 15).Value = Label11.Text
        GridRelatorioDados.Item(0, 16).Value = Label9.Text
        GridRelatorioDados.Item(0, 17).Value = Label18.Text
        GridRelatorioDados.Item(0, 18).Value = Label28.Text
        GridRelatorioDados.Item(0, 19).Value = Label24.Text
        GridRelatorioDados.Item(0, 20).Value = Label23.Text

        GridRelatorioDados.Item(1, 13).Value = Label8.Text
        GridRelatorioDados.Item(1, 14).Value = Label5.Text
        GridRelatorioDados.Item(1, 15).Value = Label7.Text
        GridRelatorioDados.Item(1, 16).Value = Label19.Text
        GridRelatorioDados.Item(1, 17).Value = Label20.Text
        GridRelatorioDados.Item(1, 18).Value = Label27.Text
        GridRelatorioDados.Item(1, 19).Value = Label10.Text
        GridRelatorioDados.Item(1, 20).Value = Label6.Text

        ' Both columns end up centred, whatever alignment was set for column 0 while the input
        ' rows were being filled.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect


        For o = 0 To 1 Step 1
            GridRelatorioDados.Rows(21).Cells(o) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(21).Cells(o), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        GridRelatorioDados.Item(0, 21).Value = ""

        For q = 0 To 1 Step 1
            GridRelatorioDados.Rows(22).Cells(q) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(22).Cells(q), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        GridRelatorioDados.Item(0, 22).Value = "Limites Laterais"

        For q = 0 To 1 Step 1
            GridRelatorioDados.Rows(23).Cells(q) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(23).Cells(q), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        ' The lateral limit values come from the ladoesq and ladodir fields, not from controls on
        ' the form.
        GridRelatorioDados.Item(0, 24).Value = "Limite Esquerdo"
        GridRelatorioDados.Item(0, 25).Value = "Limite Direito"
        GridRelatorioDados.Item(1, 24).Value = ladoesq
        GridRelatorioDados.Item(1, 25).Value = ladodir

        For q = 0 To 1 Step 1
            GridRelatorioDados.Rows(26).Cells(q) = New HMergedCell()
            cell = CType(GridRelatorioDados.Rows(26).Cells(q), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        ' Row 26 is a blank merged closing row; rows 27 and 28 stay empty.
        GridRelatorioDados.Item(0, 26).Value = ""

        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub
#End Region
#Region "Modulo de controle"
    ''' <summary>
    ''' A typed '.' (Chr 46) becomes ',', so both keys give the comma separator. A second comma is
    ''' dropped when the text already holds one, because InStr returns 0 only when no comma is
    ''' found. Otherwise only digits (Chr 48–57), backspace (Chr 8) and the comma pass. Any key that
    ''' reaches the Else branch, even one that is then dropped, resets ProgressBarModulo and
    ''' disables btnOk.
    ''' </summary>
    Private Sub txtVariavel01_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel01.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel01.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset as the handler above, applied to txtVariavel02. A keystroke
    ''' rejected as a duplicate comma leaves the progress bar and btnOk unchanged.
    ''' </summary>
    Private Sub txtVariavel02_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel02.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel02.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub

#End Region

End Class
