' Event handlers for a hydraulic-basin form: on load it clears three numeric inputs and every
' result label, keystroke filters keep those inputs to digits with one comma, and any accepted
' edit voids the last result. The calculate button resets the shared flag controle, calls
' Rotina_erros_bacias, and stops if that routine left controle at 1. Otherwise it starts Timer1
' and the progress bar, enables the result tabs and calls Calculo_Bacias. The other buttons only
' switch the selected tab page or close the form. cmdOk is only ever disabled by these handlers.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmBaciasDissipacao
	Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can bind to these controls' events.
    ''' </summary>
    Public WithEvents cmdTerminar1_bacias As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_bacias As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio1_bacias As System.Windows.Forms.Button
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents lblVelocidadeEntradaResp As System.Windows.Forms.Label
    Public WithEvents lblVelocidadeEntrada As System.Windows.Forms.Label
    Public WithEvents lblAlturaParedeResp As System.Windows.Forms.Label
    Public WithEvents lblAlturaParede As System.Windows.Forms.Label
    Public WithEvents lblBordaLivreResp As System.Windows.Forms.Label
    Public WithEvents lblBordaLivre As System.Windows.Forms.Label
    Public WithEvents cmdBLHelp As System.Windows.Forms.Button
#End Region

    Private Sub cmdCalcular_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_bacias.Click

        ' The flag is cleared before validation, so the check after the call reflects only this
        ' run and not an earlier failed attempt.
        controle = 0
        ' The timer, the bar and cmdOk are reset before validation, so a run that fails leaves no
        ' leftover progress or enabled Ok button.
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False

        'chamar verificacao de erros
        Call Rotina_erros_bacias()
        ' On exit here the timer stays off and cmdOk stays disabled, because they were reset
        ' above.
        If controle = 1 Then 'sair se achar erros
            Exit Sub
        End If

        'determinar max e min da barra de progresso
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Timer1.Enabled = True 'ativar a bara de progresso
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

        'habilita abas para visualizar o calculo
        _SSTabBacias_TabPage1.Enabled = True
        ' The tab pages are enabled before Calculo_Bacias runs, so its results can be viewed once
        ' it returns.
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True
        ' Calculo_Bacias runs after the timer is switched on, so the progress display is already
        ' running while it computes.
        Call Calculo_Bacias() 'chamada a rotina de calculo
        Me.cmdOk.Focus()

    End Sub

    Private Sub cmdCancelar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_bacias.Click

        Me.Close()

    End Sub

    Private Sub cmdRelatorio1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_bacias.Click


        'chamada do botão cmdRelatorio1 para imprimir os dados do relatorio
        SSTabBacias.SelectedIndex = 3 'chamada a tabscontrol bacias

        'habilita abas para visualizar a impressão
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True

    End Sub

    Private Sub cmdRelatorio2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_bacias.Click

        SSTabBacias.SelectedIndex = 3 'chamada a tabscontrol bacias

        'habilita abas para visualizar a impressão
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True

    End Sub

    Private Sub cmdSalvar_como_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Call Salvar_como_Bacias()

    End Sub

    Private Sub cmdTerminar1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_bacias.Click

        Me.Close()

    End Sub

    Private Sub cmdTerminar2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_bacias.Click

        Me.Close()

    End Sub

    Private Sub cmdTerminar3_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_bacias.Click

        Me.Close()

    End Sub

    Private Sub cmdVisualizar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_bacias.Click

        ' Index 2 selects the third tab page. Focus then moves to the second report button, so
        ' pressing Enter continues to the report.
        SSTabBacias.SelectedIndex = 2 'chamada da tabscontrol_bacias

        'habilita abas para visualizar impressao
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True

        cmdRelatorio2_bacias.Focus()

    End Sub

    ''' <summary>
    ''' Text boxes are set to Nothing, which shows as empty, while result labels get a single space,
    ''' clearing any values left from a previous calculation.
    ''' </summary>
    Private Sub frmBacias_de_dissipacao_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'inicia janela onde estao os textbox
        SSTabBacias.SelectedIndex = 0

        'desabilita botao Ok da tabscontrol
        cmdOk.Enabled = False
        'Programa inicia limpando os campos necessarios

        txtVazao_Bacias.Text = Nothing
        txtLargura_bacias.Text = Nothing
        txtY1_bacias.Text = Nothing

        lblResp_Tipo_bacias.Text = " "
        lblResp_Froude_bacias.Text = " "
        lblResp_Y2_bacias.Text = " "
        lblResp_lL_bacias.Text = " "
        lblResp_Energia_bacias.Text = " "
        lblRespA_bacias.Text = " "
        lblRespB_bacias.Text = " "
        lblRespC_bacias.Text = " "
        lblRespw1_bacias.Text = " "
        lblRespw3_bacias.Text = " "
        lblRespS1_bacias.Text = " "
        lblRespS3_bacias.Text = " "
        lblResph1_bacias.Text = " "
        lblResph3_bacias.Text = " "
        lblResph4_bacias.Text = " "
        lblRespD_bacias.Text = " "
        lblRespLIII_bacias.Text = " "
        lblClassificacao_bacia.Text = " "
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, not only on first display, so the cursor
    ''' always returns to the discharge box.
    ''' </summary>
    Private Sub frmBacias_de_dissipacao_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        txtVazao_Bacias.Focus()

    End Sub

    ''' <summary>
    ''' Filters keystrokes: a '.' is turned into ',', a second comma is refused, and any key other
    ''' than a digit, backspace (ChrW(8)) or comma is replaced by Chr(0) so nothing is inserted. For
    ''' example, typing 2.5.1 gives "2,51".
    ''' </summary>
    Private Sub txtVazao_Bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_Bacias.KeyPress

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c

        'chamada da caixa de vazao sao permitidos somente numeros inteiros e ","
        If eventArgs.KeyChar = ","c And InStr(txtVazao_Bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' These resets run for every key except a refused second comma, including letters that
            ' were blocked, so the earlier result is voided and the user must recalculate.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as the discharge box, applied to the width input.
    ''' </summary>
    Private Sub txtLargura_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_bacias.KeyPress

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c

        'chamada da caixa de largura sao permitidos somente numeros inteiros e ","
        If eventArgs.KeyChar = ","c And InStr(txtLargura_bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as the discharge box, applied to the Y1 input.
    ''' </summary>
    Private Sub txtY1_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtY1_bacias.KeyPress

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c

        'chamada da caixa de Y1 é sao permitidos somente numeros inteiros e ","
        If eventArgs.KeyChar = ","c And InStr(txtY1_bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

End Class
