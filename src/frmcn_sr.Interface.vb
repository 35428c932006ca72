' Lays out and guards a tabbed calculation form. Interface4 copies ten result strings into labels,
' then moves the input rows and result rows according to the value of K. The Calcular click
' handler resets progress state, disables cmdOk and hands off to Rotina_erros. The tab-change
' handler keeps the user on tab 0 until a shape option and a variable option are checked and the
' required text boxes are filled. K is read by both Interface4 and the tab handler, so it must
' hold its value before either runs, and cmdOk.Enabled is the gate that lets a filled form leave
' tab 0.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "

#End Region 
	
	
	'variável para impedir a mensagem do loop

	' ROTINAS
	Public Sub Interface4(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String, ByRef Variável6 As String, ByRef Variável7 As String, ByRef Variável8 As String, ByRef Variável9 As String, ByRef Variávelx1 As String)
		'mostra os resultados na interface
		
		lblsr_resultados1.Text = Variável1
		lblsr_resultados2.Text = variável2
		lblsr_resultados3.Text = Variável3
		lblsr_resultados4.Text = Variável4
		lblsr_resultados5.Text = Variável5
		lblsr_resultados6.Text = Variável6
		lblsr_resultados7.Text = Variável7
		lblsr_resultados8.Text = Variável8
		lblsr_resultados9.Text = Variável9
		lblsr_resultadosx1.Text = Variávelx1
		
		' Input layout has two cases. With K = 2, five input rows are shown, starting at 450
		' twips. With K = 1, 3 or 4, the fifth row is hidden and the other four shift down 200
		' twips. Any other K leaves the previous layout in place.
		Select Case K
			Case 1, 3, 4
				' Twips are converted with the screen DPI. At 96 DPI one pixel is 15 twips, so 665
				' twips becomes about 44 pixels. Each label sits 15 twips below its text box so
				' the two line up.
				lblsr_variável1.Top = VB6.TwipsToPixelsY(665)
				lblsr_variável2.Top = VB6.TwipsToPixelsY(1065)
				lblsr_variável3.Top = VB6.TwipsToPixelsY(1465)
				lblsr_variável4.Top = VB6.TwipsToPixelsY(1865)
				
				txtsr_variável1.Top = VB6.TwipsToPixelsY(650)
				txtsr_variável2.Top = VB6.TwipsToPixelsY(1050)
				txtsr_variável3.Top = VB6.TwipsToPixelsY(1450)
				txtsr_variável4.Top = VB6.TwipsToPixelsY(1850)
				
				' The fifth input exists only in the K = 2 layout, so it is hidden here. If it
				' were not, a value left over from a K = 2 run would stay on screen.
				lblsr_variável5.Visible = False
				txtsr_variável5.Visible = False
				
				' The button is shown but disabled in both layouts. Its Top matches the second
				' input row: 1065 here and 850 for K = 2.
				cmdsr_TabManning.Visible = True
				cmdsr_TabManning.Enabled = False
				cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1065)
				
			Case 2
				lblsr_variável1.Top = VB6.TwipsToPixelsY(465)
				lblsr_variável2.Top = VB6.TwipsToPixelsY(865)
				lblsr_variável3.Top = VB6.TwipsToPixelsY(1265)
				lblsr_variável4.Top = VB6.TwipsToPixelsY(1665)
				
				txtsr_variável1.Top = VB6.TwipsToPixelsY(450)
				txtsr_variável2.Top = VB6.TwipsToPixelsY(850)
				txtsr_variável3.Top = VB6.TwipsToPixelsY(1250)
				txtsr_variável4.Top = VB6.TwipsToPixelsY(1650)
				
				lblsr_variável5.Visible = True
				txtsr_variável5.Visible = True
				
				lblsr_variável5.Top = VB6.TwipsToPixelsY(2050)
				txtsr_variável5.Top = VB6.TwipsToPixelsY(2035)
				
				cmdsr_TabManning.Visible = True
				cmdsr_TabManning.Enabled = False
				cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
				
		End Select
		
		' Result rows use a 300-twip pitch from 1800. Row n sits at 1800 + 300·(n−1), so row 9 is
		' at 1800 + 2400 = 4200. The xx labels share each row's Top with lblsr_resultadosN. K = 1
		' shows rows 1–8, K = 2 shows 10, and K = 3 and 4 show 9.
		Select Case K
			Case 1
				'este aqui deu o maior trabalho: precisa deixar visíveis somente as quantidades corretas
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				
				' Rows 9 and x1 are hidden, not moved, so their Top keeps whatever an earlier call
				' set. Visibility must be reset in every case, because a K = 2 run leaves them
				' visible.
				lblsr_resultados9.Visible = False
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = False
				lblsr_resultadosx11.Visible = False
				
			' This is the only layout that places and shows the tenth row, at 4200 + 300 = 4500
			' twips.
			Case 2
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				lblsr_resultadosx1.BackColor = System.Drawing.Color.Transparent
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				lblsr_resultadosx1.Top = VB6.TwipsToPixelsY(4500)
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				lblsr_resultadosx11.Top = VB6.TwipsToPixelsY(4500)
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = True
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = True
				
			' Row x1 and its partner label are not given a background or position here. They are
			' only hidden, so their text from the Variávelx1 argument stays on them but is not
			' seen.
			Case 3
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = False
				
			' This case has exactly the same layout as K = 3.
			Case 4

				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = False
				
		End Select
		
	End Sub
	' O PROGRAMA EFETIVO
	Private Sub cmdsr_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_calcular.Click
		
		
		' Progress state is cleared before validation, so a new click starts from an empty bar
		' with the timer stopped.
		BT = 0
		Timer1.Enabled = False
		ProgressBar1.Value = 0
		controleSecoes = 0
		
		' Disabling cmdOk first means the tab handler keeps refusing to leave tab 0 while it stays
		' disabled. Even fully filled fields get the "Clique em Calcular" warning until then.
		cmdOk.Enabled = False
		
		' All further work of the calculation goes through Rotina_erros.
		Rotina_erros()
	End Sub
	Private Sub SSTabcn_sr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcn_sr.SelectedIndexChanged
		Static be As Short = SSTabcn_sr.SelectedIndex
		
		' Both option groups must have a choice. A failure in either group ends at Abortar, which
		' sends the user back to tab 0 with the incomplete-data message.
		If optsr_retangular.Checked = True Or optsr_trapezoidal.Checked = True Or optsr_triangular.Checked = True Or optsr_circular.Checked = True Then
			If optsr_Profundidade.Checked = True Or optsr_Vazao.Checked = True Or optsr_CManning.Checked = True Or optsr_declividade.Checked = True Then
				Select Case K
					' K = 1 and K = 3 need four inputs. The check is only for an empty string, so
					' a field of spaces passes. If K is not 1–4, no case matches and the user can
					' move to any tab.
					Case 1, 3
						
						' Setting SelectedIndex back to 0 raises this event again. On that second
						' pass the index is 0, so the <> 0 guard stops a second message box. This
						' guard is what keeps the handler from looping.
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								System.Windows.Forms.MessageBox.Show("Entrada incompleta de dados!", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
							End If
						Else
							' With the fields filled, the tab change is allowed only when cmdOk is
							' enabled. The empty Else is the allowed path.
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									System.Windows.Forms.MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
								End If
							Else

							End If
						End If
					Case 2
						' K = 2 adds the fifth input, the only one that Interface4 makes visible
						' for this layout.
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Or txtsr_variável5.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								System.Windows.Forms.MessageBox.Show("Entrada incompleta de dados!", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
							End If
						Else
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									System.Windows.Forms.MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
								End If
							Else

							End If
						End If
					Case 4
						' For K = 4 with the circular shape, tab 2 is refused before the fields
						' are even checked.
						If optsr_circular.Checked = True Then
							If SSTabcn_sr.SelectedIndex = 2 Then
								' Moving to tab 1 raises this event again before the message
								' appears. That pass runs the field checks below with index 1, so
								' empty fields can bounce the user on to tab 0 with a second
								' message.
								SSTabcn_sr.SelectedIndex = 1
								System.Windows.Forms.MessageBox.Show("O programa não fornece os quantitativos de projeto para a seção circular!", "Aviso", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
								Exit Sub
							End If
						End If
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								System.Windows.Forms.MessageBox.Show("Entrada incompleta de dados!", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
							End If
						Else
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									System.Windows.Forms.MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
								End If
							Else
								
							End If
						End If
				End Select
			Else
				' Jumps into the Else branch of the outer If, so the first failure shares the same
				' handling as the second.
				GoTo Abortar
			End If
		Else
Abortar: 
			' Selecting tab 0 itself is never blocked, so the user can always go back to the input
			' page without a message.
			If SSTabcn_sr.SelectedIndex <> 0 Then
				SSTabcn_sr.SelectedIndex = 0
				System.Windows.Forms.MessageBox.Show("Entrada incompleta de dados!", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
			Else
			End If
		End If
	End Sub
End Class
