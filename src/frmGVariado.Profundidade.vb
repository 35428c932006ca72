' Computes a gradually varied flow profile by the direct step method for a rectangular,
' trapezoidal, triangular or circular channel described on the form. GV_Profundidade first
' classifies the curve from the normal, critical and starting depths. It then checks the chosen
' depth step against the gap to the limiting depth and reads discharge, roughness, slope and
' geometry from the form's text boxes. Depth is marched one step at a time through the helpers
' Área, Perímetro_Molhado, Velocidade, Energia_Específica and Froude, and distance accumulates
' until the step lands on the limiting depth. Results go to Impressão and to state kept outside
' this method (Tipo, ProfNormal, ProfCrítico, profundidadeNormal, profundidadeCritica), while a
' step that does not fit ends in a warning through Erro and existeErro.
Partial Class frmGVariado
    Inherits Form

#Region "Calculos Auxiliares"

#Region "Profundidades (Normal e Crítica)"

    ''' <summary>
    ''' K selects the section shape read at Leitura: 1 rectangular, 2 trapezoidal, 3 triangular, 4
    ''' circular. Yn, Yc and Yi are the normal, critical and starting depths, and Cte is the depth
    ''' step. Because Yc, Yi and i are ByRef, the caller can see Yi snapped to a limiting depth, Yc
    ''' given Yn's value for C curves, and i replaced by the slope typed on the form.
    ''' </summary>
    Public Sub GV_Profundidade(ByRef K As Short, ByVal Yn As Object, ByRef Yc As Single, ByRef Yi As Single, ByRef Cte As Single, ByRef i As Single)
        Dim b As Single
        Dim Q As Single
        Dim Rugo As Single
        Dim Talude As Single
        Dim Diâmetro As Single

        ' Angles for the circular case start at zero. When K is 4, the working angles are
        ' recomputed from depth before each area call.
        Dim _Teta2 As Double
        Dim _Teta1 As Double

        Dim A, pm, Rh, v, E, Dif_A, v1, d, E1 As Single

        Dim A_Média, Rh_Média, J_Média As Single
        Dim pm1, Rh1 As Single
        Dim A1 As Single
        Dim jj As Short
        Dim n As Short
        Dim y1 As Short
        Dim z11 As Short

        ' These are the arguments handed to the geometry helpers, and their meaning depends on
        ' shape. For rectangular and trapezoidal sections they are width, depth, side slope and
        ' target depth. For triangular sections the depth sits in the width slot and the side
        ' slope in the depth slot. For circular sections the first and last are central angles in
        ' degrees and the depth slot holds the diameter.
        Dim V2__b, V2__Y, V2__Z, V2__Y_Final As Single
        Dim V2__Seção As String

        Dim Texto, Erro_Intervalo As Object
        Dim Msg, Estilo, Título As Object

        Dim QF As Object
        Dim kk As Double
        Dim Y As Double
        Dim Y_Final As Double

        ' Row arrays of the profile table, filled from index 1: X holds depth, z cumulative
        ' distance, H velocity and M Froude number. w, X_Aux, g and M_Aux are scratch space for
        ' reversing the table.
        Dim w(100000), X(100000), z(100000), X_Aux(100000), g(100000), H(100000), M(100000), M_Aux(100000) As Single

        ' Passo is compared with Yn to recognise the value meaning no normal depth exists. QG
        ' becomes 0 when the start already equals a limiting depth, which blanks the curve label.
        Dim Passo As Integer = 10000
        Dim QG As Integer = 1

        ' Classifies the curve: the letter comes from how Yn relates to Yc, or from slope i when
        ' Yn equals Passo, and the digit from the zone Yi lies in. Example: Yn = 1.2 and Yc = 0.8
        ' give M1 for Yi = 2.0, M2 for Yi = 1.0 and M3 for Yi = 0.5.
        Select Case Yn
            Case Passo
                ' Without a normal depth, zero slope gives H curves and negative slope gives A
                ' curves, and only zones 2 and 3 exist.
                Select Case i
                    Case Is = 0
                        Tipo = "H"
                        If Yi >= Yc Then Tipo += "2"
                        If Yi < Yc Then Tipo += "3"
                    Case Is < 0
                        Tipo = "A"
                        If Yi >= Yc Then Tipo += "2"
                        If Yi < Yc Then Tipo += "3"
                End Select
            Case Is > Yc
                ' Normal and critical depths closer than 0.001 are treated as equal, so the flow
                ' falls through to the C classification.
                If Math.Abs(Yn - Yc) < 0.001 Then GoTo Erro_Arbitramento
                Tipo = "M"
                If Yi >= Yn Then Tipo += "1"
                If Yi >= Yc And Yi < Yn Then Tipo += "2"
                If Yi < Yc Then Tipo += "3"
            Case Is < Yc
                If Math.Abs(Yn - Yc) < 0.001 Then GoTo Erro_Arbitramento
                Tipo = "S"
                If Yi >= Yc Then Tipo += "1"
                If Yi >= Yn And Yi < Yc Then Tipo += "2"
                If Yi < Yn Then Tipo += "3"
            Case Is = Yc
' Critical curves have only two zones: a start at or above Yc is C1, below it is C3.
Erro_Arbitramento:
                Tipo = "C"
                If Yi >= Yc Then Tipo += "1"
                If Yi < Yc Then Tipo += "3"
        End Select

        ' Checks the step Cte against the gap between Yi and the depth the curve approaches. If
        ' the step exceeds the gap, a gap under 0.01 snaps Yi onto the limit, giving a one-row
        ' result later, while a wider gap jumps to the warning at fim4. A step under 0.0099 also
        ' jumps to fim4. Example: M2 with Yi = 1.0, Yc = 0.8 and Cte = 0.5 fails because 0.5 >
        ' 0.2.
        Select Case Tipo
            Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                If Cte > Math.Abs(Yi - Yc) Then
                    If Math.Abs(Yi - Yc) < 0.01 Then
                        Yi = Yc
                    Else
                        GoTo fim4
                    End If
                End If
                If Cte < 0.0099 Then GoTo fim4
            Case "C1", "C3"
                If Cte > Math.Abs(Yi - Yn) Or Cte > Math.Abs(Yi - Yc) Then
                    If Math.Abs(Yi - Yn) < 0.01 Or Math.Abs(Yi - Yc) < 0.01 Then
                        ' For C curves both limits are merged: Yc takes Yn's value so that later
                        ' equality tests against either depth agree.
                        Yc = Yn
                        Yi = Yc
                    Else
                        GoTo fim4
                    End If
                End If
                If Cte < 0.0099 Then GoTo fim4
            Case "M1", "S2", "S3"
                If Cte > Math.Abs(Yi - Yn) Then
                    If Math.Abs(Yi - Yn) < 0.01 Then
                        Yi = Yn
                    Else
                        GoTo fim4
                    End If
                End If
                If Cte < 0.0099 Then GoTo fim4
        End Select

        ' Sets the marching direction. The first group approaches its limit from above, so Y_Final
        ' starts one Cte below Yi and jj = 3 marks descending steps. The second group approaches
        ' from below, with jj = 1 and ascending steps.
        Select Case Tipo
            'Caso Especial de Alguma letra ou número de tipo ser Zero!
            Case "M1", "M2", "S1", "S2", "H2", "A2", "C1"
                ' A start already on the limiting depth needs no marching. One row is prepared
                ' holding that limit depth at zero distance, n = 2 so the table holds that single
                ' row, and QG = 0 makes the label show a dash.
                If Yi = Yc Or Yi = Yn Then
                    QG = 0

                    Y = Yi
                    Y_Final = Yi

                    Select Case Tipo
                        Case "M1", "S2", "C1"
                            X(1) = Yn
                        Case "M2", "S1", "H2", "A2"
                            X(1) = Yc
                    End Select
                    z(1) = 0
                    n = 2
                    GoTo Leitura
                Else
                    Y = Yi
                    Y_Final = Yi - Cte
                    jj = 3
                End If
            Case "M3", "S3", "H3", "A3", "C3"
                If Yi = Yc Or Yi = Yn Then
                    QG = 0

                    Y = Yi
                    Y_Final = Yi

                    Select Case Tipo
                        Case "S3", "C3"
                            X(1) = Yn
                        Case "M3", "H3", "A3"
                            X(1) = Yc
                    End Select
                    z(1) = 0
                    n = 2
                    GoTo Leitura
                Else
                    Y = Yi
                    Y_Final = Yi + Cte
                    jj = 1
                End If
        End Select
        ' QF becomes 1 once the last step has been clamped to the limit, which stops further
        ' advancing. The first row is the starting depth at distance zero.
        QF = 0
        n = 2
        If Y_Final <> Yn Or Y_Final <> Yc Then
            X(1) = Yi
            z(1) = 0
        End If

' Reads discharge, roughness coefficient, bed slope and the shape dimensions from the form and
' loads them into the V2__ argument slots. The slope read here replaces the i used for
' classification above.
Leitura:
        'Arbitramento a partir da Seção do calado Inicial
        Select Case K
            Case 1
                Q = CSng(Me.txtgv_variável1.Text)
                Rugo = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Dif_A = CSng(Me.txtgv_variável4.Text)

                V2__b = Dif_A
                V2__Y = Y
                V2__Z = 0
                V2__Seção = "Retangular"
                V2__Y_Final = Y_Final

            Case 2
                Q = CSng(Me.txtgv_variável1.Text)
                Rugo = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                b = CSng(Me.txtgv_variável4.Text)
                Talude = CSng(Me.txtgv_variável5.Text)

                V2__b = b
                V2__Y = Y
                V2__Z = Talude
                V2__Seção = "Trapezoidal"
                V2__Y_Final = Y_Final

            Case 3
                Q = CSng(Me.txtgv_variável1.Text)
                Rugo = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Talude = CSng(Me.txtgv_variável4.Text)

                ' Triangular section: the helpers take the depth in the first slot and the side
                ' slope in the second. V2__b therefore tracks the current depth and V2__Y_Final
                ' the target depth.
                V2__b = Y
                V2__Y = Talude
                V2__Z = 0
                V2__Seção = "Triangular"
                V2__Y_Final = Y_Final

            Case 4
                Q = CSng(Me.txtgv_variável1.Text)
                Rugo = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Diâmetro = CSng(Me.txtgv_variável4.Text)

                ' Circular section: the first and last slots carry central angles, still zero here
                ' and computed from depth before use, and the diameter occupies the depth slot.
                V2__b = _Teta1
                V2__Y = Diâmetro
                V2__Z = 0
                V2__Seção = "Circular"
                V2__Y_Final = _Teta2
        End Select

        'Resolução Quando à Seção do Calado Inicial é igual a Seção do Calado Final (Calado Inicial = Calado Final ou Calado Inicial = Calado Normal ou Calado Crítico)
        If Yi = Yc Or Yi = Yn Then
            ' Single-section result for a start equal to Yc or Yn: only the velocity and Froude
            ' number at that depth are stored in row 1 before jumping to the output.
            Select Case K
                Case 1, 2
                    A = Área(V2__b, V2__Y, V2__Z, V2__Seção)
                    v = Velocidade(Q, A)
                    H(1) = v
                    If K = 1 Then
                        d = Profundidade_Hidráulica(A, V2__b)
                    Else
                        Dif_A = Largura_Superficial(V2__b, V2__Y, V2__Z, V2__Seção)
                        d = Profundidade_Hidráulica(A, Dif_A)
                    End If
                    M(1) = Froude(v, d)
                    GoTo fim
                Case 3, 4
                    If K = 4 Then
                        ' Central angle from depth: with kk = 1 − 2y/D the expression equals
                        ' 2·acos(kk), converted to degrees. Example: y = D/4 gives kk = 0.5 and
                        ' 120°, and y = D/2 gives kk = 0 and 180°.
                        kk = 1 - (2 * (Y / Diâmetro))
                        V2__b = 2 * (Math.Atan(-kk / Math.Sqrt(-kk * kk + 1)) + 2 * Math.Atan(1))
                        V2__b = V2__b * 180 / 3.141592654
                    End If
                    A = Área(V2__b, V2__Y, V2__Z, V2__Seção)
                    v = Velocidade(Q, A)
                    H(1) = v
                    Dif_A = Largura_Superficial(V2__b, V2__Y, V2__Z, V2__Seção)
                    d = Profundidade_Hidráulica(A, Dif_A)
                    M(1) = Froude(v, d)
                    GoTo fim
            End Select
        End If

        'Resolução Quando à Seção do Calado Inicial é diferente à Seção do Calado Final
        Select Case K
            ' Direct step method for rectangular and trapezoidal sections. Each pass evaluates the
            ' section at V2__Y and at V2__Y_Final and stores the end-of-step row at index n. The
            ' loop ends when V2__Y_Final equals Yn or Yc, either because a clamp below assigned
            ' the limit or because a step landed on it exactly.
            Case 1, 2 'Caso da Seção ser Retangular ou Trapezoidal

                While V2__Y_Final <> Yn And V2__Y_Final <> Yc
Calcula:
                    A = Área(V2__b, V2__Y, V2__Z, V2__Seção)
                    pm = Perímetro_Molhado(V2__b, V2__Y, V2__Z, V2__Seção)
                    Rh = Raio_Hidráulico(A, pm)

                    v = Velocidade(Q, A)
                    E = Energia_Específica(V2__Y, v)

                    ' On the first pass only, the starting section's velocity and Froude number
                    ' fill row 1, matching the depth already placed in X(1).
                    If n = 2 Then
                        H(1) = v
                        Select Case K
                            Case 1
                                d = Profundidade_Hidráulica(A, V2__b)
                            Case 2
                                Dif_A = Largura_Superficial(V2__b, V2__Y, V2__Z, V2__Seção)
                                d = Profundidade_Hidráulica(A, Dif_A)
                        End Select
                        M(1) = Froude(v, d)
                    End If

' Evaluates the end of the step. The clamping branches jump back here to redo the same row with
' the clamped depth, so row n is overwritten rather than a new row being added.
Recalcula:
                    A1 = Área(V2__b, V2__Y_Final, V2__Z, V2__Seção)
                    pm1 = Perímetro_Molhado(V2__b, V2__Y_Final, V2__Z, V2__Seção)
                    Rh1 = Raio_Hidráulico(A1, pm1)

                    v1 = Velocidade(Q, A1)
                    E1 = Energia_Específica(V2__Y_Final, v1)

                    H(n) = v1

                    Select Case K
                        Case 1
                            d = Profundidade_Hidráulica(A1, V2__b)
                        Case 2
                            Dif_A = Largura_Superficial(V2__b, V2__Y_Final, V2__Z, V2__Seção)
                            d = Profundidade_Hidráulica(A1, Dif_A)
                    End Select

                    M(n) = Froude(v1, d)

                    A_Média = Média(A, A1)
                    Rh_Média = Média(Rh, Rh1)
                    ' Friction slope from Manning's equation using the averages of the two
                    ' sections: J = (nQ)² / (Rh^(4/3)·A²), with Rugo as the roughness coefficient.
                    J_Média = ((Rugo * Q) ^ 2) / ((Rh_Média ^ (4 / 3)) * (A_Média ^ 2))
                    ' Step length is the change in specific energy divided by the difference
                    ' between bed slope and mean friction slope, taken as an absolute value and
                    ' added to the previous distance. Example: E1 − E = −0.05 and i − J = −0.002
                    ' give a step of 25 added to z(n − 1).
                    z(n) = (Math.Abs((E1 - E) / (i - J_Média))) + z(n - 1)

                    X(n) = V2__Y_Final

                    ' Overshoot check for descending curves: if the step went below the limiting
                    ' depth (Yn or Yc, depending on the curve), the target is set to that limit
                    ' and the row is recomputed. Example: M1 with Yn = 1.2 and a step from 1.5 to
                    ' 1.0 is redone as 1.5 to 1.2.
                    If jj = 3 Then
                        Select Case Tipo
                            Case "M1", "C1", "S2"
                                If V2__Y_Final < Yn Then
                                    V2__Y_Final = Yn
                                    QF = 1
                                    GoTo Recalcula
                                End If
                            Case "M2", "S1", "H2", "A2"
                                If V2__Y_Final < Yc Then
                                    V2__Y_Final = Yc
                                    QF = 1
                                    GoTo Recalcula
                                End If
                        End Select
                    End If
                    ' Same check for ascending curves, which stop at Yc for M3, H3 and A3, or at
                    ' Yn for S3 and C3.
                    If jj = 1 Then
                        Select Case Tipo
                            Case "M3", "H3", "A3"
                                If V2__Y_Final > Yc Then
                                    V2__Y_Final = Yc
                                    QF = 1
                                    GoTo Recalcula
                                End If
                            Case "S3", "C3"
                                If V2__Y_Final > Yn Then
                                    V2__Y_Final = Yn
                                    QF = 1
                                    GoTo Recalcula
                                End If
                        End Select
                    End If
                    ' Without a clamp, the end depth becomes the next start and the target moves
                    ' one Cte further in the marching direction.
                    If QF = 0 Then
                        V2__Y = V2__Y_Final
                        If jj = 1 Then
                            V2__Y_Final = V2__Y + Cte
                        End If
                        If jj = 3 Then
                            V2__Y_Final = V2__Y - Cte
                        End If
                        ' A target at or below zero is replaced by the limiting depth. n is
                        ' advanced and a fresh pass begins at Calcula, so the limit row is stored
                        ' at the next index and the set QF stops further steps.
                        If V2__Y_Final <= 0 Then
                            Select Case Tipo
                                Case "M1", "C1", "S2"
                                    V2__Y_Final = Yn
                                    QF = 1
                                    n = n + 1
                                    GoTo Calcula
                                Case "M2", "S1", "H2", "A2"
                                    V2__Y_Final = Yc
                                    QF = 1
                                    n = n + 1
                                    GoTo Calcula
                            End Select
                        End If
                    End If
                    ' Moves to the next row; after the loop, n − 1 is the number of rows.
                    n = n + 1
                End While

            Case 3, 4 'Caso da Seção ser Triangular ou Circular
                ' Direct step method for triangular and circular sections. The loop tests Y_Final,
                ' the true depth, because for these shapes the V2__ slots hold angles or are
                ' arranged differently.
                While Y_Final <> Yc And Y_Final <> Yn
Calcula2:
                    ' For circular sections, the central angle of the start depth Y is recomputed
                    ' each pass with the same 2·acos(1 − 2y/D) formula.
                    If K = 4 Then
                        kk = 1 - (2 * (Y / Diâmetro))
                        V2__b = 2 * (Math.Atan(-kk / Math.Sqrt(-kk * kk + 1)) + 2 * Math.Atan(1))
                        V2__b = V2__b * 180 / 3.141592654
                    End If

                    A = Área(V2__b, V2__Y, V2__Z, V2__Seção)
                    pm = Perímetro_Molhado(V2__b, V2__Y, V2__Z, V2__Seção)
                    Rh = Raio_Hidráulico(A, pm)

                    v = Velocidade(Q, A)
                    E = Energia_Específica(Y, v)

                    If n = 2 Then
                        H(1) = v
                        Dif_A = Largura_Superficial(V2__b, V2__Y, V2__Z, V2__Seção)
                        d = Profundidade_Hidráulica(A, Dif_A)
                        M(1) = Froude(v, d)
                    End If

Recalcula2:
                    If K = 4 Then
                        kk = 1 - (2 * (Y_Final / Diâmetro))
                        V2__Y_Final = 2 * (Math.Atan(-kk / Math.Sqrt(-kk * kk + 1)) + 2 * Math.Atan(1))
                        V2__Y_Final = V2__Y_Final * 180 / 3.141592654
                    End If

                    ' End-of-step section: the target angle (circular) or target depth
                    ' (triangular) goes in the first slot, while V2__Y keeps the diameter or side
                    ' slope. Specific energy still uses the true depth Y_Final.
                    A1 = Área(V2__Y_Final, V2__Y, V2__Z, V2__Seção)
                    pm1 = Perímetro_Molhado(V2__Y_Final, V2__Y, V2__Z, V2__Seção)
                    Rh1 = Raio_Hidráulico(A1, pm1)

                    v1 = Velocidade(Q, A1)
                    E1 = Energia_Específica(Y_Final, v1)

                    H(n) = v1
                    Dif_A = Largura_Superficial(V2__Y_Final, V2__Y, V2__Z, V2__Seção)
                    d = Profundidade_Hidráulica(A1, Dif_A)
                    M(n) = Froude(v1, d)
                    A_Média = Média(A, A1)
                    Rh_Média = Média(Rh, Rh1)
                    J_Média = ((Rugo * Q) ^ 2) / ((Rh_Média ^ (4 / 3)) * (A_Média ^ 2))
                    z(n) = (Math.Abs((E1 - E) / (i - J_Média))) + z(n - 1)

                    X(n) = Y_Final

                    ' Overshoot clamps work as in the rectangular loop. The triangular case also
                    ' copies the clamped depth into V2__Y_Final, while the circular case
                    ' recomputes its angle from Y_Final at Recalcula2.
                    If jj = 3 Then
                        Select Case Tipo
                            Case "M1", "C1", "S2"
                                If Y_Final < Yn Then
                                    Y_Final = Yn
                                    If K = 3 Then
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    GoTo Recalcula2
                                End If
                            Case "M2", "S1", "H2", "A2"
                                If Y_Final < Yc Then
                                    Y_Final = Yc
                                    If K = 3 Then
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    GoTo Recalcula2
                                End If
                        End Select
                    End If
                    If jj = 1 Then
                        Select Case Tipo
                            Case "M3", "H3", "A3"
                                If Y_Final > Yc Then
                                    Y_Final = Yc
                                    If K = 3 Then
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    GoTo Recalcula2
                                End If
                            Case "S3", "C3"
                                If Y_Final > Yn Then
                                    Y_Final = Yn
                                    If K = 3 Then
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    GoTo Recalcula2
                                End If
                        End Select
                    End If
                    ' Advances by one Cte. For triangular sections, V2__b and V2__Y_Final must be
                    ' refreshed from Y and Y_Final, because the geometry helpers read depth only
                    ' through those slots.
                    If QF = 0 Then
                        Y = Y_Final
                        If jj = 1 Then
                            Y_Final = Y + Cte
                        End If
                        If jj = 3 Then
                            Y_Final = Y - Cte
                        End If
                        If Y_Final <= 0 Then
                            Select Case Tipo
                                Case "M1", "C1", "S2"
                                    Y_Final = Yn
                                    If K = 3 Then
                                        V2__b = Y
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    n = n + 1
                                    GoTo Calcula2
                                Case "M2", "S1", "H2", "A2"
                                    Y_Final = Yc
                                    If K = 3 Then
                                        V2__b = Y
                                        V2__Y_Final = Y_Final
                                    End If
                                    QF = 1
                                    n = n + 1
                                    GoTo Calcula2
                            End Select
                        End If
                        ' And binds tighter than Or, so this holds for triangular sections
                        ' stepping in either direction.
                        If jj = 1 And K = 3 Or jj = 3 And K = 3 Then
                            V2__b = Y
                            V2__Y_Final = Y_Final
                        End If
                    End If
                    n = n + 1
                End While
        End Select

        ' Reference columns for the output: critical depth for every row, and normal depth for all
        ' curves except the H and A types, which have none.
        For y1 = 1 To n - 1
            If Tipo <> "H2" And Tipo <> "H3" And Tipo <> "A2" And Tipo <> "A3" Then
                ProfNormal(y1) = Yn
            End If
            ProfCrítico(y1) = Yc
        Next

        ' For M1, S1 and C1 the table is reversed so that it begins at the limiting-depth end, and
        ' distances are rebuilt from the reversed step lengths.
        If Tipo = "M1" Or Tipo = "S1" Or Tipo = "C1" Then

            z11 = n

            ' First pass: w collects the step lengths from last to first, with the final entry
            ' being z(1) = 0, and X, H and M are copied into scratch arrays in reverse order.
            For y1 = 1 To n - 1
                If z11 <> 2 Then
                    w(y1) = z(z11 - 1) - z(z11 - 2)
                Else
                    w(y1) = z(z11 - 1)
                End If
                X_Aux(z11 - 1) = X(y1)
                g(z11 - 1) = H(y1)
                M_Aux(z11 - 1) = M(y1)
                z11 = z11 - 1
            Next

            z11 = n

            ' Second pass: z(1) becomes 0 from the unwritten index-0 entries, and each later
            ' distance adds the next reversed step. Example: original distances 0, a, a + b become
            ' 0, b, a + b, aligned with the depths in reverse order.
            For y1 = 1 To n - 1
                z(y1) = w(y1 - 1) + z(y1 - 1)
                X(y1) = X_Aux(y1)
                H(y1) = g(y1)
                M(y1) = M_Aux(y1)
                z11 = z11 - 1
            Next
        End If

' Common output point for completed cases: the arrays and n go to Impressão, then the curve label
' and both depths are stored for the rest of the form.
fim:
        Impressão(z, X, H, M, n)

        If QG = 0 Then
            Me.lblgv_tipocurva.Text = "-"
        Else
            Me.lblgv_tipocurva.Text = Tipo
        End If

        profundidadeNormal = Yn
        profundidadeCritica = Yc

        Exit Sub

fim4:
        Select Case BT
            Case 0
                Select Case Tipo
                    Case "M1", "S2", "S3", "C1", "C3"
                        If Math.Abs(Yi - Yn) - 0.001 > 0.01 Then
                            Erro_Intervalo = CSng(Math.Abs(Yi - Yn) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Erro_Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                    Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                        If Math.Abs(Yi - Yc) - 0.001 > 0.01 Then
                            Erro_Intervalo = CSng(Math.Abs(Yi - Yc) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Erro_Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                End Select
                ' With BT = 0 the message is shown, and Erro = 6 and existeErro record the
                ' failure.
                Erro = 6
                Msg = "Dados incompatíveis para resolução do problema! O intervalo a ser arbitrado deve" + Space(1) & Texto & Space(1) & Math.Round(Erro_Intervalo, 3) & Space(1) & "!"
                Estilo = MsgBoxStyle.Information
                Título = "Aviso!"
                MsgBox(Msg, Estilo, Título)
                existeErro = True
            Case 1
                ' With BT = 1, Erro is set in every case, but the message and existeErro only when
                ' the tab at index 1 is selected.
                Erro = 6
                Select Case Tipo
                    Case "M1", "S2", "S3", "C1", "C3"
                        If Math.Abs(Yi - Yn) - 0.001 > 0.01 Then
                            Erro_Intervalo = CSng(Math.Abs(Yi - Yn) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Erro_Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                    Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                        If Math.Abs(Yi - Yc) - 0.001 > 0.01 Then
                            Erro_Intervalo = CSng(Math.Abs(Yi - Yc) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Erro_Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                End Select
                If Me.SSTabgv.SelectedIndex = 1 Then
                    Msg = "Dados incompatíveis para resolução do problema! O intervalo a ser arbitrado deve" + Space(1) & Texto & Space(1) & Math.Round(Erro_Intervalo, 3) & Space(1) & "!"
                    Estilo = MsgBoxStyle.Information
                    Título = "Aviso!"
                    MsgBox(Msg, Estilo, Título)
                    existeErro = True
                End If
        End Select

    End Sub

#End Region

#End Region

End Class
