' Computes critical-flow quantities for rectangular, trapezoidal, triangular and circular open
' channels. K picks the channel shape, and W picks whether the user gave the discharge (the code
' solves for critical depth) or the depth (it solves for discharge). Each branch normalizes the
' text boxes with Configuração_PV, then derives area, top width, velocity, hydraulic depth, Froude
' number and specific energy through Esc_Livres. It passes the rounded values to
' Impressão_de_resultados and then calls Relatório. Control leaves through labels: 2 on success, 1
' on rejected or failing input, 4 when the section would run full, and 5 to exit.
Option Strict Off
Option Explicit On
Partial Friend Class frmEscoamentoCritico
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reads K, W and BT from the form and writes controleCritico only when a warning is shown. The
	''' text boxes are rewritten in place with their normalized values before they are parsed.
	''' </summary>
	Sub Cálculo()
		Dim k_inc As Object
		Dim Z_D As Object
		Dim Y_TEMP As Double
		Dim c As Object
		Dim Min_Raiz As Object
		Dim Z As Object
		Dim Fator As Object
		Dim RT As Object
		Dim Q_Calc As Object
		Dim Indice As Object = Nothing
		Dim Y As Single
		Dim DADO1 As Single
		Dim B As Single
		Dim D_CIN As Single
		Dim Ene As Single
		Dim D_CAI As Single
		Dim Area As Single
		Dim Num_Froude As Single
		Dim Vel As Single
		Dim Angulo As Double
		Dim ANGULO_RAD As Double
		Dim AR_Z As Double
		Dim Yn As Single
		Dim DADO3 As Single
		Dim Prof_Hid As Single
		Dim An As Single
		Dim Raio As Single
		Dim P As Single
		Dim v_temp As Double
		Dim N_Polinomio As Short
		Dim Lim_Superior As Single
		Dim Lim_Sup_Inverso As Single
		Dim Lim_Inferior As Single
		Dim Dif As Single
		' Two-slot bracket for the trapezoidal bisection: slot 1 holds the lower guess and slot 2
		' holds the upper guess. Slot 0 is unused.
		Dim v_vara(2) As Single
		Dim Polinomio(10) As Single
		Dim Grau(10) As Single
		' In the circular coarse scan, the index is the central angle in whole degrees and the
		' value is the flow error at that angle. The refinement passes reuse slots 0 to 9.
		Dim RAIZ(361) As Single
		' Any runtime error, such as CSng failing on non-numeric text, jumps to label 1 and shows
		' the incompatible-data warning.
		On Error GoTo 1
		Select Case K
			Case 1 'Esc.Crítico Canal Retangular
				txtcr_variável1.Text = Esc_Livres.Configuração_PV(txtcr_variável1.Text)
				txtcr_variável2.Text = Esc_Livres.Configuração_PV(txtcr_variável2.Text)
				' If K or W matches no case, control falls past End Select into label 1, the same
				' as rejected input.
				Select Case W
					Case 1
						DADO1 = CSng(txtcr_variável1.Text)
						B = CSng(txtcr_variável2.Text)
						' The empty Then branch means negative input skips the calculation and
						' falls through to label 1.
						If DADO1 < 0 Or B < 0 Then
						Else
							' Critical depth for a rectangle is (Q²/(g·b²))^(1/3). For example, Q
							' = 2 and b = 1 give 4/9.81 ≈ 0.408, whose cube root is ≈ 0.7415.
							Y = ((DADO1 ^ 2) / (9.81 * (B ^ 2))) ^ (1.0# / 3.0#)
							Area = Esc_Livres.Área(B, Y, 0, "Retangular")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							' Impressão_de_resultados takes nine values whose order differs per
							' shape. Unused trailing slots are filled with 0.
							Impressão_de_resultados(Math.Round(Area, 3), B, Math.Round(Num_Froude, 3), _
												  Math.Round(Y, 4), Math.Round(DADO1, 3), Math.Round(Vel, 3), _
												  Math.Round(Ene, 3), 0, 0)
							Me.Relatório()
							GoTo 2
						End If
					Case 2 'Vazão
						Y = CSng(txtcr_variável1.Text)
						B = CSng(txtcr_variável2.Text)
						If Y < 0 Or B < 0 Then
						Else
							Area = Esc_Livres.Área(B, Y, 0, "Retangular")
							' Crítico returns the discharge implied by the area and top width.
							' Here that discharge is the result; in the trapezoidal and circular
							' branches it is compared against the user's discharge.
							DADO1 = Esc_Livres.Crítico(Area, B, "Vazão")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), B, Math.Round(Num_Froude, 3), _
												  Y, Math.Round(DADO1, 4), Math.Round(Vel, 3), _
												  Math.Round(Ene, 3), 0, 0)
							Me.Relatório()
							GoTo 2
						End If
				End Select
			Case 2 'Esc.Crítico Canal Trapezoidal
				txtcr_variável1.Text = Esc_Livres.Configuração_PV(txtcr_variável1.Text)
				txtcr_variável2.Text = Esc_Livres.Configuração_PV(txtcr_variável2.Text)
				txtcr_variável3.Text = Esc_Livres.Configuração_PV(txtcr_variável3.Text)
				Select Case W
					Case 1 'Profundidade Crítica
						DADO1 = CSng(txtcr_variável1.Text)
						D_CIN = CSng(txtcr_variável2.Text)
						D_CAI = CSng(txtcr_variável3.Text)
						If DADO1 < 0 Or D_CIN < 0 Or D_CAI < 0 Then
						Else
							' The coefficients of g·A³ − Q²·B = 0 are stored by power of y, using
							' A = (b + z·y)·y and B = b + 2·z·y, with D_CIN as b and D_CAI as z.
							' Expanding (b + z·y)³·y³ gives the y⁶ to y³ terms. Polinomio(2) is
							' left at zero.
							Polinomio(6) = D_CAI ^ 3
							Polinomio(5) = 3 * D_CIN * D_CAI ^ 2
							Polinomio(4) = 3 * D_CIN ^ 2 * D_CAI
							Polinomio(3) = D_CIN ^ 3
							' These two terms are −Q²·B/g split into its y¹ part (−2Q²z/g) and its
							' y⁰ part (−Q²b/g).
							Polinomio(1) = -(2 * DADO1 ^ 2 * D_CAI / 9.81)
							Polinomio(0) = -(DADO1 ^ 2 * D_CIN) / 9.81
							' Each coefficient is passed through Verificação_An with the whole
							' array before the bound helpers read it.
							For Indice = 0 To 6 Step 1
								Polinomio(Indice) = Esc_Livres.Verificação_An(Polinomio, Polinomio(Indice), 6)
							Next Indice
							Yn = Esc_Livres.Bn_Calculo(Polinomio, 6)
							An = Esc_Livres.An_Calculo(Polinomio, 6)
							N_Polinomio = Esc_Livres.Grau_Calculo(Polinomio, 6)
							Lim_Superior = Esc_Livres.LimSuperior(Yn, An, N_Polinomio)
							' Grau holds the coefficients in reverse order, so Grau(i) =
							' Polinomio(6 − i). The roots of the reversed polynomial are the
							' reciprocals of the original roots, so its upper bound is what
							' LimInferior turns into the lower search limit.
							Grau(6) = Polinomio(0)
							Grau(5) = Polinomio(1)
							Grau(3) = Polinomio(3)
							Grau(2) = Polinomio(4)
							Grau(1) = Polinomio(5)
							Grau(0) = Polinomio(6)
							For Indice = 0 To 6 Step 1
								Grau(Indice) = Esc_Livres.Verificação_An(Grau, Grau(Indice), 6)
							Next Indice
							Yn = Esc_Livres.Bn_Calculo(Grau, 6)
							An = Esc_Livres.An_Calculo(Grau, 6)
							N_Polinomio = Esc_Livres.Grau_Calculo(Grau, 6)
							Lim_Sup_Inverso = Esc_Livres.LimSuperior(Yn, An, N_Polinomio)
							Lim_Inferior = Esc_Livres.LimInferior(Lim_Sup_Inverso)
							' Calculo_Profundidade searches for a root of the degree-6 polynomial
							' between the two bounds.
							Y = Esc_Livres.Calculo_Profundidade(Polinomio, Lim_Superior, _
																Lim_Inferior, 6)
							Area = Esc_Livres.Área(D_CIN, Y, D_CAI, "Trapezoidal")
							B = Esc_Livres.Largura_Superficial(D_CIN, Y, D_CAI, "Trapezoidal")
							Q_Calc = Esc_Livres.Crítico(Area, B, "Vazão")
							' The root is checked by recomputing the discharge from it. If that
							' discharge is more than 0.01 off the input, the bracket [Y − 0.8, Y +
							' 0.5] is handed to Bisseção. A zero return sends control to the
							' full-section warning.
							Dif = Math.Abs(DADO1 - Q_Calc)
							If Dif > 0.01 Then
								v_vara(1) = Y - 0.8
								v_vara(2) = Y + 0.5
								RT = Esc_Livres.Bisseção(Polinomio, v_vara, 1, 6)
								If RT = 0 Then GoTo 4
								Y = RT
								Area = Esc_Livres.Área(D_CIN, Y, D_CAI, "Trapezoidal")
							End If
							B = Esc_Livres.Largura_Superficial(D_CIN, Y, D_CAI, "Trapezoidal")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							' The argument order here is area, side slope, top width, bottom
							' width, Froude number, depth, discharge, velocity, energy.
							Impressão_de_resultados(Math.Round(Area, 3), D_CAI, Math.Round(B, 3), _
												  D_CIN, Math.Round(Num_Froude, 3), Math.Round(Y, 4), _
												  DADO1, Math.Round(Vel, 3), Math.Round(Ene, 3))
							Me.Relatório()
							GoTo 2
						End If
					Case 2 'Vazão
						Y = CSng(txtcr_variável1.Text)
						D_CIN = CSng(txtcr_variável2.Text)
						D_CAI = CSng(txtcr_variável3.Text)
						If Y < 0 Or D_CIN < 0 Or D_CAI < 0 Then
						Else
							Area = Esc_Livres.Área(D_CIN, Y, D_CAI, "Trapezoidal")
							B = Esc_Livres.Largura_Superficial(D_CIN, Y, D_CAI, "Trapezoidal")
							DADO1 = Esc_Livres.Crítico(Area, B, "Vazão")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), D_CAI, Math.Round(B, 3), _
												  D_CIN, Math.Round(Num_Froude, 3), Y, Math.Round(DADO1, 4), _
												  Math.Round(Vel, 3), Math.Round(Ene, 3))
							Me.Relatório()
							GoTo 2
						End If
				End Select
			Case 3 'Canal Triangular
				txtcr_variável1.Text = Esc_Livres.Configuração_PV(txtcr_variável1.Text)
				txtcr_variável2.Text = Esc_Livres.Configuração_PV(txtcr_variável2.Text)
				Select Case W
					Case 1 'Profundidade Crítica
						DADO1 = CSng(txtcr_variável1.Text)
						D_CAI = CSng(txtcr_variável2.Text)
						If DADO1 < 0 Or D_CAI < 0 Then
						Else
							' Critical depth for a triangle with side slope z is
							' (2Q²/(g·z²))^(1/5). For example, Q = 1 and z = 1 give 0.2039^(0.2) ≈
							' 0.728.
							Y = (((2 * DADO1 ^ 2) / (9.81 * D_CAI ^ 2)) ^ (1.0# / 5.0#))
							Area = Esc_Livres.Área(Y, D_CAI, 0, "Triangular")
							B = Esc_Livres.Largura_Superficial(Y, D_CAI, 0, "Triangular")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), D_CAI, Math.Round(B, 3), _
												  Math.Round(Num_Froude, 3), Math.Round(Y, 4), DADO1, Math.Round(Vel, 3), _
												  Math.Round(Ene, 3), 0)
							Me.Relatório()
							GoTo 2
						End If
					Case 2 'Vazão
						Y = CSng(txtcr_variável1.Text)
						D_CAI = CSng(txtcr_variável2.Text)
						If Y < 0 Or D_CAI < 0 Then
						Else
							Area = Esc_Livres.Área(Y, D_CAI, 0, "Triangular")
							B = Esc_Livres.Largura_Superficial(Y, D_CAI, 0, "Triangular")
							DADO1 = Esc_Livres.Crítico(Area, B, "Vazão")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), D_CAI, Math.Round(B, 3), _
												  Math.Round(Num_Froude, 3), Y, Math.Round(DADO1, 4), Math.Round(Vel, 3), _
												  Math.Round(Ene, 3), 0)
							Me.Relatório()
							GoTo 2
						End If
				End Select
			Case 4 'Esc.Crítico Canal Circular
				txtcr_variável1.Text = Esc_Livres.Configuração_PV(txtcr_variável1.Text)
				txtcr_variável2.Text = Esc_Livres.Configuração_PV(txtcr_variável2.Text)
				Select Case W
					Case 1 'Profundidade Crítica
						DADO1 = CSng(txtcr_variável1.Text)
						DADO3 = CSng(txtcr_variável2.Text)
						If DADO1 < 0 Or DADO3 < 0 Then
						Else
							' Slot 0 stands for a zero angle, which carries no flow, so its error
							' equals the discharge itself.
							RAIZ(0) = DADO1
							' Z_D is the central angle in degrees, which is the unit Área and
							' Largura_Superficial take for "Circular". This pass finds the whole
							' degree whose critical flow is closest to the input.
							For Z_D = 1 To 359 Step 1
								Y_TEMP = Z_D
								Area = Esc_Livres.Área(Y_TEMP, DADO3, 0, "Circular")
								B = Esc_Livres.Largura_Superficial(Y_TEMP, DADO3, 0, "Circular")
								v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
								Dif = Math.Abs(DADO1 - v_temp)
								RAIZ(Z_D) = Dif
							Next Z_D
							' The loop after this keeps the last index whose error equals the
							' minimum, so on ties the larger angle wins.
							Fator = Esc_Livres.Minimo(RAIZ, 359)
							For k_inc = 0 To 359 Step 1
								If Fator = Math.Abs(RAIZ(k_inc)) Then 'Procura a raíz igual Minimo
									Indice = k_inc
								End If
							Next k_inc
							' The best degree is probed 0.1° below and above. Whichever side is
							' closer fixes the starting integer AR_Z for refinement: the degree
							' below if the lower probe is closer, otherwise the best degree
							' itself.
							ANGULO_RAD = Indice - 0.1
							Area = Esc_Livres.Área(ANGULO_RAD, DADO3, 0, "Circular")
							B = Esc_Livres.Largura_Superficial(ANGULO_RAD, DADO3, 0, "Circular")
							v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
							RAIZ(0) = Math.Abs(DADO1 - v_temp)
							Angulo = Indice + 0.1
							Area = Esc_Livres.Área(Angulo, DADO3, 0, "Circular")
							B = Esc_Livres.Largura_Superficial(Angulo, DADO3, 0, "Circular")
							v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
							RAIZ(1) = Math.Abs(DADO1 - v_temp)
							Dif = Esc_Livres.Minimo(RAIZ, 1)
							' Select Case matches the minimum against each probe in order. If both
							' probes are equal, the first case wins.
							Select Case Dif
								Case Math.Abs(RAIZ(0))
									Y_TEMP = Indice - 1
								Case Math.Abs(RAIZ(1))
									Y_TEMP = Indice
							End Select
							AR_Z = Y_TEMP
							Z = 0
							Fator = 10
							' Each pass adds one decimal digit to AR_Z, with Fator going 10, 100,
							' …, 10⁸. It scans AR_Z + 0/Fator … 9/Fator, picks the best digit,
							' then tests half a step below and above to choose where the next pass
							' starts.
							For Z = 1 To 8 Step 1
								For Z_D = 0 To 9 Step 1
									Y_TEMP = AR_Z + Z_D / Fator
									Area = Esc_Livres.Área(Y_TEMP, DADO3, 0, "Circular")
									B = Esc_Livres.Largura_Superficial(Y_TEMP, DADO3, 0, "Circular")
									v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
									Dif = Math.Abs(DADO1 - v_temp)
									RAIZ(Z_D) = Dif
								Next Z_D
								Min_Raiz = Esc_Livres.Minimo(RAIZ, 9)
								For k_inc = 0 To 9 Step 1
									If Min_Raiz = RAIZ(k_inc) Then 'Procura a raíz igual Minimo
										Indice = k_inc / Fator
									End If
								Next k_inc
								' Indice now holds a fraction of a degree (k_inc/Fator), not an
								' index. The neighbours sit 1/(10·Fator) on either side of the
								' chosen digit.
								ANGULO_RAD = AR_Z + (Indice - 1 / (10 * Fator))
								Area = Esc_Livres.Área(ANGULO_RAD, DADO3, 0, "Circular")
								B = Esc_Livres.Largura_Superficial(ANGULO_RAD, DADO3, 0, "Circular")
								v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
								RAIZ(0) = Math.Abs(DADO1 - v_temp)
								' An error at or below 1e-6 is treated as exact and skips the
								' remaining passes.
								If RAIZ(0) <= 0.000001 Then
									Y_TEMP = ANGULO_RAD
									GoTo 80
								End If
								Angulo = AR_Z + (Indice + 1 / (10 * Fator))
								Area = Esc_Livres.Área(Angulo, DADO3, 0, "Circular")
								B = Esc_Livres.Largura_Superficial(Angulo, DADO3, 0, "Circular")
								v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
								RAIZ(1) = Math.Abs(DADO1 - v_temp)
								If RAIZ(1) <= 0.000001 Then
									Y_TEMP = Angulo
									GoTo 80
								End If
								Dif = Esc_Livres.Minimo(RAIZ, 1)
								Select Case Dif
									Case Math.Abs(RAIZ(0))
										AR_Z = AR_Z + Indice - 1 / Fator
									Case Math.Abs(RAIZ(1))
										AR_Z = AR_Z + Indice
								End Select
								Area = Esc_Livres.Área(AR_Z, DADO3, 0, "Circular")
								B = Esc_Livres.Largura_Superficial(AR_Z, DADO3, 0, "Circular")
								v_temp = Esc_Livres.Crítico(Area, B, "Vazão")
								Dif = Math.Abs(DADO1 - v_temp)
								' Dif is left holding the error at the refined AR_Z, and that
								' value is tested after the loop.
								Fator = Fator * 10
							Next Z
							' If eight passes still leave the flow more than 0.01 off, the input
							' is treated as needing a full pipe.
							If Dif > 0.01 Then GoTo 4
80:
							' Depth from the central angle θ is y = (1 − cos(θ/2))·D/2, with θ/2
							' in radians being θ·π/360. For example, θ = 180° gives y = D/2.
							Y = (1 - Math.Cos(Y_TEMP * 3.141592654 / 360)) * (0.5 * DADO3)
							' A depth above 99.9% of the diameter is reported as full-section flow
							' rather than a result.
							If Y / DADO3 > 0.999 Then GoTo 4
							Area = Esc_Livres.Área(Y_TEMP, DADO3, 0, "Circular")
							B = Esc_Livres.Largura_Superficial(Y_TEMP, DADO3, 0, "Circular")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), DADO3, Math.Round(Num_Froude, 3), _
												  Math.Round(Y, 4), Math.Round(Y / DADO3, 3), DADO1, _
												  Math.Round(Vel, 3), Math.Round(Ene, 3), 0)
							Me.Relatório()
							GoTo 2
						End If
					Case 2 'Vazão
						Y = CSng(txtcr_variável1.Text)
						DADO3 = CSng(txtcr_variável2.Text)
						If Y < 0 Or DADO3 < 0 Then
						Else
							' From here, the central angle in degrees is derived from the depth so
							' that Área and Largura_Superficial can be reused.
							Raio = DADO3 / 2 'Valor do raio R
							P = Y / DADO3 'Percentual u/D --> u pela flecha D
							' Depths above 0.999·D get the full-section warning, matching the
							' limit used when solving for depth.
							If P > 0.999 Then GoTo 4
							' The case is chosen by whether the depth is above, at, or below the
							' centre.
							Select Case (Y / Raio)
								Case Is > 1.0#
									c = 2 * P - 1
									' atan(c/√(1 − c²)) equals asin(c), so θ = π ± 2·asin(c). For
									' example, y = D/4 gives P = 0.25 and c = 0.5, so θ = π − π/3
									' = 120°, and (1 − cos 60°)·D/2 = D/4 confirms it.
									Y_TEMP = 3.141592654 + 2 * Math.Atan(c / Math.Sqrt(-c * c + 1))
								Case 1.0#
									Y_TEMP = 3.141592654
								Case Is < 1.0#
									c = 1 - 2 * P
									Y_TEMP = 3.141592654 - 2 * Math.Atan(c / Math.Sqrt(-c * c + 1))
							End Select
							' The angle is converted from radians to degrees, which is the unit
							' the circular helpers expect.
							Y_TEMP = Y_TEMP * 180.0# / 3.141592654
							Area = Esc_Livres.Área(Y_TEMP, DADO3, 0, "Circular")
							B = Esc_Livres.Largura_Superficial(Y_TEMP, DADO3, 0, "Circular")
							DADO1 = Esc_Livres.Crítico(Area, B, "Vazão")
							Vel = Esc_Livres.Velocidade(DADO1, Area)
							Prof_Hid = Esc_Livres.Profundidade_Hidráulica(Area, B)
							Num_Froude = Esc_Livres.Froude(Vel, Prof_Hid)
							Ene = Esc_Livres.Energia_Específica(Y, Vel)
							Impressão_de_resultados(Math.Round(Area, 3), DADO3, Math.Round(Num_Froude, 3), _
												  Y, Math.Round(Y / DADO3, 3), Math.Round(DADO1, 4), _
												  Math.Round(Vel, 3), Math.Round(Ene, 3), 0)
							Me.Relatório()
							GoTo 2
						End If
				End Select
		End Select

1:
		' With BT = 0, the first tab is selected and the warning is always shown. With BT = 1, the
		' warning appears only if another tab was active, so it is not repeated. Either way the
		' routine ends at label 5.
		Select Case BT
			Case 0
				SSTabcr.SelectedIndex = 0
				MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", _
								MessageBoxButtons.OK, MessageBoxIcon.Information)
				controleCritico = 1
				GoTo 5
			Case 1
				If SSTabcr.SelectedIndex <> 0 Then
					SSTabcr.SelectedIndex = 0
					MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", _
									MessageBoxButtons.OK, MessageBoxIcon.Information)
					controleCritico = 1
					GoTo 5
				End If
				GoTo 5
		End Select
2:
		' The success path moves focus to cmdOk only when BT is 0.
		If BT = 0 Then
			cmdOk.Focus()
			GoTo 5
		End If
		GoTo 5
4:
		' Shows the full-section warning under the same BT and tab rules as label 1, then falls
		' through to label 5.
		Select Case BT
			Case 0
				SSTabcr.SelectedIndex = 0
				MessageBox.Show("O canal funciona a seção plena!", "Aviso!", _
								MessageBoxButtons.OK, MessageBoxIcon.Information)
				controleCritico = 1
			Case 1
				If SSTabcr.SelectedIndex <> 0 Then
					SSTabcr.SelectedIndex = 0
					MessageBox.Show("O canal funciona a seção plena!", "Aviso!", _
									MessageBoxButtons.OK, MessageBoxIcon.Information)
					controleCritico = 1
				End If
		End Select
5:
	End Sub
End Class
