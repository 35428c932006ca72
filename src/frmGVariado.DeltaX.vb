' Computes a gradually varied flow surface profile for a rectangular, triangular, trapezoidal or
' circular channel, selected by K, and passes the distance, depth, velocity and Froude arrays to
' Impressão. GV_DeltaX first labels the profile in Tipo from the normal depth Yn, critical depth
' Yc, starting depth Yi and slope i. It then marches the depth in fixed distance steps of Cte,
' calling Newton_Raphson for each new depth, until the depth reaches its limiting depth. A step
' that passes the limit is clamped to it, and that step's length is recomputed from the energy
' difference with a Manning-form friction slope. Subcritical results are reversed before output,
' and a warning is shown when the very first step already passes the limit.
Option Strict Off
Option Explicit On
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Yi and Yc are ByRef because they can be snapped to a nearby limiting depth, and i is
    ''' overwritten from txtgv_variável3, so the caller sees those changes.
    ''' </summary>
    Public Sub GV_DeltaX(ByVal Yn As Single, ByRef Yc As Single, ByRef Yi As Single, ByRef Cte As Single, ByRef i As Single)
        Dim Q As Single, A As Single, Dx As Single, y As Single
        Dim P As Single, ay As Single, y3 As Single
        Dim CosTeta As Double, Teta As Double, Teta2 As Double
        Dim E As Single, Vel As Single, EE As Single
        Dim Pn As Single, A2 As Single, P2 As Single, Rh As Single, Rh2 As Single, Dm As Single
        Dim ay1 As Single
        Dim Vel2 As Single, E2 As Single, A23 As Single, R23 As Single
        Dim Yant As Double, Ynew As Double
        Dim Trav As String
        Dim ene, JJ, XR1, Trav1, Trav2, MSGTRAV, tipoBox, tituloBox
        ' Point k of the profile lives at index k of these arrays, from 1 upward; indices run from
        ' 0 to 100000, and a profile needing more steps runs past their bounds.
        Dim DIST(100000) As Single, XX(100000) As Single
        Dim Controle2 As Short, DiscYn As Short
        Dim ENN(100000) As Single, DISS(100000) As Single, Vell(100000) As Single, Frr(100000) As Single, Frr2(100000) As Single, VL(100000) As Single
        ' A Yn of exactly 10000 means there is no normal depth. The slope then gives "H" when i is
        ' zero and "A" when it is negative; a positive i leaves Tipo as it was.
        If (Yn = 10000) Then
            Select Case (i)
                Case 0
                    Tipo = "H"
                    If Yi > Yc Then Tipo = Tipo & "2"
                    If Yi < Yc Then Tipo = Tipo & "3"
                Case Is < 0
                    Tipo = "A"
                    If Yi > Yc Then Tipo = Tipo & "2"
                    If Yi < Yc Then Tipo = Tipo & "3"
            End Select
            GoTo Var005
        ElseIf Yn > Yc Then
            ' Depths within 0.001 of each other are classed as "C" by jumping into the equality
            ' branch. For example, Yn = 1.0005 and Yc = 1.0 gives C. When Yi equals a limiting
            ' depth exactly, no zone digit is appended.
            If Math.Abs(Yn - Yc) < 0.001 Then GoTo Var001 Else Tipo = "M"
            If Yi > Yn Then Tipo = Tipo & "1"
            If Yi > Yc And Yi < Yn Then Tipo = Tipo & "2"
            If Yi < Yc Then Tipo = Tipo & "3"
            GoTo Var005
        ElseIf Yn < Yc Then
            If Math.Abs(Yn - Yc) < 0.001 Then GoTo Var001 Else Tipo = "S"
            If Yi > Yc Then Tipo = Tipo & "1"
            If Yi > Yn And Yi < Yc Then Tipo = Tipo & "2"
            If Yi < Yn Then Tipo = Tipo & "3"
            GoTo Var005
        ElseIf Yn = Yc Then
Var001:     Tipo = "C"
            If Yi > Yc Then Tipo = Tipo & "1"
            If Yi < Yc Then Tipo = Tipo & "3"
        End If
Var005:
        ' Snaps Yi onto the depth it converges to when it lies within 0.01. For example, M1 with
        ' Yi = 1.005 and Yn = 1.0 becomes Yi = 1.0, and the code below then yields a single-point
        ' profile.
        Select Case Tipo
            Case "M1", "S2", "S3"
                If Math.Abs(Yi - Yn) < 0.01 Then Yi = Yn
            Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                If Math.Abs(Yi - Yc) < 0.01 Then Yi = Yc
            Case "C1", "C3"
                If Math.Abs(Yi - Yn) < 0.01 Or Math.Abs(Yi - Yc) < 0.01 Then
                    Yc = Yn : Yi = Yc
                End If
        End Select
        ' When the start is already a limiting depth, only one point is computed. Controle2 = 1
        ' tells Var002 to evaluate Yant alone and then jump straight to output.
        If Yi = Yc Or Yi = Yn Then
            Yant = Yi
            Ynew = Yi
            DIST(1) = Yi
            XX(1) = 0
            DiscYn = 2
            Controle2 = 1
            GoTo Var002
        End If
        'Saber qual Critério utilizar
        Select Case Tipo
            ' Zone-1 profiles and the M2, H2 and A2 profiles lie above critical depth and are
            ' marched as subcritical; all others are supercritical.
            Case "M1", "M2", "S1", "H2", "A2", "C1"
                Trav = "Subcrítico"
            Case "M3", "S2", "S3", "H3", "A3", "C3"
                Trav = "Supercrítico"
        End Select
        Controle2 = 0
        DiscYn = 2
        Ynew = 0
        XX(1) = 0
        Select Case Trav
            Case "Subcrítico"
                Select Case Tipo
                    ' M2, H2 and A2 start at Yc and march toward Yi; M1, C1 and S1 start at Yi.
                    Case "M1", "S1", "C1"
                        DIST(1) = Yi
                        Yant = Yi
                    Case "M2", "H2", "A2"
                        DIST(1) = Yc
                        Yant = Yc
                End Select
            Case "Supercrítico"
                DIST(1) = Yi
                Yant = Yi
        End Select
        ' Ynew = 0 differs from every positive limiting depth, so the loop test sends control into
        ' the first step.
        GoTo Var007
Var003:
        If Trav = "Subcrítico" Then
            Select Case Tipo
                Case "M1", "C1"
                    ' The fourth argument to Newton_Raphson is the target depth, shifted by 0.01
                    ' when Yant lies below Yn.
                    If Yant < Yn Then
                        XR1 = Yn + 0.01
                    Else
                        XR1 = Yn
                    End If
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    ' Arriving within 0.0001 of the target counts as reaching it. The depth is set
                    ' exactly to the target so the Var007 test ends the loop, and the step keeps
                    ' its full length Cte.
                    If Math.Abs(Ynew - Yn) < 0.0001 Then
                        Ynew = Yn
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    End If
                    ' Passing below Yn clamps the depth to Yn. Controle2 = 2 makes Var002 compute
                    ' this last, shorter step from the energy equation instead of using Cte.
                    If Ynew < Yn Then
                        Ynew = Yn
                        Controle2 = 2
                        GoTo Var002
                    End If
                Case "S1"
                    XR1 = Yc
                    If Yant < Yc Then XR1 = Yant + 0.01
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    If Math.Abs(Ynew - Yc) < 0.0001 Then
                        Ynew = Yc
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    ElseIf Ynew < Yc Then
                        Ynew = Yc
                        Controle2 = 2
                        GoTo Var002
                    End If
                Case "M2", "H2", "A2"
                    XR1 = Yi
                    If Yant > Yi Then XR1 = Yant + 0.01
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    If Math.Abs(Ynew - Yi) < 0.0001 Then
                        Ynew = Yi
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    End If
                    ' A result of -1 from Newton_Raphson is treated like an overshoot past Yi.
                    If Ynew > Yi Or Ynew = -1 Then
                        Ynew = Yi
                        Controle2 = 2
                        GoTo Var002
                    End If
            End Select
        ElseIf Trav = "Supercrítico" Then
            Select Case Tipo
                Case "S3", "C3"
                    If Yant > Yn Then
                        XR1 = Yn + 0.01
                    Else
                        XR1 = Yn
                    End If
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    If Math.Abs(Ynew - Yn) < 0.0001 Then
                        Ynew = Yn
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    End If
                    If Ynew > Yn Or Ynew = -1 Then
                        Ynew = Yn
                        Controle2 = 2
                        GoTo Var002
                    End If
                Case "M3", "H3", "A3"
                    XR1 = Yc
                    If Yant > Yc Then XR1 = Yc + 0.01
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    If Math.Abs(Ynew - Yc) < 0.0001 Then
                        Ynew = Yc
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    End If
                    If Ynew > Yc Or Ynew = -1 Then
                        Ynew = Yc
                        Controle2 = 2
                        GoTo Var002
                    End If
                Case "S2"
                    XR1 = Yn
                    If Yant < Yn Then XR1 = Yant - 0.01
                    Ynew = Newton_Raphson(K, Cte, Yant, XR1)
                    If Math.Abs(Ynew - Yn) < 0.0001 Then
                        Ynew = Yn
                        XX(DiscYn) = XX(DiscYn - 1) + Cte
                        DIST(DiscYn) = Ynew
                        GoTo Var002
                    End If
                    If Ynew < Yn Then
                        Ynew = Yn
                        Controle2 = 2
                        GoTo Var002
                    End If
            End Select
        Else
            ' This branch is reached only when Trav was never set, so no Newton step is attempted
            ' here.
            If Ynew = Yn Or Ynew = Yc Then GoTo Var002 Else GoTo Var006
        End If
        ' A regular step: the position advances by exactly Cte and the new depth is stored at the
        ' same index.
        XX(DiscYn) = XX(DiscYn - 1) + Cte
        DIST(DiscYn) = Ynew
Var002:
        ' Inputs are reread from the text boxes on every pass and converted from text implicitly.
        ' For the rectangle, ay is the width and never becomes a computed top width. In the other
        ' shapes, ay becomes the top width at Ynew.
        Select Case K
            Case 1
                Q = txtgv_variável1.Text
                Dx = txtgv_variável2.Text
                i = txtgv_variável3.Text
                ay = txtgv_variável4.Text
                If Controle2 <> 1 Then
                    A = Área(ay, Yant, 0, "Retangular")
                    Pn = Perímetro_Molhado(ay, Yant, 0, "Retangular")
                    A2 = Área(ay, Ynew, 0, "Retangular")
                    P2 = Perímetro_Molhado(ay, Ynew, 0, "Retangular")
                Else
                    A = Área(ay, Yant, 0, "Retangular")
                    Pn = Perímetro_Molhado(ay, Yant, 0, "Retangular")
                End If
            Case 2
                Q = txtgv_variável1.Text
                Dx = txtgv_variável2.Text
                i = txtgv_variável3.Text
                y = txtgv_variável4.Text
                P = txtgv_variável5.Text
                If Controle2 <> 1 Then
                    A = Área(y, Yant, P, "Trapezoidal")
                    Pn = Perímetro_Molhado(y, Yant, P, "Trapezoidal")
                    A2 = Área(y, Ynew, P, "Trapezoidal")
                    P2 = Perímetro_Molhado(y, Ynew, P, "Trapezoidal")
                    ay = Largura_Superficial(y, Ynew, P, "Trapezoidal")
                Else
                    A = Área(y, Yant, P, "Trapezoidal")
                    Pn = Perímetro_Molhado(y, Yant, P, "Trapezoidal")
                End If
            Case 3
                Q = txtgv_variável1.Text
                Dx = txtgv_variável2.Text
                i = txtgv_variável3.Text
                P = txtgv_variável4.Text
                If Controle2 <> 1 Then
                    A = Área(Yant, P, 0, "Triangular")
                    Pn = Perímetro_Molhado(Yant, P, 0, "Triangular")
                    A2 = Área(Ynew, P, 0, "Triangular")
                    P2 = Perímetro_Molhado(Ynew, P, 0, "Triangular")
                    ay = Largura_Superficial(Ynew, P, 0, "Triangular")
                Else
                    A = Área(Yant, P, 0, "Triangular")
                    Pn = Perímetro_Molhado(Yant, P, 0, "Triangular")
                End If
            Case 4
                Q = txtgv_variável1.Text
                Dx = txtgv_variável2.Text
                i = txtgv_variável3.Text
                y3 = txtgv_variável4.Text
                If Controle2 <> 1 Then
                    ' Teta is the central angle 2·arccos(1 − 2y/D), written with the Atan form of
                    ' arccos and converted to degrees. For example, Yant = y3/2 gives CosTeta = 0,
                    ' arccos = π/2, and Teta = 180.
                    CosTeta = (1 - (2 * (Yant / y3)))
                    Teta = 2 * (Math.Atan(-CosTeta / Math.Sqrt(-CosTeta * CosTeta + 1)) + 2 * Math.Atan(1))
                    Teta = Teta * 180 / 3.141592654
                    A = Área(Teta, y3, 0, "Circular")
                    Pn = Perímetro_Molhado(Teta, y3, 0, "Circular")
                    CosTeta = (1 - (2 * (Ynew / y3)))
                    Teta2 = 2 * (Math.Atan(-CosTeta / Math.Sqrt(-CosTeta * CosTeta + 1)) + 2 * Math.Atan(1))
                    Teta2 = Teta2 * 180 / 3.141592654
                    A2 = Área(Teta2, y3, 0, "Circular")
                    P2 = Perímetro_Molhado(Teta2, y3, 0, "Circular")
                    ay = Largura_Superficial(Teta2, y3, 0, "Circular")
                Else
                    CosTeta = (1 - (2 * (Yant / y3)))
                    Teta = 2 * (Math.Atan(-CosTeta / Math.Sqrt(-CosTeta * CosTeta + 1)) + 2 * Math.Atan(1))
                    Teta = Teta * 180 / 3.141592654
                    A = Área(Teta, y3, 0, "Circular")
                    Pn = Perímetro_Molhado(Teta, y3, 0, "Circular")
                End If
        End Select
        ' Area, hydraulic radius, velocity and energy here belong to Yant, the start of the
        ' current step.
        Rh = Raio_Hidráulico(A, Pn)
        Vel = Velocidade(Q, A)
        E = Energia_Específica(Yant, Vel)
        If DiscYn = 2 Then
            VL(1) = Vel
            ay1 = ay
            Select Case K
                Case 2
                    ay = Largura_Superficial(y, Yant, P, "Trapezoidal")
                Case 3
                    ay = Largura_Superficial(Yant, P, 0, "Triangular")
                Case 4
                    ay = Largura_Superficial(Teta, y3, 0, "Circular")
            End Select
            Dm = Profundidade_Hidráulica(A, ay)
            Frr(1) = Froude(Vel, Dm)
            ay = ay1
            ' A single-point profile skips all Ynew values.
            If Controle2 = 1 Then GoTo Var004
        End If
        If Controle2 <> 1 Then
            Rh2 = Raio_Hidráulico(A2, P2)
            Vel2 = Velocidade(Q, A2)
            E2 = Energia_Específica(Ynew, Vel2)
            VL(DiscYn) = Vel2
            Dm = Profundidade_Hidráulica(A2, ay)
            Frr(DiscYn) = Froude(Vel2, Dm)
            ' Only a clamped step has its length computed here; regular steps already stored XX as
            ' Cte past the previous point.
            If Controle2 = 2 Then
                A23 = Média(A, A2)
                R23 = Média(Rh, Rh2)
                ' EE is the friction slope (Dx·Q)²/(R^(4/3)·A²), using the mean area and mean
                ' hydraulic radius of the two ends, with Dx acting as the roughness coefficient.
                EE = ((Dx * Q) ^ 2) / ((R23 ^ (4 / 3)) * (A23 ^ 2))
                ' Direct-step length |ΔE/(i − EE)|, which stays positive in either marching
                ' direction. For example, E = 1.20, E2 = 1.15, i = 0.001 and EE = 0.003 give
                ' |−0.05/−0.002| = 25.
                XX(DiscYn) = Math.Abs((E2 - E) / (i - EE)) + XX(DiscYn - 1)
                DIST(DiscYn) = CSng(Ynew)
            End If
        End If
Var006:
        ' The new depth becomes the start of the next step, and DiscYn moves to the next free
        ' index.
        Yant = Ynew
        DiscYn = DiscYn + 1
Var007:
        ' Exact equality is reached only through the snapping and clamping lines, which assign a
        ' limiting depth directly.
        If (Ynew <> Yn) And (Ynew <> Yc) And (Ynew <> Yi) Then GoTo Var003
Var004:
        If Controle2 <> 1 Then
            For ene = 1 To (DiscYn - 1)
                ' H and A profiles have no normal depth, so ProfNormal is left untouched for them.
                If (Tipo <> "H2") And (Tipo <> "H3") And (Tipo <> "A2") And (Tipo <> "A3") Then ProfNormal(ene) = Yn
                ProfCrítico(ene) = Yc
            Next
            ' Reverses the points so the last computed depth comes first, with distances
            ' reaccumulated from zero. For example, XX = 0, 5, 8 gives segment lengths ENN = 3, 5,
            ' 0, and the rebuilt XX = 0, 3, 8, with depths, velocities and Froude numbers reversed
            ' to match.
            If Tipo = "M1" Or Tipo = "S1" Or Tipo = "C1" Or Tipo = "M2" Or
                  Tipo = "H2" Or Tipo = "A2" Then
                JJ = DiscYn
                For ene = 1 To DiscYn - 1
                    If JJ <> 2 Then
                        ENN(ene) = XX(JJ - 1) - XX(JJ - 2)
                    Else
                        ENN(ene) = XX(JJ - 1)
                    End If
                    DISS(JJ - 1) = DIST(ene)
                    Vell(JJ - 1) = VL(ene)
                    Frr2(JJ - 1) = Frr(ene)
                    JJ = JJ - 1
                Next
                JJ = DiscYn
                For ene = 1 To DiscYn - 1
                    ' For ene = 1 this reads ENN(0) and XX(0), which are never assigned and stay
                    ' zero, so XX(1) becomes 0.
                    XX(ene) = ENN(ene - 1) + XX(ene - 1)
                    DIST(ene) = DISS(ene)
                    VL(ene) = Vell(ene)
                    Frr(ene) = Frr2(ene)
                    JJ = JJ - 1
                Next
            End If
        End If
Var008:
        ' DiscYn − 1 is the number of filled points.
        Impressão(XX, DIST, VL, Frr, DiscYn - 1)
        ' A clamped step with DiscYn = 3 means the very first step already passed the limit. Only
        ' two points exist, and their spacing came from the energy equation rather than Cte.
        If Controle2 = 2 And DiscYn = 3 Then GoTo Var009
        Exit Sub
Var009:
        ' With BT = 0 the warning is always shown; with BT = 1 it is suppressed while SSTabgv has
        ' tab 1 selected.
        Select Case BT
            Case 0
                ' Trav2 and Trav1 name the depth that the step would cross. For example, M1 reads
                ' "inferior a normal" and M3 reads "superior a crítica".
                If Trav = "Subcrítico" Then
                    Trav2 = "inferior"
                    Select Case Tipo
                        Case "M1", "C1"
                            Trav1 = "a normal"
                        Case "M2", "H2", "A2", "S1"
                            Trav1 = "a crítica"
                    End Select
                End If
                If Trav = "Supercrítico" Then
                    Select Case Tipo
                        Case "M3", "H3", "A3"
                            Trav2 = "superior"
                            Trav1 = "a crítica"
                        Case "S3", "C3"
                            Trav2 = "superior"
                            Trav1 = "a normal"
                        Case "S2"
                            Trav2 = "inferior"
                            Trav1 = "a normal"
                    End Select
                End If
                ' The message says the chosen discretization interval cannot be used because it
                ' would produce a depth beyond the named limiting depth, as the printed results
                ' show.
                MSGTRAV = "O intervalo de discretização arbitrado para o cálculo não pode ser utilizado, pois obteríamos uma profundidade" & Space(1) & Trav2 & Space(1) & Trav1 & Space(1) & ", como se verifica no resultado!"
                tipoBox = 48 + 16
                tituloBox = "Aviso!"
                MsgBox(MSGTRAV, tipoBox, tituloBox)
            Case 1
                ' Builds and shows the same message as the BT = 0 case.
                Select Case SSTabgv.SelectedIndex
                    Case 1
                        Exit Sub
                    Case Else
                        If Trav = "Subcrítico" Then
                            Trav2 = "inferior"
                            Select Case Tipo
                                Case "M1", "C1"
                                    Trav1 = "a normal"
                                Case "M2", "H2", "A2", "S1"
                                    Trav1 = "a crítica"
                            End Select
                        End If
                        If Trav = "Supercrítico" Then
                            Select Case Tipo
                                Case "M3", "H3", "A3"
                                    Trav2 = "superior"
                                    Trav1 = "a crítica"
                                Case "S3", "C3"
                                    Trav2 = "superior"
                                    Trav1 = "a normal"
                                Case "S2"
                                    Trav2 = "inferior"
                                    Trav1 = "a normal"
                            End Select
                        End If
                        MSGTRAV = "O intervalo de discretização arbitrado para o cálculo não pode ser utilizado, pois obteríamos uma profundidade" & Space(1) & Trav2 & Space(1) & Trav1 & Space(1) & ", como se verifica no resultado!"
                        tipoBox = 48 + 16
                        tituloBox = "Aviso!"
                        MsgBox(MSGTRAV, tipoBox, tituloBox)
                End Select
        End Select
    End Sub
End Class
