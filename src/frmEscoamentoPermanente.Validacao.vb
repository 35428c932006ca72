' Validates the user's entries on the steady-flow form and arranges the input and result fields
' for either three or four inputs. Both routines use optcs_FUniversal.CausesValidation as a mode
' flag, not as a validation setting. rotina3 has to run after that flag changes, so the visible
' fields match what cmdcs_calcular_Click checks. The click handler moves through labelled jumps to
' one of two warnings or to Cálculo. It leaves controleEscPermanente at 0 or 1, and at Fim that
' value decides whether the progress bar and Timer1 start.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the layout between the three-input mode (flag False) and the four-input mode (flag
    ''' True). Each mode has its own fixed twip positions.
    ''' </summary>
    Public Sub rotina3()
        ' In three-input mode, the fourth input, its tab button and the fifth and eighth result
        ' rows are hidden. The remaining rows are moved together to close the gaps.
        If optcs_FUniversal.CausesValidation = False Then
            lblcs_variável4.Visible = False
            txtcs_variável4.Visible = False
            lblcs_resultados5.Visible = False
            lblcs_resultados55.Visible = False
            lblcs_resultados8.Visible = False
            lblcs_resultados88.Visible = False
            cmdcs_Tab2.Visible = False
            ' Inputs sit 420 twips apart. At 96 DPI a pixel is 15 twips, so 1420 twips is about
            ' 94.7 pixels, which CInt rounds to 95.
            lblcs_variável1.Top = CInt(VB6.TwipsToPixelsY(580))
            lblcs_variável2.Top = CInt(VB6.TwipsToPixelsY(1000))
            lblcs_variável3.Top = CInt(VB6.TwipsToPixelsY(1420))
            txtcs_variável1.Top = CInt(VB6.TwipsToPixelsY(580))
            txtcs_variável2.Top = CInt(VB6.TwipsToPixelsY(1000))
            txtcs_variável3.Top = CInt(VB6.TwipsToPixelsY(1420))
            ' Placed one twip above the third input so the button lines up with that row.
            cmdcs_Tab1.Top = CInt(VB6.TwipsToPixelsY(1419))
            ' The six visible result rows are 300 twips apart, from 986 to 2486.
            lblcs_resultados1.Top = CInt(VB6.TwipsToPixelsY(986))
            lblcs_resultados2.Top = CInt(VB6.TwipsToPixelsY(1286))
            lblcs_resultados3.Top = CInt(VB6.TwipsToPixelsY(1586))
            lblcs_resultados4.Top = CInt(VB6.TwipsToPixelsY(1886))
            lblcs_resultados6.Top = CInt(VB6.TwipsToPixelsY(2186))
            lblcs_resultados7.Top = CInt(VB6.TwipsToPixelsY(2486))
            ' The second column of result labels uses the same tops as the first, so each pair
            ' stays on one line.
            lblcs_resultados11.Top = CInt(VB6.TwipsToPixelsY(986))
            lblcs_resultados22.Top = CInt(VB6.TwipsToPixelsY(1286))
            lblcs_resultados33.Top = CInt(VB6.TwipsToPixelsY(1586))
            lblcs_resultados44.Top = CInt(VB6.TwipsToPixelsY(1886))
            lblcs_resultados66.Top = CInt(VB6.TwipsToPixelsY(2186))
            lblcs_resultados77.Top = CInt(VB6.TwipsToPixelsY(2486))
        ElseIf optcs_FUniversal.CausesValidation = True Then
            ' In four-input mode, all rows move up: inputs start at 350 twips, still 420 apart.
            lblcs_variável1.Top = CInt(VB6.TwipsToPixelsY(350))
            lblcs_variável2.Top = CInt(VB6.TwipsToPixelsY(770))
            lblcs_variável3.Top = CInt(VB6.TwipsToPixelsY(1190))
            lblcs_variável4.Top = CInt(VB6.TwipsToPixelsY(1610))
            txtcs_variável1.Top = CInt(VB6.TwipsToPixelsY(350))
            txtcs_variável2.Top = CInt(VB6.TwipsToPixelsY(770))
            txtcs_variável3.Top = CInt(VB6.TwipsToPixelsY(1190))
            txtcs_variável4.Top = CInt(VB6.TwipsToPixelsY(1610))
            cmdcs_Tab1.Top = CInt(VB6.TwipsToPixelsY(1189))
            cmdcs_Tab2.Top = CInt(VB6.TwipsToPixelsY(1609))
            ' Eight result rows, 300 twips apart, from 750 to 2850.
            lblcs_resultados1.Top = CInt(VB6.TwipsToPixelsY(750))
            lblcs_resultados2.Top = CInt(VB6.TwipsToPixelsY(1050))
            lblcs_resultados3.Top = CInt(VB6.TwipsToPixelsY(1350))
            lblcs_resultados4.Top = CInt(VB6.TwipsToPixelsY(1650))
            lblcs_resultados5.Top = CInt(VB6.TwipsToPixelsY(1950))
            lblcs_resultados6.Top = CInt(VB6.TwipsToPixelsY(2250))
            lblcs_resultados7.Top = CInt(VB6.TwipsToPixelsY(2550))
            lblcs_resultados8.Top = CInt(VB6.TwipsToPixelsY(2850))
            lblcs_resultados11.Top = CInt(VB6.TwipsToPixelsY(750))
            lblcs_resultados22.Top = CInt(VB6.TwipsToPixelsY(1050))
            lblcs_resultados33.Top = CInt(VB6.TwipsToPixelsY(1350))
            lblcs_resultados44.Top = CInt(VB6.TwipsToPixelsY(1650))
            lblcs_resultados55.Top = CInt(VB6.TwipsToPixelsY(1950))
            lblcs_resultados66.Top = CInt(VB6.TwipsToPixelsY(2250))
            lblcs_resultados77.Top = CInt(VB6.TwipsToPixelsY(2550))
            lblcs_resultados88.Top = CInt(VB6.TwipsToPixelsY(2850))
            ' Visibility is restored only after the moves, so the hidden controls reappear already
            ' in position.
            lblcs_variável4.Visible = True
            txtcs_variável4.Visible = True
            lblcs_resultados5.Visible = True
            lblcs_resultados55.Visible = True
            lblcs_resultados8.Visible = True
            lblcs_resultados88.Visible = True
            cmdcs_Tab1.Visible = True
            cmdcs_Tab2.Visible = True
        End If
    End Sub

    Private Sub cmdcs_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_calcular.Click
        ' Stops the timer and the OK button, so a previous run's progress cannot continue while
        ' new input is checked.
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        ' 0 means the input passed. Every warning path sets it to 1 before Fim.
        controleEscPermanente = 0
        ' A friction method must be chosen. Otherwise this goes straight to the incomplete-data
        ' warning.
        If optcs_HazenWilliams.Checked = True Or optcs_FUniversal.Checked = True Then
            ' One of the six options for the unknown quantity must also be checked.
            If optcs_vpcu.Checked = True Or optcs_dpcu.Checked = True Or optcs_vzpcu.Checked = True Or optcs_vzv.Checked = True Or optcs_diâmetroV.Checked = True Or optcs_vazãoD.Checked = True Then
                If optcs_FUniversal.CausesValidation = False Then
                    If IsNothing(txtcs_variável1.Text) Or IsNothing(txtcs_variável2.Text) Or IsNothing(txtcs_variável3.Text) Then
                        GoTo Falta_dados
                    End If
                    Dim entrada1 As Object = Trim((txtcs_variável1.Text))
                    Dim entrada2 As Object = Trim((txtcs_variável2.Text))
                    Dim entrada3 As Object = Trim((txtcs_variável3.Text))
                    ' Input made only of spaces trims to an empty string and counts as missing,
                    ' not as wrong.
                    If entrada1 = "" Or entrada2 = "" Or entrada3 = "" Then
                        GoTo Falta_dados
                    End If
                    ' This handler stays active during the later call to Cálculo. An error there
                    ' that Cálculo does not handle itself also ends at the incompatible-data
                    ' warning.
                    On Error GoTo Erro
                    ' CSng parses using the current culture. Text such as "abc" raises an error
                    ' and jumps to Erro.
                    entrada1 = CSng(txtcs_variável1.Text)
                    entrada2 = CSng(txtcs_variável2.Text)
                    entrada3 = CSng(txtcs_variável3.Text)
                    ' A zero or negative value, such as "0" or "-3", is also rejected as
                    ' incompatible.
                    If entrada1 <= 0 Or entrada2 <= 0 Or entrada3 <= 0 Then GoTo Erro
                    ' Jumps over the Erro label, so valid input reaches the calculation and not
                    ' the warning.
                    GoTo Cálculo
Erro:
                    GoTo Dados_errados
Cálculo:
                    Call Cálculo()
                ElseIf optcs_FUniversal.CausesValidation = True Then
                    If IsNothing(txtcs_variável1.Text) Or IsNothing(txtcs_variável2.Text) Or IsNothing(txtcs_variável3.Text) Or IsNothing(txtcs_variável4.Text) Then
                        GoTo Falta_dados
                    End If
                    Dim entrada1 As Object = Trim((txtcs_variável1.Text))
                    Dim entrada2 As Object = Trim((txtcs_variável2.Text))
                    Dim entrada3 As Object = Trim((txtcs_variável3.Text))
                    Dim entrada4 As Object = Trim((txtcs_variável4.Text))
                    If entrada1 = "" Or entrada2 = "" Or entrada3 = "" Or entrada4 = "" Then
                        GoTo Falta_dados
                    End If
                    ' Same checks as the three-input branch, with the fourth field added.
                    On Error GoTo Erro3
                    entrada1 = CSng(txtcs_variável1.Text)
                    entrada2 = CSng(txtcs_variável2.Text)
                    entrada3 = CSng(txtcs_variável3.Text)
                    entrada4 = CSng(txtcs_variável4.Text)
                    If entrada1 <= 0 Or entrada2 <= 0 Or entrada3 <= 0 Or entrada4 <= 0 Then GoTo Erro3
                    GoTo Cálculo3
Erro3:
                    GoTo Dados_errados
Cálculo3:
                    Call Cálculo()
                End If
            Else
                ' Without a chosen unknown, nothing is validated and the missing-data warning is
                ' shown.
                GoTo Falta_dados
            End If
        Else
            GoTo Falta_dados
        End If
        ' After a successful Cálculo call, the warnings are skipped and control goes to Fim with
        ' the flag still 0.
        GoTo Fim
Falta_dados:
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Returns the user to the first tab so the fields can be corrected.
        SSTabcs.SelectedIndex = 0
        controleEscPermanente = 1
        GoTo Fim
Dados_errados:
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SSTabcs.SelectedIndex = 0
        controleEscPermanente = 1
Fim:
        ' Only a 0 flag starts the progress display. Case 1 leaves the bar at 0, with Timer1 and
        ' cmdOk still disabled.
        Select Case controleEscPermanente
            Case 0
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 100
                ProgressBar1.Value = 0
                ProgressBar1.Style = ProgressBarStyle.Continuous
                ' The progress bar is reset to a 0–100 range before Timer1 is switched on.
                Timer1.Enabled = True
                If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
            Case 1
        End Select
    End Sub
End Class
