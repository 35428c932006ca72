Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Sets the eight dimension captions, then rearranges the rows and the coefficient controls for
	''' the current type, material and condition. The ByRef arguments are only read, never written
	''' back.
	''' </summary>
	Sub Apresentacao3(ByRef bueiro1 As String, ByRef Bueiro2 As String, ByRef Bueiro3 As String, ByRef Bueiro4 As String, ByRef Bueiro5 As String, ByRef Bueiro6 As String, ByRef Bueiro7 As String, ByRef Bueiro8 As String)
		
		'Caso opcao_tipo = 1 / 1 parede de espessura real Tipo A  Dimensões importantes : Parte Superior, Profundidade , Largura
		'Ex : retangular , concreto , Com ou sem muro e alas
		'Caso opcao_tipo = 2 / 1 parede de espessura real Tipo B  Dimensões importantes : Parte Superior, Profundidade , Largura
		'Ex : retangular  , concreto , Semmuro e alas
		'Caso opcao_tipo = 3  / bueiro circular, oval, elíptico e arco . Somente 1 dimensão  Dimensões importantes : Apenas diametro D
		
		'Caso opcao_tipo = 4 / 1 parede de espessura real Tipo A  Dimensões importantes : Parte Superior, Profundidade , Largura
		'Ex : retangular _ concreto _ arredondado
		'Caso opcao_tipo = 5 / 1 parede de espessura real Tipo B  Dimensões importantes : Parte Superior, Profundidade , Largura
		'Ex : parede espessura real , retangular , Chapa metalico , rugosidade corrugado ( material type 3 will not influence this section)
		'Caso opcao_tipo = 6  /bueiro circular, oval, elíptico e arco . dimensões importantes : Apenas diametro (B) e "semi" altura C NA FIGURA BUEIRO
		
		
		'*******************************************************
		'Dados secundarios
		'*******************************************************
		'Caso opcao_tipo= 1,2, ou 3
		'Grooup1 material 1 concreto  ___opcao_condição = 1  /Caso opcao_tipo= 1,2, ou 3  Grooup1 material 1  ___opcao_condição = 1 / concreto _ de acordo com o tipo de bueiro
		'Dados enter os coeficientes de entrada
		
		'Caso opcao_tipo= 1,2, ou 3
		'Grooup1 material 2 metal ___opcao_condição = 1  / ou 3  Grooup1 material 2 metal ___opcao_condição = 1  / metal _ de acordo com o tipo de bueiro
		'Dados enter os coeficientes de entrada
		
		'Caso opcao_tipo= 1,2, ou 3
		'Grooup1 material 3 madeira ___opcao_condição = 1  / ( material type 3 will not influence this section) madeira _ de acordo com o tipo de bueiro
		'Dados enter os coeficientes de entrada
		
		'*******************************************************
		'Dados secundarios
		'*******************************************************
		'Caso opcao_tipo= 4, ou 5 ou 6
		'Grooup1 material 1 concreto ___opcao_condição = 1  / concreto _ arredondado e etc...
		'Dados enter os coeficientes de entrada
		
		'Caso opcao_tipo= 4, ou 5 ou  6
		'Grooup1 material 2 metal ___opcao_condição = 1  /  metal _ Chapa metalico
		'Dados enter os coeficientes de entrada
		
		'Caso opcao_tipo=  4, ou 5 ou  6
		'Grooup1 material 3 madeira ___opcao_condição = 1  / ( material type 3 will not influence this section) madeira
		'Dados enter os coeficientes de entrada
		
		
		
		lbbueiro1.Text = bueiro1
		' The captions are copied before any branch, so they change even when no Select case
		' matches.
		lbbueiro2.Text = Bueiro2
		lbbueiro3.Text = Bueiro3
		lbbueiro4.Text = Bueiro4
		lbbueiro5.Text = Bueiro5
		lbbueiro6.Text = Bueiro6
		lbbueiro7.Text = Bueiro7
		lbbueiro8.Text = Bueiro8
		
		
		' Every branch that shows row 7 or row 8 also sets its Top, so a position left over from a
		' branch that hid the row never appears on screen.
		Select Case opcao_tipo
			'Caso opcao_tipo = 1 / 1 parede de espessura real Tipo A  Dimensões importantes : Parte Superior, Profundidade , Largura
			'Ex : retangular , concreto , Com ou sem muro e alas
			'Caso opcao_tipo = 2 / 1 parede de espessura real Tipo B  Dimensões importantes : Parte Superior, Profundidade , Largura
			'Ex : retangular  , concreto , Semmuro e alas
			'Caso opcao_tipo = 3  / bueiro circular, oval, elíptico e arco . Somente 1 dimensão  Dimensões importantes : Apenas diametro D
			
			'Caso opcao_tipo = 4 / 1 parede de espessura real Tipo A  Dimensões importantes : Parte Superior, Profundidade , Largura
			'Ex : retangular _ concreto _ arredondado
			'Caso opcao_tipo = 5 / 1 parede de espessura real Tipo B  Dimensões importantes : Parte Superior, Profundidade , Largura
			'Ex : parede espessura real , retangular , Chapa metalico , rugosidade corrugado ( material type 3 will not influence this section)
			'Caso opcao_tipo = 6  /bueiro circular, oval, elíptico e arco . dimensões importantes : Apenas diametro (B) e "semi" altura C NA FIGURA BUEIRO
			
		Case 1, 2, 3 'tipo de bueiro
			
			Select Case opcao_material
				Case 1
					Select Case opcao_condição
						Case 1
							FraBueiro4.Enabled = True
							lbltipo1.Enabled = True
							
							' Clearing first keeps repeated calls from piling duplicate entries
							' into the inlet-type list. The list is only refilled under condition
							' 1 of types 1 to 3.
							cbocs_TabCoefCe.Items.Clear()
							cbocs_TabCoefCe.Enabled = True
							txtCoef_entrada.Enabled = True
							txtCoef_saida.Enabled = True
							LabeCe.Enabled = True
							' Both coefficient boxes are emptied on every call, so changing any
							' option discards coefficients the user had typed.
							txtCoef_entrada.Text = ""
							lblCs.Enabled = True
							txtCoef_saida.Text = ""
							' Here the inlet-type list is on and the inlet coefficient button is
							' off; types 4 to 6 reverse this.
							cmdbueiro_Coef_entrada.Enabled = False
							cmdbueiro_Coef_saida.Enabled = True
							
							' Entries appear in the order they are added, so each list index
							' follows this order for concrete.
							With cbocs_TabCoefCe.Items
								.Add("'Bolsa' saliente, com ou sem muro e alas")
								.Add("'Ponta' saliente, com ou sem muro e alas")
								.Add("Muro de testa, final do tudo arrendondado")
								.Add("Tubo biselado")
								.Add("Seção terminal conformada com aterro")
							End With
							
							
							
							
							
							
							
							'*******************************************************
							'*    BLOCO QUANDO UTILIZA TIPO DE BUEIRO retangular  comcreto
							'*******************************************************
							
							
							'Alinha top dos txt e Label------------------------
							lbbueiro1.Top = VB6.TwipsToPixelsY(630)
							lbbueiro2.Top = VB6.TwipsToPixelsY(990)
							lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
							lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
							lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
							lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
							lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
							
							
							' Rows are 360 twips apart and each label sits 30 twips below its text
							' box. With 1440 twips to the inch at 96 DPI, 600 twips is 40 pixels
							' and each row step is 24 pixels.
							txtbueiro1.Top = VB6.TwipsToPixelsY(600)
							txtbueiro2.Top = VB6.TwipsToPixelsY(960)
							txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
							txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
							txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
							txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
							txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
							' The button lines up with row 2, 20 twips above txtbueiro2.
							cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
							
							
							'Véiaveis visiveis------------------------
							lbbueiro7.Visible = True
							txtbueiro7.Visible = True
							
							' Row 8 is hidden here without a Top; only the types 4 to 6, condition
							' 1 branch places it.
							lbbueiro8.Visible = False
							txtbueiro8.Visible = False
							
							
							'Caracteristica do bueiro------------------------
							lblD1_H1_bueiro.Text = "D"
							
						' Condition 2 clears and disables the whole coefficient area.
						Case 2
							FraBueiro4.Enabled = False
							lbltipo1.Enabled = False
							
							cbocs_TabCoefCe.Items.Clear()
							cbocs_TabCoefCe.Enabled = False
							txtCoef_entrada.Enabled = False
							txtCoef_saida.Enabled = False
							LabeCe.Enabled = False
							txtCoef_entrada.Text = ""
							lblCs.Enabled = False
							txtCoef_saida.Text = ""
							cmdbueiro_Coef_entrada.Enabled = False
							cmdbueiro_Coef_saida.Enabled = False
							
							
							
							'*******************************************************
							'*    BLOCO QUANDO UTILIZA TIPO DE BUEIRO retangular  Metal / madeiraa
							'*******************************************************
							
							
							'Alinha top dos txt e Label------------------------
							lbbueiro1.Top = VB6.TwipsToPixelsY(810)
							lbbueiro2.Top = VB6.TwipsToPixelsY(1170)
							lbbueiro3.Top = VB6.TwipsToPixelsY(1530)
							lbbueiro4.Top = VB6.TwipsToPixelsY(1890)
							lbbueiro5.Top = VB6.TwipsToPixelsY(2250)
							lbbueiro6.Top = VB6.TwipsToPixelsY(2610)
							
							
							' With one row fewer, every row starts 180 twips lower than in
							' condition 1, which is half a row step.
							txtbueiro1.Top = VB6.TwipsToPixelsY(780)
							txtbueiro2.Top = VB6.TwipsToPixelsY(1140)
							txtbueiro3.Top = VB6.TwipsToPixelsY(1500)
							txtbueiro4.Top = VB6.TwipsToPixelsY(1860)
							txtbueiro5.Top = VB6.TwipsToPixelsY(2220)
							txtbueiro6.Top = VB6.TwipsToPixelsY(2580)
							' Here the button has the same Top as txtbueiro2.
							cmdManning_bueiro.Top = VB6.TwipsToPixelsY(1140)
							
							'Véiaveis visiveis--------os
							lbbueiro7.Visible = False
							txtbueiro7.Visible = False
							
							lbbueiro8.Visible = False
							txtbueiro8.Visible = False
							
							
							'Caracteristica do bueiro------------------------
							lblD1_H1_bueiro.Text = "D"
							
					End Select
					
					
				' Metal takes the same layout as concrete; only the inlet-type list differs.
				Case 2
					Select Case opcao_condição
						Case 1
							FraBueiro4.Enabled = True
							lbltipo1.Enabled = True
							
							cbocs_TabCoefCe.Items.Clear()
							cbocs_TabCoefCe.Enabled = True
							txtCoef_entrada.Enabled = True
							txtCoef_saida.Enabled = True
							LabeCe.Enabled = True
							txtCoef_entrada.Text = ""
							lblCs.Enabled = True
							txtCoef_saida.Text = ""
							cmdbueiro_Coef_entrada.Enabled = False
							cmdbueiro_Coef_saida.Enabled = True
							
							
							
							' These entries come in a different order than the concrete list, so
							' the same index names a different inlet type for each material.
							With cbocs_TabCoefCe.Items
								.Add("Saliente, sem muro e alas")
								.Add("Saliente, com muro e alas")
								.Add("Tubo biselado")
								.Add("Seção terminal conformada com aterro")
								.Add("Muro de testa,sem alas")
							End With
							
							
							
							
							
							
							'*******************************************************
							'*    BLOCO QUANDO UTILIZA TIPO DE BUEIRO retangular  comcreto
							'*******************************************************
							
							
							'Alinha top dos txt e Label------------------------
							lbbueiro1.Top = VB6.TwipsToPixelsY(630)
							lbbueiro2.Top = VB6.TwipsToPixelsY(990)
							lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
							lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
							lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
							lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
							lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
							
							
							txtbueiro1.Top = VB6.TwipsToPixelsY(600)
							txtbueiro2.Top = VB6.TwipsToPixelsY(960)
							txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
							txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
							txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
							txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
							txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
							cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
							
							
							'Véiaveis visiveis------------------------
							lbbueiro7.Visible = True
							txtbueiro7.Visible = True
							
							lbbueiro8.Visible = False
							txtbueiro8.Visible = False
							
							
							'Caracteristica do bueiro------------------------
							lblD1_H1_bueiro.Text = "D"
							
						Case 2
							FraBueiro4.Enabled = False
							lbltipo1.Enabled = False
							cbocs_TabCoefCe.Items.Clear()
							cbocs_TabCoefCe.Enabled = False
							txtCoef_entrada.Enabled = False
							txtCoef_saida.Enabled = False
							LabeCe.Enabled = False
							txtCoef_entrada.Text = ""
							lblCs.Enabled = False
							txtCoef_saida.Text = ""
							cmdbueiro_Coef_entrada.Enabled = False
							cmdbueiro_Coef_saida.Enabled = False
							
							
							
							
							
							'*******************************************************
							'*    BLOCO QUANDO UTILIZA TIPO DE BUEIRO circular   Metal / madeiraa
							'*******************************************************
							
							
							'Alinha top dos txt e Label------------------------
							lbbueiro1.Top = VB6.TwipsToPixelsY(810)
							lbbueiro2.Top = VB6.TwipsToPixelsY(1170)
							lbbueiro3.Top = VB6.TwipsToPixelsY(1530)
							lbbueiro4.Top = VB6.TwipsToPixelsY(1890)
							lbbueiro5.Top = VB6.TwipsToPixelsY(2250)
							lbbueiro6.Top = VB6.TwipsToPixelsY(2610)
							
							
							txtbueiro1.Top = VB6.TwipsToPixelsY(780)
							txtbueiro2.Top = VB6.TwipsToPixelsY(1140)
							txtbueiro3.Top = VB6.TwipsToPixelsY(1500)
							txtbueiro4.Top = VB6.TwipsToPixelsY(1860)
							txtbueiro5.Top = VB6.TwipsToPixelsY(2220)
							txtbueiro6.Top = VB6.TwipsToPixelsY(2580)
							cmdManning_bueiro.Top = VB6.TwipsToPixelsY(1140)
							
							'Véiaveis visiveis--------os
							lbbueiro7.Visible = False
							txtbueiro7.Visible = False
							
							lbbueiro8.Visible = False
							txtbueiro8.Visible = False
							
							
							'Caracteristica do bueiro------------------------
							lblD1_H1_bueiro.Text = "D"
							
					End Select
			End Select
			
		' Types 4 to 6 ignore opcao_material, so metal and concrete get the same layout here.
		Case 4, 5, 6 'tipo de bueiro
			
			Select Case opcao_condição
				Case 1
					FraBueiro4.Enabled = True
					' The inlet-type list and its label stay off while the inlet coefficient
					' button is on, the reverse of types 1 to 3.
					lbltipo1.Enabled = False
					
					cbocs_TabCoefCe.Items.Clear()
					cbocs_TabCoefCe.Enabled = False
					txtCoef_entrada.Enabled = True
					txtCoef_saida.Enabled = True
					LabeCe.Enabled = True
					txtCoef_entrada.Text = ""
					lblCs.Enabled = True
					txtCoef_saida.Text = ""
					cmdbueiro_Coef_entrada.Enabled = True
					cmdbueiro_Coef_saida.Enabled = True
					
					'Alinha top dos txt e Label------------------------
					lbbueiro1.Top = VB6.TwipsToPixelsY(450)
					lbbueiro2.Top = VB6.TwipsToPixelsY(810)
					lbbueiro3.Top = VB6.TwipsToPixelsY(1170)
					lbbueiro4.Top = VB6.TwipsToPixelsY(1530)
					lbbueiro5.Top = VB6.TwipsToPixelsY(1890)
					lbbueiro6.Top = VB6.TwipsToPixelsY(2250)
					lbbueiro7.Top = VB6.TwipsToPixelsY(2610)
					' Eight rows starting at 420 twips; this is the only layout that uses row 8.
					lbbueiro8.Top = VB6.TwipsToPixelsY(2970)
					
					txtbueiro1.Top = VB6.TwipsToPixelsY(420)
					txtbueiro2.Top = VB6.TwipsToPixelsY(780)
					txtbueiro3.Top = VB6.TwipsToPixelsY(1140)
					txtbueiro4.Top = VB6.TwipsToPixelsY(1500)
					txtbueiro5.Top = VB6.TwipsToPixelsY(1860)
					txtbueiro6.Top = VB6.TwipsToPixelsY(2220)
					txtbueiro7.Top = VB6.TwipsToPixelsY(2580)
					txtbueiro8.Top = VB6.TwipsToPixelsY(2940)
					' The button sits 10 twips above txtbueiro2 at 780.
					cmdManning_bueiro.Top = VB6.TwipsToPixelsY(770)
					
					
					'Véiaveis visiveis------------------------
					lbbueiro7.Visible = True
					txtbueiro7.Visible = True
					
					lbbueiro8.Visible = True
					txtbueiro8.Visible = True
					
					' Types 4 to 6 use "H" for this caption, where types 1 to 3 use "D".
					lblD1_H1_bueiro.Text = "H"
					
					
					
				' Seven rows at the same positions as condition 1 of types 1 to 3, button
				' included.
				Case 2
					FraBueiro4.Enabled = False
					lbltipo1.Enabled = False
					
					cbocs_TabCoefCe.Items.Clear()
					cbocs_TabCoefCe.Enabled = False
					txtCoef_entrada.Enabled = False
					txtCoef_saida.Enabled = False
					LabeCe.Enabled = False
					txtCoef_entrada.Text = ""
					lblCs.Enabled = False
					txtCoef_saida.Text = ""
					cmdbueiro_Coef_entrada.Enabled = False
					cmdbueiro_Coef_saida.Enabled = False
					
					
					
					
					'*******************************************************
					'*    BLOCO QUANDO UTILIZA TIPO DE BUEIRO arredondaddo    Metal / madeiraa
					'*******************************************************
					
					
					'Alinha top dos txt e Label------------------------
					lbbueiro1.Top = VB6.TwipsToPixelsY(630)
					lbbueiro2.Top = VB6.TwipsToPixelsY(990)
					lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
					lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
					lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
					lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
					lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
					
					
					txtbueiro1.Top = VB6.TwipsToPixelsY(600)
					txtbueiro2.Top = VB6.TwipsToPixelsY(960)
					txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
					txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
					txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
					txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
					txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
					cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
					
					'Véiaveis visiveis--------os
					lbbueiro7.Visible = True
					txtbueiro7.Visible = True
					
					lbbueiro8.Visible = False
					txtbueiro8.Visible = False
					
					
					'Caracteristica do bueiro------------------------
					lblD1_H1_bueiro.Text = "H"
					
					
					
			End Select
			
	End Select
End Sub
End Class
