' Event handlers and report building for a form that takes three numeric inputs and a
' boundary-condition choice, then shows results on other tabs. Each keystroke in the three input
' boxes is filtered to digits, backspace and a single comma, and any accepted edit resets the
' progress bar and disables btnOk. The tab handler reads an empty input or a disabled btnOk as
' "not calculated yet" and forces the user back to the first tab. Relatório copies label and text
' box texts from the form into a two-column grid with merged heading rows. On load the data frames
' start disabled, and closing the form kills Excel processes that have no window title.
Imports System.Math
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Console
Partial Public Class frmSecoesTuneisGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handled by Button2_Click_1; it is enabled only while one of the two elevation options is
    ''' checked and disabled again by semCC.
    ''' </summary>
    Public WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Makes the selection colours equal to the normal colours, so selected rows look no different
    ''' from the others. Column headers get a font one point larger than the cells.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        '------------------------------------------------------------------------------------------------------------
        '/////////////////////////////////////_____DESIGN_____//////////////////////////////////////////////////////
        '------------------------------------------------------------------------------------------------------------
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

    ''' <summary>
    ''' Rebuilds the report grid from scratch each time, so any earlier content is lost. The indexer
    ''' is (column, row): GridRelatorioDados(0, 2) is column 0 of row 2, so the grid must have at
    ''' least two columns. Heading and spacer rows are made by replacing both cells of a row with
    ''' HMergedCell spanning columns 0 to 1.
    ''' </summary>
    Sub Relatório()
        Dim MI As HMergedCell
        configuraDataGrid(GridRelatorioDados)
        GridRelatorioDados.Rows.Clear()

        ' Runs 0 To 28 inclusive, which adds 29 rows. The highest row written below is 26, so rows
        ' 27 and 28 stay blank.
        For ai As Integer = 0 To 28
            GridRelatorioDados.Rows.Add()
        Next

        '///////////////DADOS DE ENTRADA///////////////////

        For ai As Integer = 0 To 1
            ' Both cells of the row receive the same LeftColumn and RightColumn span, while the
            ' text is stored only in the column 0 cell.
            GridRelatorioDados.Rows(0).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(0).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        ' Input section is rows 2 to 5. Rows 1, 6 and 7 are never written and remain empty.
        GridRelatorioDados(0, 2).Value = lblVariavel01.Text
        GridRelatorioDados(0, 3).Value = lblVariavel02.Text
        GridRelatorioDados(0, 4).Value = Label29.Text
        GridRelatorioDados(0, 5).Value = lblVariavel03.Text

        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        GridRelatorioDados(1, 2).Value = Label4.Text
        GridRelatorioDados(1, 3).Value = Label3.Text
        GridRelatorioDados(1, 4).Value = TextBox1.Text
        GridRelatorioDados(1, 5).Value = Label2.Text


        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(8).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(8).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 8).Value = "Condição de Contorno"

        ' If neither option is checked, column 0 of row 9 stays empty while column 1 still
        ' receives Label43.Text. If both were checked, the montante text would be written last and
        ' win.
        If Eljusante.Checked Then
            GridRelatorioDados(0, 9).Value = "Elevação de Jusante"
        End If
        If Elmontante.Checked Then
            GridRelatorioDados(0, 9).Value = "Elevação de Montante"
        End If
        GridRelatorioDados(1, 9).Value = Label43.Text


        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(10).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(10).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        ' Merged row 10 with an empty value works as a spacer between the input and result
        ' sections.
        GridRelatorioDados(0, 10).Value = ""

        '///////////////RESULTADOS///////////////////

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(11).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(11).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 11).Value = "Resultados"

        ' Row 12 is merged but given no value, and row 13 is never touched, so the results start
        ' at row 14.
        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(12).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(12).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next

        ' Results occupy rows 14 to 20, with the captions in column 0 and the matching values in
        ' column 1 on the same row.
        GridRelatorioDados(0, 14).Value = Label12.Text
        GridRelatorioDados(0, 15).Value = Label11.Text
        GridRelatorioDados(0, 16).Value = Label9.Text
        GridRelatorioDados(0, 17).Value = Label18.Text
        GridRelatorioDados(0, 18).Value = Label28.Text
        GridRelatorioDados(0, 19).Value = Label24.Text
        GridRelatorioDados(0, 20).Value = Label23.Text

        GridRelatorioDados(1, 14).Value = Label8.Text
        GridRelatorioDados(1, 15).Value = Label7.Text
        GridRelatorioDados(1, 16).Value = Label19.Text
        GridRelatorioDados(1, 17).Value = Label20.Text
        GridRelatorioDados(1, 18).Value = Label27.Text
        GridRelatorioDados(1, 19).Value = Label10.Text
        GridRelatorioDados(1, 20).Value = Label6.Text

        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(21).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(21).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 21).Value = ""

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(22).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(22).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 22).Value = "Limites Laterais"

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(23).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(23).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next

        GridRelatorioDados(0, 24).Value = "Limite Esquerdo"
        GridRelatorioDados(0, 25).Value = "Limite Direito"

        ' ladoesq and ladodir are written to the cells as they are, not taken from a control's
        ' Text like the other values.
        GridRelatorioDados(1, 24).Value = ladoesq
        GridRelatorioDados(1, 25).Value = ladodir

        For ai As Integer = 0 To 1
            GridRelatorioDados.Rows(26).Cells(ai) = New HMergedCell
            MI = GridRelatorioDados.Rows(26).Cells(ai)
            MI.LeftColumn = 0
            MI.RightColumn = 1
        Next
        GridRelatorioDados(0, 26).Value = ""

        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub

    ''' <summary>
    ''' Converts a typed period to a comma (ChrW(44)), so the comma becomes the decimal separator.
    ''' Assigning vbNullChar to KeyChar swallows the key.
    ''' </summary>
    Private Sub txtVariavel01_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel01.KeyPress
        Select Case eventArgs.KeyChar
            Case "."c
                eventArgs.KeyChar = ChrW(44)
        End Select

        ' And does not short-circuit here and mixes Boolean with the Integer from InStr. With the
        ' text "3,5", InStr returns 2, and a comma gives -1 And 2 = 2, which is True, so the
        ' second comma is rejected. Any other key gives 0 And 2 = 0, which is False. The whole
        ' existing text is searched, so a comma typed over a selected comma is still rejected.
        If eventArgs.KeyChar = ChrW(44) And InStr(txtVariavel01.Text, ",") Then
            eventArgs.KeyChar = vbNullChar
        Else
            ' Allows only the characters 48 to 57 ('0' to '9'), backspace (8) and comma (44).
            If (eventArgs.KeyChar < ChrW(48) Or eventArgs.KeyChar > ChrW(57)) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ChrW(44) Then
                eventArgs.KeyChar = vbNullChar
            End If
            ' This Else branch also runs for keys that were just nulled, such as letters. Even a
            ' rejected keystroke resets the progress bar and disables btnOk, and that sends the
            ' tab handler back to demanding a new calculation.
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same filtering and reset as txtVariavel01, here to txtVariavel02.
    ''' </summary>
    Private Sub txtVariavel02_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel02.KeyPress
        Select Case eventArgs.KeyChar
            Case "."c
                eventArgs.KeyChar = ChrW(44)
        End Select

        If eventArgs.KeyChar = ChrW(44) And InStr(txtVariavel02.Text, ",") Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < ChrW(48) Or eventArgs.KeyChar > ChrW(57)) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ChrW(44) Then
                eventArgs.KeyChar = vbNullChar
            End If
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same filtering and reset as txtVariavel01, here to txtVariavel03.
    ''' </summary>
    Private Sub txtVariavel03_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel03.KeyPress
        Select Case eventArgs.KeyChar
            Case "."c
                eventArgs.KeyChar = ChrW(44)
        End Select

        If eventArgs.KeyChar = ChrW(44) And InStr(txtVariavel03.Text, ",") Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < ChrW(48) Or eventArgs.KeyChar > ChrW(57)) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ChrW(44) Then
                eventArgs.KeyChar = vbNullChar
            End If
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 inside this handler raises SelectedIndexChanged again. On that
    ''' second call the index is already 0, so no second message appears and the handler does not
    ''' loop.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged

        Static tabAtual As Int16 = TabControl.SelectedIndex

        ' Checks the inputs first, so an empty box shows the incomplete-data message even when
        ' btnOk is disabled as well.
        If txtVariavel01.Text = "" Or txtVariavel02.Text = "" Or txtVariavel03.Text = "" Then
            If TabControl.SelectedIndex <> 0 Then
                TabControl.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf btnOk.Enabled = False Then
            If TabControl.SelectedIndex <> 0 Then
                TabControl.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handlers with an empty body that carry a Handles clause stay wired to their controls, and
    ''' the events they receive have no effect.
    ''' </summary>
    Private Sub GridPontos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridPontos.CellContentClick

    End Sub

    Private Sub lblVariavel01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel01.Click

    End Sub


    Private Sub lblEntradaDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEntradaDados.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GridRelatorioDados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub picGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGraphic.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub


    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblVariavel04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdsir_TabManning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsir_TabManning.Click
        frmTuneisGv.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel02.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Moving to tab 2 goes through TabControl_SelectedIndexChanged. That handler returns to tab 0
    ''' if an input is empty or btnOk is disabled.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabControl.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Kills every process named EXCEL whose main window title is empty or whitespace, whichever
    ''' program started it. Dispose() is called before the loop and before Me.Close().
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dispose()

        For Each excels As Process In Process.GetProcessesByName("EXCEL")
            If excels.MainWindowTitle.Trim = "" Then
                excels.Kill()
            End If
        Next
        Me.Close()
    End Sub


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub TabPage01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage01.Click

    End Sub

    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesGVTabMP.Show()
    End Sub

    ''' <summary>
    ''' Runs the same Excel cleanup as Button4_Click and then closes the form, which also triggers
    ''' the cleanup in FormClosing.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each excels As Process In Process.GetProcessesByName("EXCEL")
            If excels.MainWindowTitle.Trim = "" Then
                excels.Kill()
            End If
        Next
        Me.Close()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub coefld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesGVTabMPP.Show()

    End Sub

    Private Sub GridRelatorioDados_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtVariavel03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel03.TextChanged

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Elmontante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmReferenciasLDLE.Show()
    End Sub

    ''' <summary>
    ''' Opens frmImagensGV. Button2 is clickable only after Elmontante or Eljusante has been
    ''' checked.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmImagensGV.Show()
    End Sub

    Private Sub frameDados_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frameDados.Enter

    End Sub

    Private Sub elevacaodados_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checking montante enables the elevation entry and Button2, reversing the defaults set in
    ''' frmSecoesTuneisGV_Load.
    ''' </summary>
    Private Sub Elmontante_CheckedChanged_(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elmontante.CheckedChanged
        elevacaodados.Enabled = True
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Checking jusante does the same as Elmontante, so both options enable the same controls.
    ''' </summary>
    Private Sub Eljusante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eljusante.CheckedChanged
        elevacaodados.Enabled = True
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Choosing no boundary condition disables the elevation box and clears it; setting Text to
    ''' Nothing leaves it as an empty string. It also disables Button2.
    ''' </summary>
    Private Sub semCC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles semCC.CheckedChanged
        elevacaodados.Enabled = False
        elevacaodados.Text = Nothing
        Button2.Enabled = False
    End Sub


    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The input frames, the boundary-condition frame, btnOk and the elevation box all start
    ''' disabled. Because btnOk is disabled, the tab handler keeps the user on the first tab from
    ''' the start.
    ''' </summary>
    Private Sub frmSecoesTuneisGV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frameDados.Enabled = False
        frameCond.Enabled = False
        btnOk.Enabled = False
        elevacaodados.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every close of this form, including Me.Close() from the buttons, and applies the
    ''' same blank-title Excel process filter as Button4_Click.
    ''' </summary>
    Private Sub frmSecoesTuneisGV_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        For Each p As Process In Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim = "" Then p.Kill()
        Next
    End Sub
End Class
