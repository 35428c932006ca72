' Collects five numeric inputs for a stepped-chute calculation, checks them and starts the
' calculation and its progress display. Each input box filters its keystrokes to digits, backspace
' and one comma, turning a typed period into a comma. Any accepted edit stops Timer1, zeroes
' ProgressBar1 and disables cmdOk. The calculate button clears controleSkimming and calls
' Rotina_erros_Escadas. That routine either flags bad input by setting controleSkimming to 1, or
' runs Calculo_Escadas, restarts the progress bar with Timer1 and enables tab pages 1 to 3; the
' remaining buttons close the form or switch tabs.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
    Public WithEvents cmdRiscoCavitacao As System.Windows.Forms.Button
    Public WithEvents cmdRiscoCavitacao2 As System.Windows.Forms.Button
    Public WithEvents cmdInfo As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' The reset to 0 is needed because Rotina_erros_Escadas only ever sets controleSkimming to 1
    ''' and later reads it to decide whether to start the progress bar. Without this reset, one
    ''' rejected run would stop every later run from starting the progress bar.
    ''' </summary>
    Private Sub cmdCalcular_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_Escadas.Click

        controleSkimming = 0
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        Timer1.Enabled = False
        Call Rotina_erros_Escadas()

    End Sub

    Private Sub cmdCancelar_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_Escadas.Click

        Me.Close()

    End Sub

    Private Sub cmdRelatorio1_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_Escadas.Click

        ' Both report buttons go to the same tab, index 5.
        SSTabEscadas.SelectedIndex = 5

    End Sub

    Private Sub cmdRelatorio2_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_Escadas.Click

        SSTabEscadas.SelectedIndex = 5

    End Sub

    Private Sub cmdSalvar_como_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Call Salvar_como_Escadas()

    End Sub

    Private Sub cmdTerminar1_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_Escadas.Click

        Me.Close()

    End Sub

    Private Sub cmdTerminar2_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_Escadas.Click

        Me.Close()

    End Sub

    Private Sub cmdTerminar3_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_Escadas.Click

        Me.Close()

    End Sub

    Private Sub cmdVisualizar_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_Escadas.Click

        SSTabEscadas.SelectedIndex = 2

    End Sub

    ''' <summary>
    ''' Starts on tab 0 with cmdOk disabled, all five inputs empty and every result label blanked.
    ''' </summary>
    Private Sub frmEscadas_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ToolTip1.SetToolTip(cmdInfo, "Referência")
        cmdOk.Enabled = False
        SSTabEscadas.SelectedIndex = 0

        ' Empty input text fails IsNumeric in Rotina_erros_Escadas, so calculating straight after
        ' load shows the incomplete-data message.
        txtVazao_Escadas.Text = vbNullString
        txtAltura_Escadas.Text = vbNullString
        txtComprimento_Escada.Text = vbNullString
        txtLargura_Escadas.Text = vbNullString
        txtAltura_degr_Escadas.Text = vbNullString

        ' Result labels get a single space rather than empty text.
        lblProf_critica2_Escadas.Text = " "
        lblProfVertice2_Escadas.Text = " "
        lblAngulo2_Escadas.Text = " "
        lblAlt_Total2_Escadas.Text = " "
        lblHw2_Escadas.Text = " "
        lblS2_Escadas.Text = " "
        lblL2_Escadas.Text = " "
        lblResp_Angulo_Escadas.Text = " "
        lblResp_q_Escadas.Text = " "
        lblResp_Yc_Escadas.Text = " "
        lblResp_Concent_Escadas.Text = " "
        lblResp_Atrito_Escadas.Text = " "
        lblResp_Y09_Escadas.Text = " "
        lblResp_Alt_parede_Escadas.Text = " "
        lblResp_Veloc_Escadas.Text = " "
        lblResp_Energia_Escadas.Text = " "

    End Sub

    Private Sub txtVazao_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_Escadas.KeyPress
        ' Code 46 is the period and 44 is the comma, so either key yields a comma in the box.
        Select Case Asc(eventArgs.KeyChar)
            Case 46
                eventArgs.KeyChar = Chr(44)
        End Select

        ' With Option Strict Off, the Boolean is combined bitwise with InStr's position: True is
        ' -1, so the test is nonzero exactly when a comma is already present. For example, with
        ' text "12,5" a typed comma gives -1 And 3 = 3, and the key is replaced with Chr(0), so
        ' nothing is inserted.
        If eventArgs.KeyChar = Chr(44) And InStr(txtVazao_Escadas.Text, ",") Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Everything outside '0'..'9' except backspace (8) and comma is blanked out. Letters,
            ' spaces and minus signs never reach the text, so negative values can't be typed.
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' This reset runs for every key that reaches this branch, including ones blanked just
            ' above; only a second comma skips it.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset as the flow-rate box, applied to this box.
    ''' </summary>
    Private Sub txtAltura_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_Escadas.KeyPress
        Select Case Asc(eventArgs.KeyChar)
            Case 46
                eventArgs.KeyChar = Chr(44)
        End Select

        If eventArgs.KeyChar = Chr(44) And InStr(txtAltura_Escadas.Text, ",") Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset as the flow-rate box, applied to this box.
    ''' </summary>
    Private Sub txtComprimento_Escada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtComprimento_Escada.KeyPress
        Select Case Asc(eventArgs.KeyChar)
            Case 46
                eventArgs.KeyChar = Chr(44)
        End Select

        If eventArgs.KeyChar = Chr(44) And InStr(txtComprimento_Escada.Text, ",") Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset as the flow-rate box, applied to this box.
    ''' </summary>
    Private Sub txtLargura_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_Escadas.KeyPress
        Select Case Asc(eventArgs.KeyChar)
            Case 46
                eventArgs.KeyChar = Chr(44)
        End Select

        If eventArgs.KeyChar = Chr(44) And InStr(txtLargura_Escadas.Text, ",") Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as the flow-rate box, applied to this box.
    ''' </summary>
    Private Sub txtAltura_degr_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_degr_Escadas.KeyPress
        Select Case Asc(eventArgs.KeyChar)
            Case 46
                eventArgs.KeyChar = Chr(44)
        End Select

        If eventArgs.KeyChar = Chr(44) And InStr(txtAltura_degr_Escadas.Text, ",") Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Validates in two stages: every field must parse as a number, then the first three values
    ''' must be positive. On failure it returns to tab 0, shows a message, focuses the flow-rate box
    ''' and sets controleSkimming to 1; on success it calls Calculo_Escadas and then starts the
    ''' progress display.
    ''' </summary>
    Sub Rotina_erros_Escadas()

        Dim Q, Y, L, S, Aux As Double

        ' Empty fields and fields that do not form a number, such as a lone comma, are caught
        ' here. The key filter keeps out everything but digits and commas.
        If Not IsNumeric(txtVazao_Escadas.Text) Or Not IsNumeric(txtAltura_Escadas.Text) Or Not IsNumeric(txtComprimento_Escada.Text) Or Not IsNumeric(txtLargura_Escadas.Text) Or Not IsNumeric(txtAltura_degr_Escadas.Text) Then
            SSTabEscadas.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Escadas.Focus()
            controleSkimming = 1
        Else
            ' IsNumeric and CDbl both read the text with the current culture's number format.
            Q = CDbl(txtVazao_Escadas.Text)
            Y = CDbl(txtAltura_Escadas.Text)
            L = CDbl(txtComprimento_Escada.Text)
            S = CDbl(txtLargura_Escadas.Text)
            Aux = CDbl(txtAltura_degr_Escadas.Text)

            ' Only Q, Y and L are tested; S and Aux are parsed but take no part in this check. For
            ' example, Q = 0 with the other fields valid shows the incompatible-data message and
            ' skips Calculo_Escadas.
            If Q > 0 And Y > 0 And L > 0 Then

                Call Calculo_Escadas()
            Else
                SSTabEscadas.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtVazao_Escadas.Focus()
                controleSkimming = 1
            End If
        End If

        ' The flag is read after the whole validation and calculation block. A value of 0 falls
        ' through to the progress bar, and 1 returns without touching the bar or the tab pages.
        If controleSkimming = 0 Then
        ElseIf controleSkimming = 1 Then
            Exit Sub
        End If

        ' The bar is reset to a 0 to 100 range before Timer1 is enabled; the timer's own handler
        ' is what advances it.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum

        ' Pages 1 to 3 are enabled only after a run that passed validation. Later edits in the
        ' input boxes do not disable them again.
        SSTabEscadas.TabPages.Item(1).Enabled = True
        SSTabEscadas.TabPages.Item(2).Enabled = True
        SSTabEscadas.TabPages.Item(3).Enabled = True

    End Sub

End Class
