Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Math
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the input grid for the current opcao_tipo, opcao_material and opcao_condição. The
    ''' fill height and downstream depth the user typed survive the switch. They are read from their
    ''' old boxes before the labels change and written into their new boxes afterwards. Call it
    ''' again whenever any of the three selections changes. Apresentacao3 then sets up the loss
    ''' coefficient controls.
    ''' </summary>
    Sub Apresentacao33()
        txtbueiro1.Focus()
        Dim a, b As String                          'Temporário caso a área molhada esteja na mesma seção
        If opcao_tipo = 1 Or opcao_tipo = 2 Or opcao_tipo = 3 Then                 'Bueiros tipo redondo, Elíptico e Arco

            If opcao_material = 1 Then              'do material úmido também.

                If opcao_condição = 1 Then                  'seção Manning conhecida
                    ' The label text is the only record of which layout is on screen. "Diâmetro
                    ' (m)" means fill height is in txtbueiro6 and downstream depth in txtbueiro7.
                    ' Anything else means the box layout, with them in txtbueiro7 and txtbueiro8.
                    ' This test must run before lbbueiro5.Text is reassigned below, and the string
                    ' must match the assigned one exactly.
                    If lbbueiro5.Text = "Diâmetro (m)" Then ' Verifica se a caixa "Diâmetro" está visível se estiver
                        b = txtbueiro6.Text                 ' Salva o valor de altura do aterro
                        a = txtbueiro7.Text                 ' Salva o valor de profundidade jusante
                        txtbueiro5.Focus()
                    Else
                        b = txtbueiro7.Text                 ' Salva o valor de altura do aterro
                        a = txtbueiro8.Text                 ' Salva o valor de profundidade jusante
                        txtbueiro5.Focus()
                        ' Coming from the box layout, txtbueiro5 holds a width, which must not
                        ' carry over as a diameter.
                        txtbueiro5.Text = ""
                    End If
                    ' The loss coefficient controls are left to Apresentacao3, called at the end.
                    lbbueiro1.Text = "Vazão afluente (m³/s)"
                    lbbueiro2.Text = "Coeficiente de Manning"
                    lbbueiro3.Text = "Declividade (m/m)"
                    lbbueiro4.Text = "Comprimento do bueiro (m)"
                    lbbueiro5.Text = "Diâmetro (m)"
                    lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                    lbbueiro7.Text = "Profundidade jusante (m)"
                    ' Rows are 360 twips apart, a quarter inch or 24 px at 96 DPI. Each label sits
                    ' 30 twips below its box. Seven boxes run from 600 to 2760, centred on 1680.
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

                    ' Keeps the button level with the Manning coefficient box, txtbueiro2 at 960.
                    cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
                    ' A previous call with opcao_condição 2 may have hidden row 7, so it is shown
                    ' again here.
                    lbbueiro7.Visible = True
                    txtbueiro7.Visible = True
                    lbbueiro8.Visible = False
                    txtbueiro8.Visible = False
                    ' Written back only after the relabel, into the boxes that now carry these
                    ' meanings.
                    txtbueiro6.Text = b
                    txtbueiro7.Text = a
                    ' "D" for round, elliptical and arch shapes; the box branches set "H".
                    lblD1_H1_bueiro.Text = "D"

                ElseIf opcao_condição = 2 Then   'Seção Manning desconhecida

                    If lbbueiro5.Text = "Diâmetro (m)" Then ' Verifica se a caixa "Diâmetro" está visível se estiver
                        b = txtbueiro6.Text                 ' Salva o valor de altura do aterro
                        txtbueiro5.Focus()
                    Else
                        b = txtbueiro7.Text                 ' Salva o valor de altura do aterro
                        txtbueiro5.Focus()
                        txtbueiro5.Text = ""
                    End If
                    lbbueiro1.Text = "Vazão afluente (m³/s)"
                    lbbueiro2.Text = "Coeficiente de Manning"
                    lbbueiro3.Text = "Declividade (m/m)"
                    lbbueiro4.Text = "Comprimento do bueiro (m)"
                    lbbueiro5.Text = "Diâmetro (m)"
                    lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"


                    ' With an unknown section, the loss coefficient group is switched off and its
                    ' text cleared, so no value from an earlier choice stays on screen.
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

                    lbbueiro1.Top = VB6.TwipsToPixelsY(810)
                    lbbueiro2.Top = VB6.TwipsToPixelsY(1170)
                    lbbueiro3.Top = VB6.TwipsToPixelsY(1530)
                    lbbueiro4.Top = VB6.TwipsToPixelsY(1890)
                    lbbueiro5.Top = VB6.TwipsToPixelsY(2250)
                    lbbueiro6.Top = VB6.TwipsToPixelsY(2610)


                    ' Six rows start half a row lower than seven, giving 780 + 2.5 × 360 = 1680,
                    ' the same centre.
                    txtbueiro1.Top = VB6.TwipsToPixelsY(780)
                    txtbueiro2.Top = VB6.TwipsToPixelsY(1140)
                    txtbueiro3.Top = VB6.TwipsToPixelsY(1500)
                    txtbueiro4.Top = VB6.TwipsToPixelsY(1860)
                    txtbueiro5.Top = VB6.TwipsToPixelsY(2220)
                    txtbueiro6.Top = VB6.TwipsToPixelsY(2580)

                    ' Follows txtbueiro2 down to 1140.
                    cmdManning_bueiro.Top = VB6.TwipsToPixelsY(1140)
                    ' Downstream depth is not asked for here, so row 7 is hidden and the saved a
                    ' is not written back.
                    lbbueiro7.Visible = False
                    txtbueiro7.Visible = False
                    lbbueiro8.Visible = False
                    txtbueiro8.Visible = False
                    txtbueiro6.Text = b
                    lblD1_H1_bueiro.Text = "D"
                End If

            ElseIf opcao_material = 2 Then    'Concreto
                If opcao_condição = 1 Then                  'seção Manning conhecida
                    If lbbueiro5.Text = "Diâmetro (m)" Then         ' Verifica se a caixa "Diâmetro" está visível se estiver
                        b = txtbueiro6.Text                         ' Salva o valor de altura do aterro
                        a = txtbueiro7.Text                         ' Salva o valor de profundidade jusante
                        txtbueiro5.Focus()
                    Else
                        b = txtbueiro7.Text                         ' Salva o valor de altura do aterro
                        a = txtbueiro8.Text                         ' Salva o valor de profundidade jusante
                        txtbueiro5.Focus()
                        txtbueiro5.Text = ""
                    End If

                    lbbueiro1.Text = "Vazão afluente (m³/s)"
                    lbbueiro2.Text = "Coeficiente de Manning"
                    lbbueiro3.Text = "Declividade (m/m)"
                    lbbueiro4.Text = "Comprimento do bueiro (m)"
                    lbbueiro5.Text = "Diâmetro (m)"
                    lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                    lbbueiro7.Text = "Profundidade jusante (m)"
                    FraBueiro4.Enabled = True
                    lbltipo1.Enabled = True
                    ' Clearing before the five Add calls keeps the list from growing on every
                    ' call.
                    cbocs_TabCoefCe.Items.Clear()
                    cbocs_TabCoefCe.Enabled = True
                    txtCoef_entrada.Enabled = True
                    txtCoef_saida.Enabled = True
                    LabeCe.Enabled = True
                    txtCoef_entrada.Text = ""
                    lblCs.Enabled = True
                    txtCoef_saida.Text = ""
                    ' For concrete, the inlet button stays off while cbocs_TabCoefCe offers the
                    ' five inlet forms. The exit button stays on.
                    cmdbueiro_Coef_entrada.Enabled = False
                    cmdbueiro_Coef_saida.Enabled = True
                    With cbocs_TabCoefCe
                        .Items.Add("Saliente, sem muro e alas")
                        .Items.Add("Saliente, com muro e alas")
                        .Items.Add("Tubo biselado")
                        .Items.Add("Seção terminal conformada com aterro")
                        .Items.Add("Muro de testa,sem alas")
                    End With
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
                    lbbueiro7.Visible = True
                    txtbueiro7.Visible = True
                    lbbueiro8.Visible = False
                    txtbueiro8.Visible = False
                    ' Same carry-over as the other material, into rows 6 and 7.
                    txtbueiro6.Text = b
                    txtbueiro7.Text = a
                    lblD1_H1_bueiro.Text = "D"

                ElseIf opcao_condição = 2 Then   'Seção Manning desconhecida
                    If lbbueiro5.Text = "Diâmetro (m)" Then         ' Verifica se a caixa "Diâmetro" está visível se estiver
                        b = txtbueiro6.Text                         ' Salva o valor de altura do aterro
                        txtbueiro5.Focus()
                    Else
                        b = txtbueiro7.Text                         ' Salva o valor de altura do aterro
                        txtbueiro5.Focus()
                        txtbueiro5.Text = ""
                    End If

                    lbbueiro1.Text = "Vazão afluente (m³/s)"
                    lbbueiro2.Text = "Coeficiente de Manning"
                    lbbueiro3.Text = "Declividade (m/m)"
                    lbbueiro4.Text = "Comprimento do bueiro (m)"
                    lbbueiro5.Text = "Diâmetro (m)"
                    lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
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
                    lbbueiro7.Visible = False
                    txtbueiro7.Visible = False
                    lbbueiro8.Visible = False
                    txtbueiro8.Visible = False
                    txtbueiro6.Text = b
                    lblD1_H1_bueiro.Text = "D"
                End If

            End If              'fim da seçao Manning desconhecida (primeiro ou segundo IF)

        ElseIf opcao_tipo = 4 Or opcao_tipo = 5 Or opcao_tipo = 6 Then       ' fim do primeiro Grande caixa ou galeria

            ' Box shapes ignore opcao_material.
            If opcao_condição = 1 Then                  'seção Manning conhecida
                If lbbueiro5.Text = "Diâmetro (m)" Then         ' Verifica se a caixa "Diâmetro" está visível se estiver
                    b = txtbueiro6.Text                         ' Salva o valor de altura do aterro
                    a = txtbueiro7.Text                         ' Salva o valor de profundidade jusante
                    ' Coming from the round layout, the diameter and fill height have no match in
                    ' width and height. Both boxes are cleared after their values are saved.
                    txtbueiro5.Text = ""
                    txtbueiro6.Text = ""
                    txtbueiro5.Focus()
                Else
                    ' Already in the box layout, so the values are read and written back to the
                    ' same boxes.
                    b = txtbueiro7.Text                         ' Salva o valor de altura do aterro
                    a = txtbueiro8.Text                         ' Salva o valor de profundidade jusante

                    txtbueiro5.Focus()
                End If
                lbbueiro1.Text = "Vazão afluente (m³/s)"
                lbbueiro2.Text = "Coeficiente de Manning"
                lbbueiro3.Text = "Declividade (m/m)"
                lbbueiro4.Text = "Comprimento do bueiro (m)"
                ' Width and height take rows 5 and 6, pushing fill height and downstream depth
                ' down to rows 7 and 8.
                lbbueiro5.Text = "Largura do bueiro (m)"
                lbbueiro6.Text = "Altura do bueiro (m)"
                lbbueiro7.Text = "Altura do aterro (Relação ao emboque) (m)"
                lbbueiro8.Text = "Profundidade jusante (m)"
                ' Box shapes take typed coefficients. The list is emptied and disabled, and both
                ' buttons are enabled. Apresentacao3, called at the end, clears the coefficients.
                FraBueiro4.Enabled = True
                lbltipo1.Enabled = False
                cbocs_TabCoefCe.Items.Clear()
                cbocs_TabCoefCe.Enabled = False
                txtCoef_entrada.Enabled = True
                txtCoef_saida.Enabled = True
                LabeCe.Enabled = True
                lblCs.Enabled = True
                cmdbueiro_Coef_entrada.Enabled = True
                cmdbueiro_Coef_saida.Enabled = True

                lbbueiro1.Top = VB6.TwipsToPixelsY(450)
                lbbueiro2.Top = VB6.TwipsToPixelsY(810)
                lbbueiro3.Top = VB6.TwipsToPixelsY(1170)
                lbbueiro4.Top = VB6.TwipsToPixelsY(1530)
                lbbueiro5.Top = VB6.TwipsToPixelsY(1890)
                lbbueiro6.Top = VB6.TwipsToPixelsY(2250)
                lbbueiro7.Top = VB6.TwipsToPixelsY(2610)
                lbbueiro8.Top = VB6.TwipsToPixelsY(2970)

                ' Eight rows start half a row higher than seven, giving 420 + 3.5 × 360 = 1680,
                ' the same centre.
                txtbueiro1.Top = VB6.TwipsToPixelsY(420)
                txtbueiro2.Top = VB6.TwipsToPixelsY(780)
                txtbueiro3.Top = VB6.TwipsToPixelsY(1140)
                txtbueiro4.Top = VB6.TwipsToPixelsY(1500)
                txtbueiro5.Top = VB6.TwipsToPixelsY(1860)
                txtbueiro6.Top = VB6.TwipsToPixelsY(2220)
                txtbueiro7.Top = VB6.TwipsToPixelsY(2580)
                txtbueiro8.Top = VB6.TwipsToPixelsY(2940)

                ' 10 twips above txtbueiro2 at 780.
                cmdManning_bueiro.Top = VB6.TwipsToPixelsY(770)
                lbbueiro7.Visible = True
                txtbueiro7.Visible = True
                lbbueiro8.Visible = True
                txtbueiro8.Visible = True
                ' Fill height moves from row 6 to row 7 and downstream depth from row 7 to row 8.
                txtbueiro7.Text = b
                txtbueiro8.Text = a
                lblD1_H1_bueiro.Text = "H"

            ElseIf opcao_condição = 2 Then   'Seção Manning desconhecida

                ' As in the known-section case, the round values in rows 5 and 6 are cleared once
                ' fill height is saved.
                If lbbueiro5.Text = "Diâmetro (m)" Then         ' Verifica se a caixa "Diâmetro" está visível se estiver
                    b = txtbueiro6.Text                         ' Salva o valor de altura do aterro
                    txtbueiro5.Text = ""
                    txtbueiro6.Text = ""
                    txtbueiro5.Focus()

                Else
                    ' Only fill height is kept, since downstream depth is not asked for.
                    b = txtbueiro7.Text                         ' Salva o valor de altura do aterro

                    txtbueiro5.Focus()
                End If
                lbbueiro1.Text = "Vazão afluente (m³/s)"
                lbbueiro2.Text = "Coeficiente de Manning"
                lbbueiro3.Text = "Declividade (m/m)"
                lbbueiro4.Text = "Comprimento do bueiro (m)"
                lbbueiro5.Text = "Largura do bueiro (m)"
                lbbueiro6.Text = "Altura do bueiro (m)"
                lbbueiro7.Text = "Altura do aterro (Relação ao emboque) (m)"
                lbbueiro8.Text = "Profundidade jusante (m)"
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

                ' Width and height add a row while downstream depth drops one, so this uses the
                ' seven-row positions.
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
                ' Row 7 holds the fill height here, so it stays visible; only row 8 is hidden.
                lbbueiro7.Visible = True
                txtbueiro7.Visible = True
                lbbueiro8.Visible = False
                txtbueiro8.Visible = False
                txtbueiro7.Text = b
                ' "H" marks the box shapes, as in the known-section branch.
                lblD1_H1_bueiro.Text = "H"

            End If              'fim da seçao Manning conhecida (primeiro ou segundo IF)

        End If 'fim do material úmido e seco juntamente
        Apresentacao3(lbbueiro1.Text, lbbueiro2.Text, lbbueiro3.Text, lbbueiro4.Text, lbbueiro5.Text, lbbueiro6.Text, lbbueiro7.Text, lbbueiro8.Text)
    End Sub

End Class
