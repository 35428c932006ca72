' Puts caller-supplied captions into the form's prompt and result labels and arranges them
' according to the form-level values opcao and cheque. These values are read but never set here.
' Apresentacao3 fills the four prompt labels and moves the cursor to the first text box.
' Apresentacao4 fills the eight result labels and then picks one of two input layouts: three rows
' with the fourth input hidden, or four rows shifted upward. It also stacks the result and answer
' labels in matching rows and shows or hides the lblFroud2_ressalto/lbFroud2_ressalto pair. All
' positions are given in twips and converted to pixels with VB6.TwipsToPixelsY.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmRessaltoHidraulico
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The ByRef strings are only read, so callers' variables are left unchanged. This method sets
	''' captions only and does not move or hide any control, so the row layout stays as
	''' Apresentacao4 last left it.
	''' </summary>
	Sub Apresentacao3(ByRef Ressalto1 As String, ByRef Ressalto2 As String, ByRef Ressalto3 As String, ByRef Ressalto4 As String)
		lblRessalto1.Text = Ressalto1
		lblRessalto2.Text = Ressalto2
		lblRessalto3.Text = Ressalto3
		lblRessalto4.Text = Ressalto4
		' A transparent background lets the form's own background show behind each prompt instead
		' of a solid label box.
		lblRessalto1.BackColor = Color.Transparent
		lblRessalto2.BackColor = Color.Transparent
		lblRessalto3.BackColor = Color.Transparent
		lblRessalto4.BackColor = Color.Transparent
		' Moving focus here lets the user start typing in the first input straight after the
		' prompts change.
		txtRessalto1.Focus()
	End Sub
	
	''' <summary>
	''' Captions are assigned before the Select, so they are updated even when no Case matches
	''' opcao. In that case every position and visibility stays as the previous call left it.
	''' </summary>
	Sub Apresentacao4(ByRef Resultado1 As String, ByRef Resultado2 As String, ByRef Resultado3 As String, ByRef Resultado4 As String, ByRef Resultado5 As String, ByRef Resultado6 As String, ByRef Resultado7 As String, ByRef Resultado8 As String)
		lblResultado1_ressalto.Text = Resultado1
		lblResultado2_ressalto.Text = Resultado2
		lblResultado3_ressalto.Text = Resultado3
		lblResultado4_ressalto.Text = Resultado4
		lblResultado5_ressalto.Text = Resultado5
		lblResultado6_ressalto.Text = Resultado6
		lblResultado7_ressalto.Text = Resultado7
		lblResultado8_ressalto.Text = Resultado8
		
		' Every branch sets the Visible flag of the lblFroud2_ressalto/lbFroud2_ressalto pair, so
		' switching between options always restores or hides that pair. Only the four-input
		' branches also set the Visible flag of the fourth input row.
		Select Case opcao
			' The comparison binds tighter than And, so cheque = 0 yields True or False first.
			' These become -1 or 0 before the bitwise And, so the Case value is 1 And -1 = 1 when
			' cheque is 0, and 1 And 0 = 0 otherwise.
			Case 1 And cheque = 0
				' In the three-input layout, label tops step by 460 twips (750, 1210, 1670), and
				' each text box sits 20 twips higher than its label. At 96 DPI, 15 twips make one
				' pixel, so 750 twips becomes 50 pixels.
				lblRessalto1.Top = VB6.TwipsToPixelsY(750)
				lblRessalto2.Top = VB6.TwipsToPixelsY(1210)
				lblRessalto3.Top = VB6.TwipsToPixelsY(1670)
				txtRessalto1.Top = VB6.TwipsToPixelsY(730)
				txtRessalto2.Top = VB6.TwipsToPixelsY(1190)
				txtRessalto3.Top = VB6.TwipsToPixelsY(1650)
				' Hiding both the fourth prompt and its text box leaves only three inputs. Their
				' tops are not changed, so they keep the four-input positions if shown again.
				lblRessalto4.Visible = False
				txtRessalto4.Visible = False
				lblResultado1_ressalto.BackColor = Color.Transparent
				lblResultado2_ressalto.BackColor = Color.Transparent
				lblResultado3_ressalto.BackColor = Color.Transparent
				lblResultado4_ressalto.BackColor = Color.Transparent
				lblResultado5_ressalto.BackColor = Color.Transparent
				lblResultado6_ressalto.BackColor = Color.Transparent
				lblResultado7_ressalto.BackColor = Color.Transparent
				lblResultado8_ressalto.BackColor = Color.Transparent
				' Result rows start at 1000 twips and step by 325 twips, so the eighth row lands
				' at 1000 + 7 × 325 = 3275.
				lblResultado1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResultado2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResultado3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResultado4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResultado5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResultado6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResultado7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResultado8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				' Each answer label gets the same top as the result label with the same number, so
				' the pairs line up row by row.
				lblResposta1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResposta2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResposta3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResposta4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResposta5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResposta6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResposta7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResposta8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblFroud2_ressalto.Visible = True
				lbFroud2_ressalto.Visible = True
				
			' The same evaluation gives 1 when cheque is 1 and 0 otherwise. With opcao 1, this
			' branch is reached only when the one above did not match, meaning cheque is not 0.
			Case 1 And cheque = 1
				' The four-input layout keeps the 460-twip step but starts 100 twips higher (650
				' instead of 750) to make room for the fourth row at 2030.
				lblRessalto1.Top = VB6.TwipsToPixelsY(650)
				lblRessalto2.Top = VB6.TwipsToPixelsY(1110)
				lblRessalto3.Top = VB6.TwipsToPixelsY(1570)
				lblRessalto4.Top = VB6.TwipsToPixelsY(2030)
				txtRessalto1.Top = VB6.TwipsToPixelsY(630)
				txtRessalto2.Top = VB6.TwipsToPixelsY(1090)
				txtRessalto3.Top = VB6.TwipsToPixelsY(1550)
				txtRessalto4.Top = VB6.TwipsToPixelsY(2010)
				' The fourth row must be made visible again explicitly, because the three-input
				' branches hide it.
				lblRessalto4.Visible = True
				txtRessalto4.Visible = True
				lblResultado1_ressalto.BackColor = Color.Transparent
				lblResultado2_ressalto.BackColor = Color.Transparent
				lblResultado3_ressalto.BackColor = Color.Transparent
				lblResultado4_ressalto.BackColor = Color.Transparent
				lblResultado5_ressalto.BackColor = Color.Transparent
				lblResultado6_ressalto.BackColor = Color.Transparent
				lblResultado7_ressalto.BackColor = Color.Transparent
				lblResultado8_ressalto.BackColor = Color.Transparent
				lblResultado1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResultado2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResultado3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResultado4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResultado5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResultado6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResultado7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResultado8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblResposta1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResposta2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResposta3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResposta4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResposta5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResposta6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResposta7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResposta8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblFroud2_ressalto.Visible = True
				lbFroud2_ressalto.Visible = True
				
			' Option 2 uses the same four-input layout and visibility as the branch above. It does
			' not depend on cheque.
			Case 2
				lblRessalto1.Top = VB6.TwipsToPixelsY(650)
				lblRessalto2.Top = VB6.TwipsToPixelsY(1110)
				lblRessalto3.Top = VB6.TwipsToPixelsY(1570)
				lblRessalto4.Top = VB6.TwipsToPixelsY(2030)
				txtRessalto1.Top = VB6.TwipsToPixelsY(630)
				txtRessalto2.Top = VB6.TwipsToPixelsY(1090)
				txtRessalto3.Top = VB6.TwipsToPixelsY(1550)
				txtRessalto4.Top = VB6.TwipsToPixelsY(2010)
				lblRessalto4.Visible = True
				txtRessalto4.Visible = True
				lblResultado1_ressalto.BackColor = Color.Transparent
				lblResultado2_ressalto.BackColor = Color.Transparent
				lblResultado3_ressalto.BackColor = Color.Transparent
				lblResultado4_ressalto.BackColor = Color.Transparent
				lblResultado5_ressalto.BackColor = Color.Transparent
				lblResultado6_ressalto.BackColor = Color.Transparent
				lblResultado7_ressalto.BackColor = Color.Transparent
				lblResultado8_ressalto.BackColor = Color.Transparent
				lblResultado1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResultado2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResultado3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResultado4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResultado5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResultado6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResultado7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResultado8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblResposta1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResposta2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResposta3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResposta4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResposta5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResposta6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResposta7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResposta8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblFroud2_ressalto.Visible = True
				lbFroud2_ressalto.Visible = True
				
			' Option 3 repeats the three-input layout. It only sets the Visible flag of the fourth
			' row after placing the result rows, but the final state is the same.
			Case 3
				lblRessalto1.Top = VB6.TwipsToPixelsY(750)
				lblRessalto2.Top = VB6.TwipsToPixelsY(1210)
				lblRessalto3.Top = VB6.TwipsToPixelsY(1670)
				txtRessalto1.Top = VB6.TwipsToPixelsY(730)
				txtRessalto2.Top = VB6.TwipsToPixelsY(1190)
				txtRessalto3.Top = VB6.TwipsToPixelsY(1650)
				lblResultado1_ressalto.BackColor = Color.Transparent
				lblResultado2_ressalto.BackColor = Color.Transparent
				lblResultado3_ressalto.BackColor = Color.Transparent
				lblResultado4_ressalto.BackColor = Color.Transparent
				lblResultado5_ressalto.BackColor = Color.Transparent
				lblResultado6_ressalto.BackColor = Color.Transparent
				lblResultado7_ressalto.BackColor = Color.Transparent
				lblResultado8_ressalto.BackColor = Color.Transparent
				lblResultado1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResultado2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResultado3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResultado4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResultado5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResultado6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResultado7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResultado8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblResposta1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResposta2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResposta3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResposta4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResposta5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResposta6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResposta7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResposta8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblRessalto4.Visible = False
				txtRessalto4.Visible = False
				lblFroud2_ressalto.Visible = True
				lbFroud2_ressalto.Visible = True
				
			' Option 4 uses the three-input layout like option 3 and differs from it only in the
			' visibility of the lblFroud2_ressalto/lbFroud2_ressalto pair set at the end.
			Case 4
				lblRessalto1.Top = VB6.TwipsToPixelsY(750)
				lblRessalto2.Top = VB6.TwipsToPixelsY(1210)
				lblRessalto3.Top = VB6.TwipsToPixelsY(1670)
				txtRessalto1.Top = VB6.TwipsToPixelsY(730)
				txtRessalto2.Top = VB6.TwipsToPixelsY(1190)
				txtRessalto3.Top = VB6.TwipsToPixelsY(1650)
				lblRessalto4.Visible = False
				txtRessalto4.Visible = False
				lblResultado1_ressalto.BackColor = Color.Transparent
				lblResultado2_ressalto.BackColor = Color.Transparent
				lblResultado3_ressalto.BackColor = Color.Transparent
				lblResultado4_ressalto.BackColor = Color.Transparent
				lblResultado5_ressalto.BackColor = Color.Transparent
				lblResultado6_ressalto.BackColor = Color.Transparent
				lblResultado7_ressalto.BackColor = Color.Transparent
				lblResultado8_ressalto.BackColor = Color.Transparent
				lblResultado1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResultado2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResultado3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResultado4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResultado5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResultado6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResultado7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResultado8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				lblResposta1_ressalto.Top = VB6.TwipsToPixelsY(1000)
				lblResposta2_ressalto.Top = VB6.TwipsToPixelsY(1325)
				lblResposta3_ressalto.Top = VB6.TwipsToPixelsY(1650)
				lblResposta4_ressalto.Top = VB6.TwipsToPixelsY(1975)
				lblResposta5_ressalto.Top = VB6.TwipsToPixelsY(2300)
				lblResposta6_ressalto.Top = VB6.TwipsToPixelsY(2625)
				lblResposta7_ressalto.Top = VB6.TwipsToPixelsY(2950)
				lblResposta8_ressalto.Top = VB6.TwipsToPixelsY(3275)
				' This is the only branch that hides the pair. Any later call that reaches another
				' branch makes it visible again.
				lblFroud2_ressalto.Visible = False
				lbFroud2_ressalto.Visible = False
		End Select
	End Sub
End Class
