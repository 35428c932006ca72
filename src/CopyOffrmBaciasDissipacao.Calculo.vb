' Checks and computes a USBR basin design from the flow, width and entry depth typed into the
' form, and shows the result. Rotina_erros_bacias screens the three inputs and the Froude value,
' and it reports a rejection by setting the shared controle field to 1. Calculo_Bacias derives the
' entry velocity and Froude number and picks one of four basin types from them. It then computes
' that type's dimensions, calls Apresentacao_Bacias to hide, show, relabel and move the result
' labels, fills them through Impressao_de_resultados_bacias, and calls Relatório_Bacias last.
' Because the layout changes per type, the same labels carry different quantities for each type.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Class CopyOffrmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets only the label layout for the type named by Tipo_bacia, compared against the four exact
    ''' strings Calculo_Bacias assigns; any other value, including a difference in spacing or case,
    ''' matches no case and leaves the labels as they were. Each case sets Visible on every label
    ''' group but sets Text and position on only some of them, so those properties carry over from
    ''' whichever type was shown before.
    ''' </summary>
    Sub Apresentacao_Bacias(ByRef Tipo_bacia)
        '############################### Parametros de apresentação ###########################################
        Select Case Tipo_bacia
            Case "USBR Tipo I"
                lblA_bacias.Visible = False
                lblRespA_bacias.Visible = False

                lblB_bacias.Visible = False
                lblRespB_bacias.Visible = False

                lblC_bacias.Visible = False
                lblRespC_bacias.Visible = False

                lblw1_bacias.Visible = False
                lbl1_bacias.Visible = False
                lblm1_bacias.Visible = False
                lblRespw1_bacias.Visible = False

                lblRespw3_bacias.Visible = True
                lbl3_bacias.Visible = True
                lblw3_bacias.Visible = True
                lblm2_bacias.Visible = True
                lblw3_bacias.Text = "L"
                lbl3_bacias.Text = "I"

                lblS1_bacias.Visible = False
                lbl11_bacias.Visible = False
                lblm4_bacias.Visible = False
                lblRespS1_bacias.Visible = False

                ' VB6.TwipsToPixelsX converts these offsets from twips to pixels using the screen
                ' scaling, so the numbers here are twip positions rather than pixel positions.
                lblS1_bacias.Left = VB6.TwipsToPixelsX(1580)
                lbl11_bacias.Left = VB6.TwipsToPixelsX(1780)
                lblm4_bacias.Left = VB6.TwipsToPixelsX(1860)

                lblS3_bacias.Visible = False
                lbl33_bacias.Visible = False
                lblm5_bacias.Visible = False
                lblRespS3_bacias.Visible = False

                lblh1_bacias.Visible = False
                lbl111_bacias.Visible = False
                lblm6_bacias.Visible = False
                lblResph1_bacias.Visible = False

                lblh3_bacias.Visible = False
                lbl333_bacias.Visible = False
                lblm7_bacias.Visible = False
                lblResph3_bacias.Visible = False

                lblh4_bacias.Visible = False
                lbl4_bacias.Visible = False
                lblm8_bacias.Visible = False
                lblResph4_bacias.Visible = False

                lblD_bacias.Visible = False
                lblRespD_bacias.Visible = False
                lblL3_bacias.Visible = False
                lblIII_bacias.Visible = False
                lblm9_bacias.Visible = False

                lblRespLIII_bacias.Visible = False
            Case "USBR Tipo II"
                lblA_bacias.Visible = True
                lblRespA_bacias.Visible = True

                lblB_bacias.Visible = True
                lblRespB_bacias.Visible = True

                lblC_bacias.Visible = False
                lblRespC_bacias.Visible = True

                lblw1_bacias.Visible = True
                lbl1_bacias.Visible = True
                lblm1_bacias.Visible = True
                lblRespw1_bacias.Visible = True
                lbl1_bacias.Text = "2"

                lblRespw3_bacias.Visible = True
                lbl3_bacias.Visible = True
                lblw3_bacias.Visible = True
                lblm2_bacias.Visible = True
                ' In this case the lblw3 group is captioned S1 and the S1 group below shows S2, so
                ' captions and control names no longer match.
                lblw3_bacias.Text = "S"
                lbl3_bacias.Text = "1"

                lblS1_bacias.Visible = True
                lbl11_bacias.Visible = True
                lblm4_bacias.Visible = True
                lblRespS1_bacias.Visible = True

                lblS1_bacias.Left = VB6.TwipsToPixelsX(2060)
                lbl11_bacias.Left = VB6.TwipsToPixelsX(2240)
                lblm4_bacias.Left = VB6.TwipsToPixelsX(2350)
                lblS1_bacias.Text = "S"
                lbl11_bacias.Text = "2"

                lblS3_bacias.Visible = True
                lbl33_bacias.Visible = True
                lblm5_bacias.Visible = True
                lblRespS3_bacias.Visible = True
                lblS3_bacias.Text = "h"
                lbl33_bacias.Text = "1"

                lblh1_bacias.Visible = True
                lbl111_bacias.Visible = True
                lblm6_bacias.Visible = True
                lblResph1_bacias.Visible = True
                lblh1_bacias.Text = "h"
                lbl111_bacias.Text = "2"
                ' This is an absolute pixel Location, unlike the twip offsets used elsewhere; the
                ' Tipo III case changes only this label's text, so after Tipo II has been shown
                ' this position stays in place for Tipo III.
                lbl111_bacias.Location = New System.Drawing.Point(387, 63)

                lblh3_bacias.Visible = True
                lbl333_bacias.Visible = True
                lblm7_bacias.Visible = True
                lblResph3_bacias.Visible = True
                lblh3_bacias.Text = "L"
                lbl333_bacias.Text = "II"
                lbl333_bacias.Location = New System.Drawing.Point(27, 89)

                lblh4_bacias.Visible = True
                lbl4_bacias.Visible = True
                lblm8_bacias.Visible = True
                lblResph4_bacias.Visible = False
                lblm8_bacias.Location = New System.Drawing.Point(276, 29)
                lblh4_bacias.Text = "w"
                lbl4_bacias.Text = "1"
                lbl4_bacias.Location = New System.Drawing.Point(264, 40)
                lblh4_bacias.Location = New System.Drawing.Point(248, 29)

                lblD_bacias.Visible = False
                lblRespD_bacias.Visible = False
                lblL3_bacias.Visible = False
                lblIII_bacias.Visible = False
                lblm9_bacias.Visible = False

                lblRespLIII_bacias.Visible = False

            Case "USBR Tipo III"
                lblA_bacias.Visible = True
                lblRespA_bacias.Visible = True

                lblB_bacias.Visible = True
                lblRespB_bacias.Visible = True

                lblC_bacias.Visible = True
                lblRespC_bacias.Visible = True
                ' Only Tipo III sets this caption, so it stays on the label for any type shown
                ' afterwards.
                lblB_bacias.Text = "B  (m)"

                lblw1_bacias.Visible = True
                lbl1_bacias.Visible = True
                lblm1_bacias.Visible = True
                lblRespw1_bacias.Visible = True
                lbl1_bacias.Text = "1"

                lblRespw3_bacias.Visible = True
                lbl3_bacias.Visible = True
                lblw3_bacias.Visible = True
                lblm2_bacias.Visible = True
                lblw3_bacias.Text = "w"
                lbl3_bacias.Text = "3"

                lblS1_bacias.Visible = True
                lbl11_bacias.Visible = True
                lblm4_bacias.Visible = True
                lblRespS1_bacias.Visible = True

                lblS1_bacias.Left = VB6.TwipsToPixelsX(2060)
                lbl11_bacias.Left = VB6.TwipsToPixelsX(2240)
                lblm4_bacias.Left = VB6.TwipsToPixelsX(2350)
                lblS1_bacias.Text = "S"
                lbl11_bacias.Text = "1"

                lblS3_bacias.Visible = True
                lbl33_bacias.Visible = True
                lblm5_bacias.Visible = True
                lblRespS3_bacias.Visible = True
                lblS3_bacias.Text = "S"
                lbl33_bacias.Text = "3"

                lblh1_bacias.Visible = True
                lbl111_bacias.Visible = True
                lblm6_bacias.Visible = True
                lblResph1_bacias.Visible = True
                lblh1_bacias.Text = "h"
                lbl111_bacias.Text = "1"

                lblh3_bacias.Visible = True
                lbl333_bacias.Visible = True
                lblm7_bacias.Visible = True
                lblResph3_bacias.Visible = True
                lblh3_bacias.Text = "h"
                lbl333_bacias.Text = "3"

                lblh4_bacias.Visible = True
                lbl4_bacias.Visible = True
                lblm8_bacias.Visible = True
                lblResph4_bacias.Visible = True
                ' Here the h4 group is placed by Left and Top, replacing the absolute Locations
                ' that the Tipo II case gives these same labels.
                lblh4_bacias.Left = VB6.TwipsToPixelsX(2060)
                lbl4_bacias.Left = VB6.TwipsToPixelsX(2240)
                lblm8_bacias.Left = VB6.TwipsToPixelsX(2350)
                lblh4_bacias.Top = VB6.TwipsToPixelsY(1275)
                lbl4_bacias.Top = VB6.TwipsToPixelsY(1350)
                lblm8_bacias.Top = VB6.TwipsToPixelsY(1275)
                lblh4_bacias.Text = "h"
                lbl4_bacias.Text = "4"

                lblD_bacias.Visible = True
                lblRespD_bacias.Visible = True
                lblL3_bacias.Visible = True
                lblIII_bacias.Visible = True
                lblm9_bacias.Visible = True

                lblRespLIII_bacias.Visible = True
            Case "USBR Tipo IV"
                lblA_bacias.Visible = True
                lblRespA_bacias.Visible = True

                lblB_bacias.Visible = True
                lblRespB_bacias.Visible = True

                lblC_bacias.Visible = True
                lblRespC_bacias.Visible = True

                lblw1_bacias.Visible = True
                ' Tipo IV hides only the subscript, so lblw1 appears with whatever caption it
                ' already has and no subscript.
                lbl1_bacias.Visible = False
                lblm1_bacias.Visible = True
                lblRespw1_bacias.Visible = True

                lblRespw3_bacias.Visible = True
                lbl3_bacias.Visible = True
                lblw3_bacias.Visible = True
                lblm2_bacias.Visible = True
                lblw3_bacias.Text = "h"
                lbl3_bacias.Text = "4"

                lblS1_bacias.Visible = True
                lbl11_bacias.Visible = True
                lblm4_bacias.Visible = True
                lblRespS1_bacias.Visible = True

                lblS1_bacias.Left = VB6.TwipsToPixelsX(2030)
                lbl11_bacias.Left = VB6.TwipsToPixelsX(2210)
                lblm4_bacias.Left = VB6.TwipsToPixelsX(2370)
                ' The S1 group carries the basin length L with subscript IV, at offsets slightly
                ' different from those used for Tipos II and III.
                lblS1_bacias.Text = "L"
                lbl11_bacias.Text = "IV"

                lblS3_bacias.Visible = False
                lbl33_bacias.Visible = False
                lblm5_bacias.Visible = False
                lblRespS3_bacias.Visible = False

                lblh1_bacias.Visible = False
                lbl111_bacias.Visible = False
                lblm6_bacias.Visible = False
                lblResph1_bacias.Visible = False

                lblh3_bacias.Visible = False
                lbl333_bacias.Visible = False
                lblm7_bacias.Visible = False
                lblResph3_bacias.Visible = False

                lblh4_bacias.Visible = False
                lbl4_bacias.Visible = False
                lblm8_bacias.Visible = False
                lblResph4_bacias.Visible = False

                lblD_bacias.Visible = False
                lblRespD_bacias.Visible = False
                lblL3_bacias.Visible = False
                lblIII_bacias.Visible = False
                lblm9_bacias.Visible = False

                lblRespLIII_bacias.Visible = False
        End Select
        '############################### Fim dos parametros de apresentação #################################################
    End Sub

    ''' <summary>
    ''' Each failure shows a warning, switches to the first tab and sets controle to 1. Success
    ''' leaves controle untouched, so clearing it happens outside this method.
    ''' </summary>
    Sub Rotina_erros_bacias()

        ' In VB, comparing Text with Nothing is the same as comparing with an empty string, so
        ' blank boxes count as missing; an enabled cmdOk is also treated as incomplete entry. Or
        ' evaluates every operand.
        If txtVazao_Bacias.Text = Nothing Or txtY1_bacias.Text = Nothing Or _
           txtLargura_bacias.Text = Nothing Or cmdOk.Enabled = True Then
            SSTabBacias.SelectedIndex = 0

            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, _
                                 MessageBoxIcon.Information)

            txtVazao_Bacias.Focus()
            controle = 1
        Else

            ' Each box is rewritten with the text returned by Configuração_PV before parsing, so
            ' the user sees the converted value and CSng reads it; text that still isn't numeric
            ' makes CSng throw.
            txtVazao_Bacias.Text = Configuração_PV(txtVazao_Bacias.Text)
            txtLargura_bacias.Text = Configuração_PV(txtLargura_bacias.Text)
            txtY1_bacias.Text = Configuração_PV(txtY1_bacias.Text)

            Dim Q As Double
            Dim B As Double
            Dim Y1 As Double

            ' CSng rounds to single precision before the value widens into Double, matching the
            ' precision Calculo_Bacias later works in.
            Q = CSng(txtVazao_Bacias.Text)
            B = CSng(txtLargura_bacias.Text)
            Y1 = CSng(txtY1_bacias.Text)

            Dim Q_V2 As Double
            Dim B_V2 As Double
            Dim Y1_V2 As Double
            Dim A As Double
            Dim Velocidade_entrada As Double
            Dim num_Froude As Double
            Q_V2 = CSng(txtVazao_Bacias.Text)
            B_V2 = CSng(txtLargura_bacias.Text)
            Y1_V2 = CSng(txtY1_bacias.Text)
            ' The Froude value is computed before the sign checks. With a zero width or depth, the
            ' Double division gives infinity or NaN rather than an exception, and the sign test
            ' that follows still rejects the input.
            A = B_V2 * Y1_V2
            Velocidade_entrada = Q_V2 / A
            num_Froude = Froude_Bacias(Velocidade_entrada, Y1_V2)

            ' Non-positive inputs are tested before the Froude value, so a zero width is reported
            ' as incompatible data even though its Froude value is meaningless.
            If Q <= 0.0 Or B <= 0.0 Or Y1 <= 0.0 Then
                SSTabBacias.SelectedIndex = 0

                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Information)

                txtVazao_Bacias.Focus()
                controle = 1

            ElseIf num_Froude < 1.2 Then
                ' A Froude value below 1.2 lies under the lowest band Calculo_Bacias classifies,
                ' so it is rejected here; unlike the other failures, focus is not moved.
                SSTabBacias.SelectedIndex = 0

                MessageBox.Show("Os resultados obtidos estão fora do intervalo estabelecido para o cálculo. Tente outros dados.", "Aviso!", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Information)
                controle = 1
            End If

        End If

    End Sub

    ''' <summary>
    ''' V1 = Q / (B * Y1) and the Froude number pick the branch, and each branch computes and shows
    ''' one basin type. The method has no checks of its own: blank, non-numeric or zero input
    ''' reaches CSng and the divisions as it is, and those are the cases Rotina_erros_bacias screens
    ''' for.
    ''' </summary>
    Sub Calculo_Bacias()

        ' This uses Configuração_PV_Bacias, a different helper from the one in
        ' Rotina_erros_bacias, and writes each result back into its box.
        txtVazao_Bacias.Text = Configuração_PV_Bacias(txtVazao_Bacias.Text)
        txtLargura_bacias.Text = Configuração_PV_Bacias(txtLargura_bacias.Text)
        txtY1_bacias.Text = Configuração_PV_Bacias(txtY1_bacias.Text)

        ' All dimensions are Single locals that start at zero on each call, so any value a branch
        ' leaves unassigned reaches Impressao_de_resultados_bacias as 0.
        Dim Q As Single
        Dim B As Single
        Dim Y1 As Single
        Dim V1 As Single
        Dim Frou As Single
        Dim Y2 As Single
        Dim L As Single
        Dim L1 As Single
        Dim L2 As Single
        Dim L3 As Single
        Dim L4 As Single
        Dim G As Single
        Dim M1 As Single
        Dim M2 As Single
        Dim M4 As Single
        Dim M5 As Single
        Dim M6 As Single
        Dim M7 As Single
        Dim M8 As Single
        Dim M9 As Single
        Dim h1 As Single
        Dim H_3 As Single
        Dim H_4 As Single
        Dim S1 As Single
        Dim S3 As Single
        Dim Tipo_bacia As String
        Dim Z As Single
        Dim LL2 As Double
        Dim LL3 As Single
        Dim A As Single
        Dim BL As Double
        Dim BW As Double
        Dim D As Single


        'entrada
        Q = CSng(txtVazao_Bacias.Text)
        B = CSng(txtLargura_bacias.Text)
        Y1 = CSng(txtY1_bacias.Text)

        ' Worked example: Q = 10, B = 2 and Y1 = 0.5 give A = 1 and V1 = 10; the branch then
        ' depends only on the Froude value and on V1 compared with 20.
        A = B * Y1
        V1 = Q / A
        Frou = Froude_Bacias(V1, Y1)

        '##########################################################################################################################################################

        If Frou >= 1.2 And Frou <= 2.5 Then
            Tipo_bacia = "USBR Tipo I"
            Y2 = 2 * Y1
            L = 4 * Y2
            G = Delta_H(Y1, Y2)
            ' Z is the flow spread over the full width at depth Y2, computed the same way in every
            ' branch.
            Z = Q / (B * Y2)
            ' BL adds a velocity and a depth in all four branches; BW, the wall height, is that
            ' margin added on top of Y2.
            BL = 0.1 * (V1 + Y2)
            BW = BL + Y2

            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = True
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False
            ' The layout is set before the values so that the labels being filled are the ones
            ' visible for this type; Relatório_Bacias comes last, after every result label is set.
            Apresentacao_Bacias(Tipo_bacia)
            ' The argument list is positional and its slots mean different things per type. Here
            ' only Frou, Y2, L, G and Z hold computed values, the rest are zero, and L is passed
            ' in two slots.
            Impressao_de_resultados_bacias(Tipo_bacia, Math.Round(Frou, 2), Math.Round(Y2, 2), Math.Round(L, 2), Math.Round(G, 2), Math.Round(M7, 2), Math.Round(M9, 2), Math.Round(M8, 2), Math.Round(L4, 2), Math.Round(M4, 2), Math.Round(L1, 2), Math.Round(L3, 2), Math.Round(L2, 2), Math.Round(H_3, 2), Math.Round(H_4, 2), Math.Round(LL3, 2), Math.Round(L, 2), Math.Round(Z, 2))

            ' Assigning a rounded Double to Text converts it with the current culture's number
            ' format.
            lblVelocidadeEntradaResp.Text = Math.Round(V1, 2)
            lblBordaLivreResp.Text = Math.Round(BL, 2)
            lblAlturaParedeResp.Text = Math.Round(BW, 2)
            Relatório_Bacias()
            '##########################################################################################################################################################
        ElseIf Frou >= 4.5 And V1 >= 20.0 Then
            Tipo_bacia = "USBR Tipo II"
            ' From this branch on, Y2 comes from Prof_conjugada_bacias using the Froude value and
            ' Y1.
            Y2 = Prof_conjugada_bacias(Frou, Y1)
            L = 4.3 * Y2
            ' Every Tipo II dimension is a fixed multiple of Y1 or Y2. With Y1 = 0.5 and Y2 = 4: L
            ' = 17.2, M7 = 0.25, M9 = 0.08, L3 = h1 = 0.6 and M6 = 0.8.
            M7 = 0.5 * Y1
            M9 = 0.02 * Y2
            L1 = Y1
            L3 = 0.15 * Y2
            L4 = Y1
            h1 = 0.15 * Y2
            L2 = Y1
            M6 = 0.2 * Y2
            G = Delta_H(Y1, Y2)
            Z = Q / (B * Y2)
            BL = 0.1 * (V1 + Y2)
            BW = BL + Y2

            '##########################################################################################################################################################
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = True
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False
            Apresentacao_Bacias(Tipo_bacia)
            ' Compared with Tipo III, this call passes h1 in the slot where Tipo III passes M4,
            ' and M6 in the slot for H_3; M8, H_4 and LL3 are still zero here.
            Impressao_de_resultados_bacias(Tipo_bacia, Math.Round(Frou, 2), Math.Round(Y2, 2), Math.Round(L, 2), Math.Round(G, 2), Math.Round(M7, 2), Math.Round(M9, 2), Math.Round(M8, 2), Math.Round(L4, 2), Math.Round(h1, 2), Math.Round(L1, 2), Math.Round(L3, 2), Math.Round(L2, 2), Math.Round(M6, 2), Math.Round(H_4, 2), Math.Round(LL3, 2), Math.Round(L, 2), Math.Round(Z, 2))
            lblVelocidadeEntradaResp.Text = Math.Round(V1, 2)
            lblBordaLivreResp.Text = Math.Round(BL, 2)
            lblAlturaParedeResp.Text = Math.Round(BW, 2)
            Relatório_Bacias()

            '##########################################################################################################################################################
        ElseIf Frou >= 4.5 And V1 < 20.0 Then
            Tipo_bacia = "USBR Tipo III"
            Y2 = Prof_conjugada_bacias(Frou, Y1)
            L = 2.7 * Y2
            L2 = Y1
            ' H_3 and H_4 come from Relacao_h3 and Relacao_h4, and most Tipo III dimensions scale
            ' from H_3. With H_3 = 0.8: M9 = 0.3, M8 = 0.16, and L3 and M4 are both 0.6.
            H_3 = Relacao_h3(Y1, Frou)
            H_4 = Relacao_h4(Y1, Frou)
            M7 = 0.5 * Y1
            M9 = 0.375 * H_3
            M8 = 0.2 * H_3
            ' LL3 scales from Y2 instead: with Y2 = 4 it is 3.2, next to L = 2.7 * 4 = 10.8.
            LL3 = 0.8 * Y2
            L1 = Y1
            L3 = 0.75 * H_3
            L4 = Y1
            M4 = 0.75 * H_3
            G = Delta_H(Y1, Y2)
            Z = Q / (B * Y2)
            BL = 0.1 * (V1 + Y2)
            BW = BL + Y2

            '########################################################################################################################################################## 
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = True
            imgTipoIV.Visible = False
            Apresentacao_Bacias(Tipo_bacia)
            Impressao_de_resultados_bacias(Tipo_bacia, Math.Round(Frou, 2), Math.Round(Y2, 2), Math.Round(L, 2), Math.Round(G, 2), Math.Round(M7, 2), Math.Round(M9, 2), Math.Round(M8, 2), Math.Round(L4, 2), Math.Round(M4, 2), Math.Round(L1, 2), Math.Round(L3, 2), Math.Round(L2, 2), Math.Round(H_3, 2), Math.Round(H_4, 2), Math.Round(LL3, 2), Math.Round(L, 2), Math.Round(Z, 2))
            lblVelocidadeEntradaResp.Text = Math.Round(V1, 2)
            lblBordaLivreResp.Text = Math.Round(BL, 2)
            lblAlturaParedeResp.Text = Math.Round(BW, 2)
            Relatório_Bacias()

            '##########################################################################################################################################################
        ElseIf Frou > 2.5 And Frou < 4.5 Then
            '=============================================================================================================================================
            Tipo_bacia = "USBR Tipo IV"
            Y2 = Prof_conjugada_bacias(Frou, Y1)
            ' Tipo IV takes its length from Compri_bacia, held in the Double LL2, instead of a
            ' fixed multiple of Y2, and L stays zero.
            LL2 = Compri_bacia(Y2, Frou)
            '(m)
            D = Y1
            ' D equals Y1, so M7 = 2.5 * Y1 and M9 and M8 are both 2 * Y1; with Y1 = 0.5 these are
            ' 1.25, 1 and 1.
            M7 = 2.5 * D
            M9 = 2 * Y1
            M8 = 2 * Y1
            H_4 = Relacao_h4(Y1, Frou)
            G = Delta_H(Y1, Y2)
            Z = Q / (B * Y2)
            BL = 0.1 * (V1 + Y2)
            BW = BL + Y2

            '#########################################################################################################################################################
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            imgTipoIV.Visible = True
            Apresentacao_Bacias(Tipo_bacia)
            ' Here LL2 fills both the L and L1 slots, D fills the L4 slot, H_4 fills both the M4
            ' and H_4 slots, and literal zeros fill the slots this type does not use.
            Impressao_de_resultados_bacias(Tipo_bacia, Math.Round(Frou, 2), Math.Round(Y2, 2), Math.Round(LL2, 2), Math.Round(G, 2), Math.Round(M7, 2), Math.Round(M9, 2), Math.Round(M8, 2), Math.Round(D, 2), Math.Round(H_4, 2), Math.Round(LL2, 2), 0, 0, 0, Math.Round(H_4, 2), 0, 0, Math.Round(Z, 2))
            lblVelocidadeEntradaResp.Text = Math.Round(V1, 2)
            lblBordaLivreResp.Text = Math.Round(BL, 2)
            lblAlturaParedeResp.Text = Math.Round(BW, 2)
            ' A Froude value below 1.2, or a NaN from zero input, matches none of the branches, so
            ' the method returns without touching the form and the earlier results stay on screen.
            Relatório_Bacias()

            '=============================================================================================================================================
            '##########################################################################################################################################################
        Else
        End If

    End Sub

End Class
