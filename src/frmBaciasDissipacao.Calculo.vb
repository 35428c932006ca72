' Validates the dissipation-basin inputs (flow, width and depth Y1), derives the inlet velocity
' and Froude number, picks one of four USBR basin types and fills the form with that type's
' dimensions. Rotina_erros_bacias only checks the input and sets controle to 1 when it is
' incomplete, non-positive or gives a Froude number below 1.2. Calculo_Bacias parses the same text
' boxes with CSng without any check of its own, so it relies on that check having passed. After
' classifying, Calculo_Bacias calls Apresentacao_Bacias to change the captions, then
' Impressao_de_resultados_bacias and the three extra labels, and finally Relatório_Bacias.
Imports System.Math
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

#Region "Escolha do tipo de bacia"

    ''' <summary>
    ''' Changes which caption, subscript, unit and answer labels are visible for the chosen basin
    ''' type, and what they say, so the same label positions can show different quantities per type.
    ''' Positions and captions assigned in one case stay in place until another case assigns them
    ''' again.
    ''' </summary>
    Sub Apresentacao_Bacias(ByRef Tipo_bacia As Object)

        ' Each Case compares the value with an exact type string. Any other value matches no Case
        ' and leaves the layout as it was.
        Select Case Tipo_bacia

            Case Is = "USBR Tipo I"

                'Ocultação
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
                ' TwipsToPixelsX converts twip offsets to pixels at the current screen resolution.
                ' The S1 group is moved here while hidden, and each of the other three cases sets
                ' these three Left values again.
                lblS1_bacias.Left = CInt(VB6.TwipsToPixelsX(1580))
                lbl11_bacias.Left = CInt(VB6.TwipsToPixelsX(1780))
                lblm4_bacias.Left = CInt(VB6.TwipsToPixelsX(1860))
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

            ' For Type II the lblw3 row shows S1, the lblS1 row S2, the lblS3 row h1, the lblh1
            ' row h2, the lblh3 row L_II and the lblh4 row w1. The answer label for the lblh4 row
            ' stays hidden.
            Case Is = "USBR Tipo II"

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
                lblw3_bacias.Text = "S"
                lbl3_bacias.Text = "1"
                lblS1_bacias.Visible = True
                lbl11_bacias.Visible = True
                lblm4_bacias.Visible = True
                lblRespS1_bacias.Visible = True
                lblS1_bacias.Left = CInt(VB6.TwipsToPixelsX(2060))
                lbl11_bacias.Left = CInt(VB6.TwipsToPixelsX(2240))
                lblm4_bacias.Left = CInt(VB6.TwipsToPixelsX(2350))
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
                ' These are pixel coordinates given directly, with no twip conversion. The Type
                ' III and IV cases do not reassign lbl111 or lbl333 positions, so those labels
                ' keep these coordinates after a Type II display.
                lbl111_bacias.Location = New Point(387, 63)
                lblh3_bacias.Visible = True
                lbl333_bacias.Visible = True
                lblm7_bacias.Visible = True
                lblResph3_bacias.Visible = True
                lblh3_bacias.Text = "L"
                lbl333_bacias.Text = "II"
                lbl333_bacias.Location = New Point(27, 89)
                lblh4_bacias.Visible = True
                lbl4_bacias.Visible = True
                lblm8_bacias.Visible = True
                lblResph4_bacias.Visible = False
                ' This moves the lblh4 group to another row. The Type III case later puts it back
                ' with twip-based Left and Top values.
                lblm8_bacias.Location = New Point(276, 29)
                lblh4_bacias.Text = "w"
                lbl4_bacias.Text = "1"
                lbl4_bacias.Location = New Point(264, 40)
                lblh4_bacias.Location = New Point(248, 29)
                lblD_bacias.Visible = False
                lblRespD_bacias.Visible = False
                lblL3_bacias.Visible = False
                lblIII_bacias.Visible = False
                lblm9_bacias.Visible = False
                lblRespLIII_bacias.Visible = False

            ' Type III is the only case that shows every row, including the D and L_III rows. Its
            ' captions are w1, w3, S1, S3, h1, h3 and h4.
            Case Is = "USBR Tipo III"

                lblA_bacias.Visible = True
                lblRespA_bacias.Visible = True
                lblB_bacias.Visible = True
                lblRespB_bacias.Visible = True
                lblC_bacias.Visible = True
                lblRespC_bacias.Visible = True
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
                lblS1_bacias.Left = CInt(VB6.TwipsToPixelsX(2060))
                lbl11_bacias.Left = CInt(VB6.TwipsToPixelsX(2240))
                lblm4_bacias.Left = CInt(VB6.TwipsToPixelsX(2350))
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
                lblh4_bacias.Left = CInt(VB6.TwipsToPixelsX(2060))
                lbl4_bacias.Left = CInt(VB6.TwipsToPixelsX(2240))
                lblm8_bacias.Left = CInt(VB6.TwipsToPixelsX(2350))
                ' Top is set as well as Left because the Type II case moved this group vertically.
                lblh4_bacias.Top = CInt(VB6.TwipsToPixelsY(1275))
                lbl4_bacias.Top = CInt(VB6.TwipsToPixelsY(1350))
                lblm8_bacias.Top = CInt(VB6.TwipsToPixelsY(1275))
                lblh4_bacias.Text = "h"
                lbl4_bacias.Text = "4"
                lblD_bacias.Visible = True
                lblRespD_bacias.Visible = True
                lblL3_bacias.Visible = True
                lblIII_bacias.Visible = True
                lblm9_bacias.Visible = True
                lblRespLIII_bacias.Visible = True

            ' Type IV hides the subscript beside lblw1, so that row shows an unsubscripted symbol.
            ' The lblw3 row becomes h4, the lblS1 row becomes L_IV, and all lower rows are hidden.
            Case Is = "USBR Tipo IV"

                lblA_bacias.Visible = True
                lblRespA_bacias.Visible = True
                lblB_bacias.Visible = True
                lblRespB_bacias.Visible = True
                lblC_bacias.Visible = True
                lblRespC_bacias.Visible = True
                lblw1_bacias.Visible = True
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
                lblS1_bacias.Left = CInt(VB6.TwipsToPixelsX(2030))
                lbl11_bacias.Left = CInt(VB6.TwipsToPixelsX(2210))
                lblm4_bacias.Left = CInt(VB6.TwipsToPixelsX(2370))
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

    End Sub

#End Region

#Region "Rotina de verificação de erros"

    ''' <summary>
    ''' Pre-calculation check. It sets controle to 1 and returns the user to the first tab on bad
    ''' input, and it never clears controle itself.
    ''' </summary>
    Sub Rotina_erros_bacias()

        ' In a VB string comparison Nothing equals an empty string, so blank boxes match here. Or
        ' evaluates every operand. An OK button that is still enabled is also treated as
        ' incomplete input.
        If txtVazao_Bacias.Text = Nothing Or txtY1_bacias.Text = Nothing Or txtLargura_bacias.Text = Nothing Or cmdOk.Enabled Then

            SSTabBacias.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Bacias.Focus()
            controle = 1

        Else

            'Tratamento de variáveis
            txtVazao_Bacias.Text = Configuração_PV(txtVazao_Bacias.Text)
            txtLargura_bacias.Text = Configuração_PV(txtLargura_bacias.Text)
            txtY1_bacias.Text = Configuração_PV(txtY1_bacias.Text)

            ' All five names are Double. When any box is non-numeric, none of the three inputs is
            ' assigned, so QQ, b and Y1 stay 0.
            Dim QQ, b, Y1, A1, Froude1 As Double

            'Dados de Entrada
            If IsNumeric(txtVazao_Bacias.Text) And IsNumeric(txtLargura_bacias.Text) And IsNumeric(txtY1_bacias.Text) Then
                ' CSng parses to Single before the value widens to Double, so the inputs carry
                ' only Single precision, as they do in Calculo_Bacias.
                QQ = CSng(txtVazao_Bacias.Text)
                b = CSng(txtLargura_bacias.Text)
                Y1 = CSng(txtY1_bacias.Text)
            End If

            'Cálculos Iniciais
            A1 = b * Y1
            ' The Froude number is computed before the sign test. Double division by zero gives
            ' Infinity or NaN instead of an exception: with b = 0, A1 = 0, and QQ / A1 is NaN when
            ' QQ is also 0.
            Froude1 = Froude_Bacias(QQ / A1, Y1)

            ' Zero or negative inputs, including the zeros left by non-numeric text, are caught
            ' here first. This means a NaN Froude value, which fails every comparison, is never
            ' reached by the next test.
            If QQ <= 0 Or b <= 0 Or Y1 <= 0 Then
                SSTabBacias.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtVazao_Bacias.Focus()
                controle = 1
            ElseIf Froude1 < 1.2 Then
                SSTabBacias.SelectedIndex = 0
                MessageBox.Show("Os resultados obtidos estão fora do intervalo estabelecido para o cálculo. Tente outros dados.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controle = 1
            End If

        End If


    End Sub

#End Region

#Region "Calculo de variáveis"

    Sub Calculo_Bacias()

        ' These boxes go through Configuração_PV_Bacias here, whereas Rotina_erros_bacias used
        ' Configuração_PV. CSng throws on text that is not numeric.
        txtVazao_Bacias.Text = Configuração_PV_Bacias(txtVazao_Bacias.Text)
        txtLargura_bacias.Text = Configuração_PV_Bacias(txtLargura_bacias.Text)
        txtY1_bacias.Text = Configuração_PV_Bacias(txtY1_bacias.Text)

        ' Single locals start at 0, so any dimension a branch does not assign reaches the output
        ' as 0.
        Dim drop_Hdelta, Froude, Y1, A1, V1, Y2, L As Single
        Dim V2, h3, h4, b, QQ As Single
        Dim A_bacia, B_bacia, C_bacia, D_bacia As Single
        Dim h1, h2, S1, S2, S3, w, w1, w2, w3 As Single
        Dim L_IV As Double
        Dim Tipo_bacia As String

        'Variáveis comuns
        Dim bordalivre, Y_parede As Double

        'Propriedades gerais
        QQ = CSng(txtVazao_Bacias.Text)
        b = CSng(txtLargura_bacias.Text)
        Y1 = CSng(txtY1_bacias.Text)

        'Cálculos Iniciais
        A1 = b * Y1
        V1 = QQ / A1
        ' V1 is used twice: as the input to Froude_Bacias, and again below to split the Froude ≥
        ' 4.5 range.
        Froude = Froude_Bacias(V1, Y1)

        'Escolha da bacia
        If Froude >= 1.2 And Froude <= 2.5 Then

            Tipo_bacia = "USBR Tipo I"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            L = 4 * Y2
            drop_Hdelta = Delta_H(Y1, Y2)
            V2 = QQ / (b * Y2)

            ' Freeboard is 0.1·(V1 + Y2) and the wall height is freeboard plus Y2. With V1 = 10
            ' and Y2 = 3, bordalivre = 1.3 and Y_parede = 4.3. The same rule is repeated in each
            ' branch.
            bordalivre = 0.1 * (V1 + Y2)
            Y_parede = bordalivre + Y2

            'Impressão Tipo I
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = True
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False

            Apresentacao_Bacias(Tipo_bacia)

            Impressao_de_resultados_bacias(Tipo_bacia, Round(Froude, 2), Round(Y2, 2), Round(L, 2), Round(drop_Hdelta, 2), Round(A_bacia, 2), Round(B_bacia, 2), Round(C_bacia, 2), Round(w1, 2), Round(w3, 2), Round(S1, 2), Round(S3, 2), Round(h1, 2), Round(h3, 2), Round(h4, 2), Round(D_bacia, 2), Round(L, 2), Round(V2, 2))
            ' Round(x, 2) rounds a midpoint to the even digit. The Double result is assigned to
            ' Text by implicit conversion.
            lblVelocidadeEntradaResp.Text = Round(V1, 2)
            lblBordaLivreResp.Text = Round(bordalivre, 2)
            lblAlturaParedeResp.Text = Round(Y_parede, 2)

            Relatório_Bacias()

        ElseIf Froude >= 4.5 And V1 >= 20 Then

            Tipo_bacia = "USBR Tipo II"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            L = 4.3 * Y2
            ' Every Type II dimension is a fixed fraction of Y1 or Y2. With Y1 = 0.5 and Y2 = 4: A
            ' = 0.25, B = 0.08, S2 = w2 = 0.6 and h2 = 0.8.
            A_bacia = 0.5 * Y1
            B_bacia = 0.02 * Y2
            S1 = Y1
            S2 = 0.15 * Y2
            w1 = Y1
            w2 = 0.15 * Y2
            h1 = Y1
            h2 = 0.2 * Y2
            drop_Hdelta = Delta_H(Y1, Y2)
            V2 = QQ / (b * Y2)

            bordalivre = 0.1 * (V1 + Y2)
            Y_parede = bordalivre + Y2

            'Impressão Tipo II
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = True
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False

            Apresentacao_Bacias(Tipo_bacia)

            Impressao_de_resultados_bacias(Tipo_bacia, Round(Froude, 2), Round(Y2, 2), Round(L, 2), Round(drop_Hdelta, 2), Round(A_bacia, 2), Round(B_bacia, 2), Round(C_bacia, 2), Round(w1, 2), Round(w2, 2), Round(S1, 2), Round(S2, 2), Round(h1, 2), Round(h2, 2), Round(h4, 2), Round(D_bacia, 2), Round(L, 2), Round(V2, 2))
            lblVelocidadeEntradaResp.Text = Round(V1, 2)
            lblBordaLivreResp.Text = Round(bordalivre, 2)
            lblAlturaParedeResp.Text = Round(Y_parede, 2)

            Relatório_Bacias()

        ElseIf Froude >= 4.5 And V1 < 20 Then

            Tipo_bacia = "USBR Tipo III"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            L = 2.7 * Y2
            h1 = Y1
            ' h3 and h4 come from Relacao_h3 and Relacao_h4 using Y1 and the Froude number. Four
            ' dimensions are derived from h3: with h3 = 0.8, B = 0.3, C = 0.16 and S3 = w3 = 0.6.
            h3 = Relacao_h3(Y1, Froude)
            h4 = Relacao_h4(Y1, Froude)
            A_bacia = 0.5 * Y1
            B_bacia = 0.375 * h3
            C_bacia = 0.2 * h3
            ' With Y2 = 4, D = 3.2 and L = 10.8.
            D_bacia = 0.8 * Y2
            S1 = Y1
            S3 = 0.75 * h3
            w1 = Y1
            w3 = 0.75 * h3
            drop_Hdelta = Delta_H(Y1, Y2)
            V2 = QQ / (b * Y2)

            bordalivre = 0.1 * (V1 + Y2)
            Y_parede = bordalivre + Y2

            'Impressão Tipo III
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = True
            imgTipoIV.Visible = False

            Apresentacao_Bacias(Tipo_bacia)

            Impressao_de_resultados_bacias(Tipo_bacia, Round(Froude, 2), Round(Y2, 2), Round(L, 2), Round(drop_Hdelta, 2), Round(A_bacia, 2), Round(B_bacia, 2), Round(C_bacia, 2), Round(w1, 2), Round(w3, 2), Round(S1, 2), Round(S3, 2), Round(h1, 2), Round(h3, 2), Round(h4, 2), Round(D_bacia, 2), Round(L, 2), Round(V2, 2))
            lblVelocidadeEntradaResp.Text = Round(V1, 2)
            lblBordaLivreResp.Text = Round(bordalivre, 2)
            lblAlturaParedeResp.Text = Round(Y_parede, 2)

            Relatório_Bacias()

        ElseIf Froude > 2.5 And Froude < 4.5 Then

            Tipo_bacia = "USBR Tipo IV"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            ' The Type IV length comes from Compri_bacia as a Double, not from a fixed multiple of
            ' Y2. Only this branch uses L_IV.
            L_IV = Compri_bacia(Y2, Froude)
            w = Y1
            ' w equals Y1, so with Y1 = 0.5: A = 1.25 and B = C = 1.0.
            A_bacia = 2.5 * w
            B_bacia = 2 * Y1
            C_bacia = 2 * Y1
            h4 = Relacao_h4(Y1, Froude)
            drop_Hdelta = Delta_H(Y1, Y2)
            V2 = QQ / (b * Y2)

            bordalivre = 0.1 * (V1 + Y2)
            Y_parede = bordalivre + Y2

            'Impressão Tipo IV
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            imgTipoIV.Visible = True

            Apresentacao_Bacias(Tipo_bacia)

            ' Here w fills the w1 position, h4 the w3 position and L_IV the S1 position.
            ' Apresentacao_Bacias captions the lblw3 and lblS1 rows as h4 and L_IV for this type.
            ' The unused positions, including the second length, are passed as literal 0.
            Impressao_de_resultados_bacias(Tipo_bacia, Round(Froude, 2), Round(Y2, 2), Round(L_IV, 2), Round(drop_Hdelta, 2), Round(A_bacia, 2), Round(B_bacia, 2), Round(C_bacia, 2), Round(w, 2), Round(h4, 2), Round(L_IV, 2), 0, 0, 0, Round(h4, 2), 0, 0, Round(V2, 2))
            lblVelocidadeEntradaResp.Text = Round(V1, 2)
            lblBordaLivreResp.Text = Round(bordalivre, 2)
            lblAlturaParedeResp.Text = Round(Y_parede, 2)

            ' Each branch ends with Relatório_Bacias, so it runs after the result labels are
            ' filled, and it is skipped when no branch matches.
            Relatório_Bacias()

        End If


    End Sub

#End Region

End Class
