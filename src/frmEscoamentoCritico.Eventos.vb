' Event handlers and layout helpers for a form whose inputs and results are arranged by two
' choices. One of four shape options sets the shared K to 1–4, and one of two mode options sets W
' to 1 or 2. Choosing a shape calls Interface2, which writes the result captions, clears and
' disables the three input boxes, unchecks both mode options and disables cmdOk, then calls
' Interface3 to place and show rows for that K. Choosing a mode then calls Interface1 with the
' input captions for the current K, which clears and enables the boxes. The tab-change handler
' sends the user back to tab 0 while any of this is incomplete or cmdOk is disabled.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmEscoamentoCritico
	Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
	Public WithEvents cmdExcel As System.Windows.Forms.Button
	''' <summary>
	''' Its Enabled state doubles as a gate: SSTabcr_SelectedIndexChanged treats a disabled cmdOk as
	''' incomplete input, and Load, Interface2 and the calculate button all disable it.
	''' </summary>
	Public WithEvents cmdOk As System.Windows.Forms.Button
#End Region 
	
	''' <summary>
	''' Resets BT, controleCritico, the timer and the progress bar to their starting state and
	''' disables cmdOk before Rotina_de_erros runs. Until cmdOk is enabled again, the tab guard
	''' turns back any move away from tab 0.
	''' </summary>
	Private Sub cmdcr_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_calcular.Click
		BT = 0
		Timer1.Enabled = False
		ProgressBar1.Value = 0
		controleCritico = 0
		cmdOk.Enabled = False
		Rotina_de_erros()
	End Sub
	
	''' <summary>
	''' Selecting tab 2 raises SelectedIndexChanged, so the same completeness check applies here and
	''' may send the user straight back to tab 0 with a warning.
	''' </summary>
	Private Sub cmdcr_relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_relatório.Click
		SSTabcr.SelectedIndex = 2
	End Sub
	
	Private Sub cmdcr_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		SalvarComo()
	End Sub
	
	Private Sub cmdcr_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_terminar2.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Starts with cmdOk disabled so the tab guard keeps the user on tab 0 until the inputs are
	''' ready.
	''' </summary>
	Private Sub frmCrit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        cmdOk.Enabled = False
		Me.SSTabcr.SelectedIndex = 0
	End Sub
	
	''' <summary>
	''' Runs on every tab change. It lets the change stand only when a shape option and a mode
	''' option are checked, the boxes needed for K are filled (two for K 1, 3 and 4; three for K 2)
	''' and cmdOk is enabled. Otherwise it forces tab 0 and shows a warning.
	''' </summary>
	Private Sub SSTabcr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcr.SelectedIndexChanged
		Static abas As Short = Me.SSTabcr.SelectedIndex
		
		
		If optcr_retangular.Checked = True Or optcr_trapezoidal.Checked = True Or optcr_triangular.Checked = True Or optcr_circular.Checked = True Then
			If optcr_profundidade.Checked = True Or optcr_vazão.Checked = True Then
				Select Case K
					Case 1, 3, 4
						If txtcr_variável1.Text = "" Or txtcr_variável2.Text = "" Or cmdOk.Enabled = False Then
							' Setting SelectedIndex to 0 raises this event again. On that nested
							' call the index is already 0, so the inner test skips the reset and
							' the message, which keeps the warning from showing twice and ends the
							' recursion.
							If Me.SSTabcr.SelectedIndex <> 0 Then
								Me.SSTabcr.SelectedIndex = 0
								MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						End If
						
					' Only the K 2 layout shows the third box, so only here is txtcr_variável3
					' required; for other K it is hidden and its content is not checked.
					Case 2
						If txtcr_variável1.Text = "" Or txtcr_variável2.Text = "" Or txtcr_variável3.Text = "" Or cmdOk.Enabled = False Then
							If Me.SSTabcr.SelectedIndex <> 0 Then
								Me.SSTabcr.SelectedIndex = 0
								MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						End If
						
				End Select
			Else
				' A shape is chosen but no mode yet, which is the state Interface2 leaves after
				' every shape change.
				If Me.SSTabcr.SelectedIndex <> 0 Then
					Me.SSTabcr.SelectedIndex = 0
					MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
				End If
			End If
		Else
			' No shape is chosen, as right after load, so every tab other than 0 is refused.
			If Me.SSTabcr.SelectedIndex <> 0 Then
				Me.SSTabcr.SelectedIndex = 0
				MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Else
			End If
		End If
	End Sub
	
	
	Private Sub cmdcr_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_cancelar.Click
		Me.Close()
	End Sub
	
	Private Sub cmdcr_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_terminar.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Only the newly checked option acts; the option being unchecked also raises CheckedChanged,
	''' but with Checked False. K=1 uses seven result captions, so the last two are blank and
	''' Interface3 hides those rows.
	''' </summary>
	Private Sub optcr_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_retangular.CheckedChanged
		If eventSender.Checked Then
			K = 1
			' Modif. de formatação nas notações de unidades - 26/03/19
			Interface2("Área Molhada  (m²)", "Largura superficial  (m)", "Número de Froude", "Profundidade do fluxo  (m)", "Vazão  (m³/s)", "Velocidade  (m/s)", "Energia específica", "", "")
		End If
	End Sub
	
	''' <summary>
	''' K=2 fills all nine result captions, matching the nine rows Interface3 shows for this shape.
	''' </summary>
	Private Sub optcr_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_trapezoidal.CheckedChanged
		If eventSender.Checked Then
			K = 2
			' Modif. de formatação nas notações de unidades - 26/03/19
			Interface2("Área Molhada  (m²)", "Inclinação lateral  (h/v)", "Largura superficial  (m)", "Largura do fundo  (m)", "Número de Froude", "Profundidade do fluxo  (m)", "Vazão  (m³/s)", "Velocidade  (m/s)", "Energia específica")
		End If
	End Sub
	
	''' <summary>
	''' K=3 uses eight captions; the blank ninth row is hidden by Interface3.
	''' </summary>
	Private Sub optcr_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_triangular.CheckedChanged
		If eventSender.Checked Then
			K = 3
			' Modif. de formatação nas notações de unidades - 26/03/19
			Interface2("Área Molhada  (m²)", "Inclinação lateral  (h/v)", "Largura superficial  (m)", "Número de Froude", "Profundidade do fluxo  (m)", "Vazão  (m³/s)", "Velocidade  (m/s)", "Energia específica", "")
		End If
	End Sub
	
	''' <summary>
	''' K=4 shares the eight-row layout of K=3 but with its own caption list, including Diâmetro and
	''' Relação Y/D.
	''' </summary>
	Private Sub optcr_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_circular.CheckedChanged
		If eventSender.Checked Then
			K = 4
			' Modif. de formatação nas notações de unidades - 26/03/19
			Interface2("Área Molhada  (m²)", "Diâmetro  (m)", "Número de Froude", "Profundidade do fluxo  (m)", "Relação  Y/D", "Vazão  (m³/s)", "Velocidade  (m/s)", "Energia específica", "")
		End If
	End Sub
	
	Private Sub optcr_profundidade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_profundidade.CheckedChanged

        ' W=1 makes the first input Vazão. The captions depend on K, so a shape must be chosen
        ' first, and Interface2 unchecks this option on every shape change, which forces a
        ' reselection.
        If eventSender.Checked Then
            Dim Variável1, Variável2, Variável3 As String
            W = 1
            Select Case K
                Case 1
                    Variável1 = "Vazão  (m³/s)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Largura  (m)"
                    Variável3 = ""
                    Interface1(Variável1, Variável2, Variável3)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent

                Case 2
                    Variável3 = "Vazão  (m³/s)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Largura inferior  (m)"
                    Variável1 = "Inclinação lateral  (h/v)"
                    ' The locals are passed in reverse name order, so label 1 gets Vazão, label 2
                    ' gets Largura inferior and label 3 gets Inclinação lateral. The three-box
                    ' layout of K=2 shows all of them.
                    Interface1(Variável3, Variável2, Variável1)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent

                Case 3
                    Variável1 = "Vazão  (m³/s)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Inclinação lateral  (h/v)"
                    Variável3 = ""
                    Interface1(Variável1, Variável2, Variável3)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
                Case 4
                    Variável3 = "Vazão  (m³/s)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Diâmetro  (m)"
                    Variável1 = ""
                    ' The same reversal applies: label 1 shows Vazão, label 2 shows Diâmetro, and
                    ' the empty third caption goes to a row Interface3 already hid for K=4.
                    Interface1(Variável3, Variável2, Variável1)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
            End Select
        End If
    End Sub
	
	Private Sub optcr_vazão_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_vazão.CheckedChanged
        If eventSender.Checked Then
            Dim Variável1, Variável2, Variável3 As String
            ' Mirrors the optcr_profundidade handler with W=2. Only the first caption changes, to
            ' Profundidade crítica, so the second and third inputs mean the same in both modes.
            W = 2
            Select Case K
                Case 1
                    Variável1 = "Profundidade crítica  (m)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Largura  (m)"
                    Variável3 = ""
                    Interface1(Variável1, Variável2, Variável3)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
                Case 2
                    Variável3 = "Profundidade crítica  (m)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Largura inferior  (m)"
                    Variável1 = "Inclinação lateral  (h/v)"
                    ' For K=2 this gives label 1 Profundidade crítica, label 2 Largura inferior
                    ' and label 3 Inclinação lateral.
                    Interface1(Variável3, Variável2, Variável1)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
                Case 3
                    Variável1 = "Profundidade crítica  (m)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Inclinação lateral  (h/v)"
                    Variável3 = ""
                    Interface1(Variável1, Variável2, Variável3)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
                Case 4
                    Variável3 = "Profundidade crítica  (m)" ' Modif. de formatação nas notações de unidades - 26/03/19
                    Variável2 = "Diâmetro  (m)"
                    Variável1 = ""
                    Interface1(Variável3, Variável2, Variável1)
                    Me.txtcr_variável1.Focus()
                    Me.lblcr_variável1.BackColor = Color.Transparent
                    Me.lblcr_variável2.BackColor = Color.Transparent
                    Me.lblcr_variável3.BackColor = Color.Transparent
            End Select
        End If
    End Sub
    
    ''' <summary>
    ''' Labels the input rows for the chosen mode and opens them for typing. BorderStyle.None
    ''' replaces the sunken blank look Interface2 leaves, and all three boxes are cleared and
    ''' enabled, including the third one that Interface3 hides when K isn't 2. The parameters are
    ''' ByRef but only read.
    ''' </summary>
    Sub Interface1(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String) ' modif. 26/03/19 para formatação de notação de unidades
        Me.lblcr_variável1.Text = Variável1
        Me.lblcr_variável2.Text = variável2
        Me.lblcr_variável3.Text = Variável3
        Me.lblcr_variável1.BorderStyle = BorderStyle.None
        Me.lblcr_variável2.BorderStyle = BorderStyle.None
        Me.lblcr_variável3.BorderStyle = BorderStyle.None
        Me.txtcr_variável1.Focus()
        Me.txtcr_variável1.Text = Nothing
        Me.txtcr_variável2.Text = Nothing
        Me.txtcr_variável3.Text = Nothing
        Me.txtcr_variável1.Enabled = True
        Me.txtcr_variável2.Enabled = True
        Me.txtcr_variável3.Enabled = True
    End Sub
    
    ''' <summary>
    ''' Resets the form for a newly chosen shape. Result captions come from the nine arguments in
    ''' order, the mode choice and all inputs are wiped, the boxes are disabled and cmdOk is turned
    ''' off. The user must then pick a mode and enter data again before the tab guard allows leaving
    ''' tab 0.
    ''' </summary>
    Sub Interface2(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String, ByRef Variável6 As String, ByRef Variável7 As String, ByRef Variável8 As String, ByRef Variável9 As String) ' modif. 26/03/19 para formatação de notação de unidades
        Me.lblcr_resultados1.Text = Variável1
        Me.lblcr_resultados2.Text = variável2
        Me.lblcr_resultados3.Text = Variável3
        Me.lblcr_resultados4.Text = Variável4
        Me.lblcr_resultados5.Text = Variável5
        Me.lblcr_resultados6.Text = Variável6
        Me.lblcr_resultados7.Text = Variável7
        Me.lblcr_resultados8.Text = Variável8
        Me.lblcr_resultados9.Text = Variável9
        ' Unchecking raises the mode handlers' CheckedChanged, but their Checked test is False, so
        ' W and the input captions are left as they are.
        Me.optcr_profundidade.Checked = False
        Me.optcr_vazão.Checked = False
        Me.optcr_profundidade.Enabled = True
        Me.optcr_vazão.Enabled = True
        Me.lblcr_variável1.BorderStyle = BorderStyle.Fixed3D
        Me.lblcr_variável2.BorderStyle = BorderStyle.Fixed3D
        Me.lblcr_variável3.BorderStyle = BorderStyle.Fixed3D
        Me.lblcr_variável1.Text = ""
        Me.lblcr_variável2.Text = ""
        Me.lblcr_variável3.Text = ""
        Me.txtcr_variável1.Text = Nothing
        Me.txtcr_variável2.Text = Nothing
        Me.txtcr_variável3.Text = Nothing
        Me.txtcr_variável1.Enabled = False
        Me.txtcr_variável2.Enabled = False
        Me.txtcr_variável3.Enabled = False
        Me.cmdOk.Enabled = False
        ' Layout comes last because it reads K, which the calling shape handler has already set.
        Call Interface3()
    End Sub
    
    ''' <summary>
    ''' Positions rows by K with VB6.TwipsToPixelsY, so every coordinate below is in twips,
    ''' converted to pixels for the current screen.
    ''' </summary>
    Sub Interface3()
		Select Case K
			' Gives two input rows at 645 and 1150 twips with the third row hidden; K=2 instead
			' spaces three rows 480 twips apart, from 480 to 1440.
			Case 1, 3, 4
				Me.lblcr_variável1.Top = VB6.TwipsToPixelsY(645)
				Me.lblcr_variável2.Top = VB6.TwipsToPixelsY(1150)
				Me.txtcr_variável1.Top = VB6.TwipsToPixelsY(645)
				Me.txtcr_variável2.Top = VB6.TwipsToPixelsY(1150)
				Me.lblcr_variável3.Visible = False
				Me.txtcr_variável3.Visible = False
			Case 2
				Me.lblcr_variável1.Top = VB6.TwipsToPixelsY(480)
				Me.lblcr_variável2.Top = VB6.TwipsToPixelsY(960)
				Me.txtcr_variável1.Top = VB6.TwipsToPixelsY(480)
				Me.txtcr_variável2.Top = VB6.TwipsToPixelsY(960)
				Me.lblcr_variável3.Visible = True
				Me.txtcr_variável3.Visible = True
				Me.lblcr_variável3.Top = VB6.TwipsToPixelsY(1440)
				Me.txtcr_variável3.Top = VB6.TwipsToPixelsY(1440)
		End Select
		' Result rows step 300 twips, and each lblcr_resultadosN sits at the same height as
		' lblcr_resultadosNN. The start shifts with the row count so each block is centred on 1710
		' twips: K=1 runs seven rows from 810 to 2610 ((810+2610)/2 = 1710), K=2 nine rows from
		' 510 to 2910, and K 3 and 4 eight rows from 660 to 2760.
		Select Case K
            Case 1
                Me.lblcr_resultados1.Top = VB6.TwipsToPixelsY(810)
                Me.lblcr_resultados2.Top = VB6.TwipsToPixelsY(1110)
                Me.lblcr_resultados3.Top = VB6.TwipsToPixelsY(1410)
                Me.lblcr_resultados4.Top = VB6.TwipsToPixelsY(1710)
                Me.lblcr_resultados5.Top = VB6.TwipsToPixelsY(2010)
                Me.lblcr_resultados6.Top = VB6.TwipsToPixelsY(2310)
                Me.lblcr_resultados7.Top = VB6.TwipsToPixelsY(2610)
                Me.lblcr_resultados11.Top = VB6.TwipsToPixelsY(810)
                Me.lblcr_resultados22.Top = VB6.TwipsToPixelsY(1110)
                Me.lblcr_resultados33.Top = VB6.TwipsToPixelsY(1410)
                Me.lblcr_resultados44.Top = VB6.TwipsToPixelsY(1710)
                Me.lblcr_resultados55.Top = VB6.TwipsToPixelsY(2010)
                Me.lblcr_resultados66.Top = VB6.TwipsToPixelsY(2310)
                Me.lblcr_resultados77.Top = VB6.TwipsToPixelsY(2610)
                Me.lblcr_resultados8.Visible = False
                Me.lblcr_resultados9.Visible = False
                Me.lblcr_resultados88.Visible = False
                Me.lblcr_resultados99.Visible = False
            Case 2
				' Rows 8 and 9 may have been hidden by an earlier K=1 or K=3/4 layout, so they are
				' made visible again.
				Me.lblcr_resultados8.Visible = True
				Me.lblcr_resultados9.Visible = True
                Me.lblcr_resultados88.Visible = True
                Me.lblcr_resultados99.Visible = True
				Me.lblcr_resultados1.Top = VB6.TwipsToPixelsY(510)
				Me.lblcr_resultados2.Top = VB6.TwipsToPixelsY(810)
				Me.lblcr_resultados3.Top = VB6.TwipsToPixelsY(1110)
				Me.lblcr_resultados4.Top = VB6.TwipsToPixelsY(1410)
				Me.lblcr_resultados5.Top = VB6.TwipsToPixelsY(1710)
				Me.lblcr_resultados6.Top = VB6.TwipsToPixelsY(2010)
				Me.lblcr_resultados7.Top = VB6.TwipsToPixelsY(2310)
				Me.lblcr_resultados8.Top = VB6.TwipsToPixelsY(2610)
				Me.lblcr_resultados9.Top = VB6.TwipsToPixelsY(2910)
				Me.lblcr_resultados11.Top = VB6.TwipsToPixelsY(510)
				Me.lblcr_resultados22.Top = VB6.TwipsToPixelsY(810)
				Me.lblcr_resultados33.Top = VB6.TwipsToPixelsY(1110)
				Me.lblcr_resultados44.Top = VB6.TwipsToPixelsY(1410)
				Me.lblcr_resultados55.Top = VB6.TwipsToPixelsY(1710)
				Me.lblcr_resultados66.Top = VB6.TwipsToPixelsY(2010)
				Me.lblcr_resultados77.Top = VB6.TwipsToPixelsY(2310)
                Me.lblcr_resultados88.Top = VB6.TwipsToPixelsY(2610)
                Me.lblcr_resultados99.Top = VB6.TwipsToPixelsY(2910)
			Case 3, 4
				Me.lblcr_resultados1.Top = VB6.TwipsToPixelsY(660)
				Me.lblcr_resultados2.Top = VB6.TwipsToPixelsY(960)
				Me.lblcr_resultados3.Top = VB6.TwipsToPixelsY(1260)
				Me.lblcr_resultados4.Top = VB6.TwipsToPixelsY(1560)
				Me.lblcr_resultados5.Top = VB6.TwipsToPixelsY(1860)
				Me.lblcr_resultados6.Top = VB6.TwipsToPixelsY(2160)
				Me.lblcr_resultados7.Top = VB6.TwipsToPixelsY(2460)
				Me.lblcr_resultados8.Top = VB6.TwipsToPixelsY(2760)
				Me.lblcr_resultados11.Top = VB6.TwipsToPixelsY(660)
				Me.lblcr_resultados22.Top = VB6.TwipsToPixelsY(960)
				Me.lblcr_resultados33.Top = VB6.TwipsToPixelsY(1260)
				Me.lblcr_resultados44.Top = VB6.TwipsToPixelsY(1560)
				Me.lblcr_resultados55.Top = VB6.TwipsToPixelsY(1860)
				Me.lblcr_resultados66.Top = VB6.TwipsToPixelsY(2160)
				Me.lblcr_resultados77.Top = VB6.TwipsToPixelsY(2460)
                Me.lblcr_resultados88.Top = VB6.TwipsToPixelsY(2760)
                ' Shows row 8 and hides row 9. lblcr_resultados9 keeps its previous Top, which has
                ' no effect while it is invisible.
                Me.lblcr_resultados8.Visible = True
				Me.lblcr_resultados9.Visible = False
                Me.lblcr_resultados88.Visible = True
                Me.lblcr_resultados99.Visible = False
		End Select
    End Sub
End Class
