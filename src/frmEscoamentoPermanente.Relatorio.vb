' Checks tab changes on the steady-flow form, builds a two-column report grid, and clears txtcs_Hf
' when the inputs change. The tab handler lets the user leave the first tab only after picking a
' formula option, one of six unknown options, and filling the numeric boxes with positive values.
' Otherwise it sends the user back to tab 0 with a warning. Relatório and Hf_rotina both depend on
' optcs_FUniversal.Checked: when checked, there is a fourth input (txtcs_variável4) and one more
' result row, so every later grid row moves down by one. The Static tab index and the
' Auxil1/Auxil2 arrays keep state between calls.
Imports System.Math

Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run from the outermost Select down: first a formula option, then an unknown option,
    ''' then non-empty text, then positive numbers, then cmdOk. The first check that fails sends the
    ''' user back to tab 0 with a message. Setting SelectedIndex raises this event again, so the
    ''' nested call runs with index 0.
    ''' </summary>
    Private Sub SSTabcs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcs.SelectedIndexChanged

        ' Static, so it is set from SelectedIndex only on the first call and keeps its value
        ' between calls; Bypass writes it after each pass.
        Static IndiceAtualAbas As Short = SSTabcs.SelectedIndex

        Dim VarTemp, VarTemp1, VarTemp2, VarTemp3 As Object

        ' Or of two Booleans is True when either option is checked, so Case False means no formula
        ' has been chosen yet.
        Select Case optcs_HazenWilliams.Checked Or optcs_FUniversal.Checked

            Case False
                ' This guard means warnings appear only when moving away from tab 0. The nested
                ' event caused by the reset sees index 0 and does nothing, so the message is not
                ' shown twice.
                If SSTabcs.SelectedIndex <> 0 Then
                    SSTabcs.SelectedIndex = 0
                    MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
                End If

            Case True

                ' At least one of these six options must be checked before any field is read.
                Select Case optcs_vpcu.Checked Or optcs_dpcu.Checked Or optcs_vzpcu.Checked Or optcs_vzv.Checked Or optcs_diâmetroV.Checked Or optcs_vazãoD.Checked

                    Case False
                        If SSTabcs.SelectedIndex <> 0 Then
                            SSTabcs.SelectedIndex = 0
                            MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
                        End If

                    Case True

                        ' This branches on the CausesValidation property of the universal option,
                        ' not on Checked. The True branch also requires the fourth text box.
                        Select Case optcs_FUniversal.CausesValidation

                            Case False

                                VarTemp = Trim(txtcs_variável1.Text)
                                VarTemp1 = Trim(txtcs_variável2.Text)
                                VarTemp2 = Trim(txtcs_variável3.Text)

                                ' Trim runs first, so a box holding only spaces counts as empty.
                                If VarTemp = "" Or VarTemp1 = "" Or VarTemp2 = "" Then
                                    If SSTabcs.SelectedIndex <> 0 Then
                                        SSTabcs.SelectedIndex = 0
                                        MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
                                    End If
                                Else
                                    ' From here, if any CSng call fails (for example on "abc"),
                                    ' control jumps to ERRO1 and the user gets the
                                    ' incompatible-data message, not an exception.
                                    On Error GoTo ERRO1

                                    VarTemp = CSng(txtcs_variável1.Text)
                                    VarTemp1 = CSng(txtcs_variável2.Text)
                                    VarTemp2 = CSng(txtcs_variável3.Text)

                                    ' Zero or negative values are rejected, e.g. "0" or "-2" in
                                    ' any of the three boxes.
                                    If VarTemp <= 0 Or VarTemp1 <= 0 Or VarTemp2 <= 0 Then
                                        If SSTabcs.SelectedIndex <> 0 Then
' Reached both from a failed conversion and from a non-positive value. GoTo Bypass skips the cmdOk
' check.
ERRO1:
                                            SSTabcs.SelectedIndex = 0
                                            MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
                                            GoTo Bypass
                                        End If
                                    Else
                                        ' The cmdOk.Enabled = True case falls straight through, so
                                        ' the tab change stands and nothing is calculated.
                                        If cmdOk.Enabled = False Then
                                            If SSTabcs.SelectedIndex <> 0 Then
                                                SSTabcs.SelectedIndex = 0
                                                MsgBox("Clique em Calcular para efetivar os cálculos.", 64, "Aviso!")
                                                GoTo Bypass
                                            End If

                                            ' Runs only when tab 0 is selected, because any other
                                            ' index returns to Bypass just above.
                                            Cálculo()
                                        End If
                                    End If
                                End If

                            Case True

                                VarTemp = Trim(txtcs_variável1.Text)
                                VarTemp1 = Trim(txtcs_variável2.Text)
                                VarTemp2 = Trim(txtcs_variável3.Text)
                                ' This fourth value is only required to be non-empty. It is not
                                ' converted or range-checked below.
                                VarTemp3 = Trim(txtcs_variável4.Text) 'Rugosidade

                                'select case para checar entradas numericas nao vazias para
                                'calcular pelo D'arcy Weisbach e VPCU
                                If VarTemp = "" Or VarTemp1 = "" Or VarTemp2 = "" Or VarTemp3 = "" Then
                                    If SSTabcs.SelectedIndex <> 0 Then
                                        SSTabcs.SelectedIndex = 0
                                        MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
                                    End If
                                Else
                                    ' Same handling as ERRO1: a failed CSng lands in ERRO2, which
                                    ' resets the tab and warns about incompatible data.
                                    On Error GoTo ERRO2

                                    VarTemp = CSng(txtcs_variável1.Text)
                                    VarTemp1 = CSng(txtcs_variável2.Text)
                                    VarTemp2 = CSng(txtcs_variável3.Text)

                                    If VarTemp <= 0 Or VarTemp1 <= 0 Or VarTemp2 <= 0 Then
                                        If SSTabcs.SelectedIndex <> 0 Then
ERRO2:
                                            SSTabcs.SelectedIndex = 0
                                            MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
                                            GoTo Bypass
                                        End If
                                    Else
                                        If cmdOk.Enabled = False Then
                                            If SSTabcs.SelectedIndex <> 0 Then
                                                SSTabcs.SelectedIndex = 0
                                                MsgBox("Clique em Calcular para efetivar os cálculos.", 64, "Aviso!")
                                                GoTo Bypass
                                            End If

                                            Cálculo()
                                        End If
                                    End If
                                End If

                        End Select

                End Select

        End Select

' Every path that leaves early ends here, so the stored index always matches the tab that ends up
' selected.
Bypass:
        IndiceAtualAbas = SSTabcs.SelectedIndex 'recupera o valor da última aba pressionada

    End Sub


    ''' <summary>
    ''' Edits the grid's existing default and header styles in place, so the grid's existing cells
    ''' take on the changes. Every call creates new Font objects.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)


        Dim estilo As DataGridViewCellStyle
        estilo = dataGrid.DefaultCellStyle
        estilo.Font = New Font("Calibri", 11, FontStyle.Regular)
        estilo.ForeColor = Color.Black
        estilo.BackColor = Color.White
        ' Selection colours match the normal colours, so selecting a cell does not change how it
        ' looks in the report.
        estilo.SelectionBackColor = Color.White
        estilo.SelectionForeColor = Color.Black


        Dim estiloHead As DataGridViewCellStyle
        estiloHead = dataGrid.ColumnHeadersDefaultCellStyle
        estiloHead.Font = New Font("Calibri", 12, FontStyle.Regular)

    End Sub


    ''' <summary>
    ''' Fills a two-column grid (labels in column 0, values in column 1) with the inputs and then
    ''' the results. Row positions depend on optcs_FUniversal.Checked, and both Select blocks below
    ''' must use the same positions.
    ''' </summary>
    Public Sub Relatório()

        configuraDataGrid(GridRelatorioDados)
        ' Clearing first means repeated calls rebuild the report instead of adding more rows.
        GridRelatorioDados.Rows.Clear()

        With GridRelatorioDados
            .Rows.Add()

            ' Both cells of row 0 become HMergedCell with LeftColumn 0 and RightColumn 1, making a
            ' title row across the two columns.
            For i As Integer = 0 To 1
                .Rows(0).Cells(i) = New HMergedCell
                With DirectCast(.Rows(0).Cells(i), HMergedCell)
                    .LeftColumn = 0
                    .RightColumn = 1
                End With
            Next

            ' DataGridView.Item takes column first, then row, so this is column 0 of row 0.
            .Item(0, 0).Value = "Dados de Entrada"

            Select Case optcs_FUniversal.Checked
                Case False
                    ' Fifteen more rows plus the title row give rows 0 to 15: inputs 1–3, a blank
                    ' row 4, a header row 5 and results 6–12. Rows 13–15 stay empty.
                    For i As Integer = 0 To 14
                        .Rows.Add()
                    Next
                    .Item(0, 1).Value = lblcs_variável1.Text
                    .Item(0, 2).Value = lblcs_variável2.Text
                    .Item(0, 3).Value = lblcs_variável3.Text

                    .Item(1, 1).Value = txtcs_variável1.Text
                    .Item(1, 2).Value = txtcs_variável2.Text
                    .Item(1, 3).Value = txtcs_variável3.Text

                    For i As Integer = 0 To 1
                        ' Row 4 is a blank merged spacer between inputs and results.
                        .Rows(4).Cells(i) = New HMergedCell
                        With DirectCast(.Rows(4).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next


                    .Item(0, 4).Value = ""

                    For i As Integer = 0 To 1
                        .Rows(5).Cells(i) = New HMergedCell
                        With DirectCast(.Rows(5).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    .Item(0, 5).Value = "Resultados"
                Case True

                    ' Seventeen more rows give rows 0 to 17: inputs 1–4, a blank row 5, a header
                    ' row 6 and results 7–14. Rows 15–17 stay empty.
                    For i As Integer = 0 To 16
                        .Rows.Add()
                    Next
                    .Item(0, 1).Value = lblcs_variável1.Text
                    .Item(0, 2).Value = lblcs_variável2.Text
                    .Item(0, 3).Value = lblcs_variável3.Text
                    .Item(0, 4).Value = lblcs_variável4.Text

                    .Item(1, 1).Value = txtcs_variável1.Text
                    .Item(1, 2).Value = txtcs_variável2.Text
                    .Item(1, 3).Value = txtcs_variável3.Text
                    .Item(1, 4).Value = txtcs_variável4.Text

                    For i As Integer = 0 To 1
                        .Rows(5).Cells(i) = New HMergedCell
                        With DirectCast(.Rows(5).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    .Item(0, 5).Value = ""

                    For i As Integer = 0 To 1
                        .Rows(6).Cells(i) = New HMergedCell
                        With DirectCast(.Rows(6).Cells(i), HMergedCell)
                            .LeftColumn = 0
                            .RightColumn = 1
                        End With
                    Next
                    .Item(0, 6).Value = "Resultados"
            End Select


            ' Fills the result rows laid out above. Row numbers here must follow the spacer and
            ' header positions chosen in the first Select.
            Select Case optcs_FUniversal.Checked
                Case False
                    .Item(0, 6).Value = lblcs_resultados1.Text
                    .Item(0, 7).Value = lblcs_resultados2.Text
                    .Item(0, 8).Value = lblcs_resultados3.Text
                    .Item(0, 9).Value = lblcs_resultados4.Text
                    .Item(0, 10).Value = lblcs_resultados5.Text
                    .Item(0, 11).Value = lblcs_resultados6.Text
                    .Item(0, 12).Value = lblcs_resultados7.Text

                    .Item(1, 6).Value = lblcs_resultados11.Text
                    .Item(1, 7).Value = lblcs_resultados22.Text
                    .Item(1, 8).Value = lblcs_resultados33.Text
                    .Item(1, 9).Value = lblcs_resultados44.Text
                    .Item(1, 10).Value = lblcs_resultados55.Text
                    .Item(1, 11).Value = lblcs_resultados66.Text
                    .Item(1, 12).Value = lblcs_resultados77.Text

                Case True
                    ' Results start at row 7, one lower than the other case, because the fourth
                    ' input takes row 4. This branch also writes an eighth result.
                    .Item(0, 7).Value = lblcs_resultados1.Text
                    .Item(0, 8).Value = lblcs_resultados2.Text
                    .Item(0, 9).Value = lblcs_resultados3.Text
                    .Item(0, 10).Value = lblcs_resultados4.Text
                    .Item(0, 11).Value = lblcs_resultados5.Text
                    .Item(0, 12).Value = lblcs_resultados6.Text
                    .Item(0, 13).Value = lblcs_resultados7.Text
                    .Item(0, 14).Value = lblcs_resultados8.Text

                    .Item(1, 7).Value = lblcs_resultados11.Text
                    .Item(1, 8).Value = lblcs_resultados22.Text
                    .Item(1, 9).Value = lblcs_resultados33.Text
                    .Item(1, 10).Value = lblcs_resultados44.Text
                    .Item(1, 11).Value = lblcs_resultados55.Text
                    .Item(1, 12).Value = lblcs_resultados66.Text
                    .Item(1, 13).Value = lblcs_resultados77.Text
                    .Item(1, 14).Value = lblcs_resultados88.Text
            End Select

        End With


    End Sub


    Private Sub SalvarComo()

    End Sub

    ''' <summary>
    ''' Compares the current inputs with those from the previous call and clears txtcs_Hf and
    ''' lblcs_Hf3 if any value differs. Arrays are used from index 1, with 3 or 4 entries depending
    ''' on optcs_FUniversal.Checked.
    ''' </summary>
    Public Sub Hf_rotina()

        Dim cont As Short

        Select Case optcs_FUniversal.Checked
            Case False

                ' The last call's values move to Auxil2 before Auxil1 is reloaded, so the
                ' comparison below is old against new.
                For cont = 1 To 3
                    Auxil2(cont) = Auxil1(cont)
                Next cont

                ' No On Error here, so text that CSng cannot convert raises an exception to the
                ' caller.
                Auxil1(1) = CSng(txtcs_variável1.Text)
                Auxil1(2) = CSng(txtcs_variável2.Text)
                Auxil1(3) = CSng(txtcs_variável3.Text)

                For cont = 1 To 3
                    ' Example: old 100, 0.2, 50 and new 100, 0.25, 50 differ at index 2, so both
                    ' fields are cleared and the loop stops. Any one difference gives the same
                    ' result.
                    If Auxil2(cont) <> Auxil1(cont) Then
                        txtcs_Hf.Text = ""
                        lblcs_Hf3.Text = ""
                        Exit Sub
                    End If
                Next cont


            Case True

                ' In this branch Auxil1(4) is copied too. It holds whatever the last four-input
                ' call stored.
                For cont = 1 To 4
                    Auxil2(cont) = Auxil1(cont)
                Next cont

                Auxil1(1) = CSng(txtcs_variável1.Text)
                Auxil1(2) = CSng(txtcs_variável2.Text)
                Auxil1(3) = CSng(txtcs_variável3.Text)
                Auxil1(4) = CSng(txtcs_variável4.Text)

                For cont = 1 To 4
                    If Auxil2(cont) <> Auxil1(cont) Then
                        txtcs_Hf.Text = ""
                        lblcs_Hf3.Text = ""
                        Exit Sub
                    End If
                Next cont
        End Select


    End Sub

    ''' <summary>
    ''' Button1 only calls exportarExcel.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        exportarExcel()
    End Sub
End Class
