' Runs the form's event handling: it checks the three numeric inputs as they are typed, starts the
' calculation, moves between tab pages and closes the form. Clicking calculate sets the shared
' flag controle to 0 and calls Rotina_erros_bacias; if the flag is 1 afterwards, the click stops
' before Calculo_Bacias runs. cmdOk is disabled when the form loads, when a calculation starts and
' whenever an input keystroke is processed, so any edit to an input needs a new calculation.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb.OleDbConnection
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Runtime.InteropServices.Marshal

Partial Class CopyOffrmBaciasDissipacao
	Inherits System.Windows.Forms.Form
#Region "Código gerado pelo Windows Form Designer "
	''' <summary>
	''' These controls are declared WithEvents so that the Handles clauses below can bind their
	''' Click events.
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
	
  ''' <summary>
  ''' Runs the check and then the calculation. controle is reset to 0 first, so a value of 1 left
  ''' from an earlier failed check cannot stop this run; only a 1 set during Rotina_erros_bacias
  ''' ends the click early. In that case the progress bar, Timer1, the tab pages and Calculo_Bacias
  ''' are left as they were.
  ''' </summary>
  Private Sub cmdCalcular_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_bacias.Click
    controle = 0
    ProgressBar1.Value = 0
    cmdOk.Enabled = False

    Rotina_erros_bacias()

    If controle = 1 Then Exit Sub

    ' The bar uses a fixed 0 to 100 range and restarts from 0 before Timer1 is enabled.
    ProgressBar1.Minimum = 0
    ProgressBar1.Maximum = 100
    ProgressBar1.Value = 0
    ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous

    Timer1.Enabled = True

    If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum

    ' The three tab pages are enabled before Calculo_Bacias runs, so its results land on pages the
    ' user can open.
    _SSTabBacias_TabPage1.Enabled = True
    _SSTabBacias_TabPage2.Enabled = True
    _SSTabBacias_TabPage3.Enabled = True


    Calculo_Bacias()

    ' Focus goes to cmdOk only after Calculo_Bacias has returned.
    cmdOk.Focus()

  End Sub

  Private Sub cmdCancelar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_bacias.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' This button and cmdRelatorio2_bacias do the same thing: they select the page at index 3 and
  ''' enable the three tab pages.
  ''' </summary>
  Private Sub cmdRelatorio1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_bacias.Click
    SSTabBacias.SelectedIndex = 3
    _SSTabBacias_TabPage1.Enabled = True
    _SSTabBacias_TabPage2.Enabled = True
    _SSTabBacias_TabPage3.Enabled = True
  End Sub

  Private Sub cmdRelatorio2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_bacias.Click
    SSTabBacias.SelectedIndex = 3
    _SSTabBacias_TabPage1.Enabled = True
    _SSTabBacias_TabPage2.Enabled = True
    _SSTabBacias_TabPage3.Enabled = True
  End Sub

  Private Sub cmdSalvar_como_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    Salvar_como_Bacias()
  End Sub

  ''' <summary>
  ''' All three Terminar buttons close the form, just as Cancelar does.
  ''' </summary>
  Private Sub cmdTerminar1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_bacias.Click
    Me.Close()
  End Sub

  Private Sub cmdTerminar2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_bacias.Click
    Me.Close()
  End Sub

  Private Sub cmdTerminar3_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_bacias.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Selects the page at index 2 and puts focus on cmdRelatorio2_bacias, so the report button is
  ''' the next step from this page.
  ''' </summary>
  Private Sub cmdVisualizar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_bacias.Click
    SSTabBacias.SelectedIndex = 2
    _SSTabBacias_TabPage1.Enabled = True
    _SSTabBacias_TabPage2.Enabled = True
    _SSTabBacias_TabPage3.Enabled = True
    cmdRelatorio2_bacias.Focus()
  End Sub


  ''' <summary>
  ''' Resets the form to its first page with cmdOk disabled. The inputs are set to Nothing, and
  ''' every result label is set to a single space.
  ''' </summary>
  Private Sub frmBacias_de_dissipacao_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    SSTabBacias.SelectedIndex = 0
    cmdOk.Enabled = False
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
  ''' Runs on every activation, including a return from another window, so focus always goes back to
  ''' the flow input.
  ''' </summary>
  Private Sub frmBacias_de_dissipacao_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
    txtVazao_Bacias.Focus()

  End Sub


  ''' <summary>
  ''' Decimal input filter. A typed '.' becomes ','. A second comma is dropped by setting KeyChar to
  ''' Chr(0), and the check covers the whole text, including any selected part. Any other key
  ''' outside '0' to '9', backspace and comma is also dropped. For example, typing 1.5 gives "1,5",
  ''' and a later '.' becomes ',' and is then discarded.
  ''' </summary>
  Private Sub txtVazao_Bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_Bacias.KeyPress
    Select Case eventArgs.KeyChar
      Case Chr(46) 'Ponto
        eventArgs.KeyChar = Chr(44) 'Troca por vírgula
    End Select

    'aceita apenas 1 vírgula
    If eventArgs.KeyChar = Chr(44) And InStr(txtVazao_Bacias.Text, Chr(44)) <> 0 Then
      eventArgs.KeyChar = Chr(0)
    Else
      ' aceita apenas números, vírgula e backspace
      If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
        eventArgs.KeyChar = Chr(0)
      End If
      ' Every keystroke except a duplicate comma resets the progress bar and disables cmdOk, even
      ' a letter that was just dropped.
      ProgressBar1.Value = 0
      cmdOk.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Uses the same filtering rules as the flow input, checked against this box's text.
  ''' </summary>
  Private Sub txtLargura_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_bacias.KeyPress
    Select Case eventArgs.KeyChar
      Case Chr(46) 'Ponto
        eventArgs.KeyChar = Chr(44) 'Troca por vírgula
    End Select

    'aceita apenas 1 vírgula
    If eventArgs.KeyChar = Chr(44) And InStr(txtLargura_bacias.Text, Chr(44)) <> 0 Then
      eventArgs.KeyChar = Chr(0)
    Else
      ' aceita apenas números, vírgula e backspace
      If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
        eventArgs.KeyChar = Chr(0)
      End If
      ProgressBar1.Value = 0
      cmdOk.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Uses the same filtering rules as the flow input, checked against this box's text.
  ''' </summary>
  Private Sub txtY1_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtY1_bacias.KeyPress
    Select Case eventArgs.KeyChar
      Case Chr(46) 'Ponto
        eventArgs.KeyChar = Chr(44) 'Troca por vírgula
    End Select

    'aceita apenas 1 vírgula
    If eventArgs.KeyChar = Chr(44) And InStr(txtY1_bacias.Text, Chr(44)) <> 0 Then
      eventArgs.KeyChar = Chr(0)
    Else
      ' aceita apenas números, vírgula e backspace
      If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
        eventArgs.KeyChar = Chr(0)
      End If
      ProgressBar1.Value = 0
      cmdOk.Enabled = False
    End If
  End Sub

End Class
