' Shows up to seven result strings on the culvert form, then lays out the result rows and formula
' labels to suit the regime held in the form-level Funcionamento_bueiro. The strings are placed
' first and the focus moved before any layout is done, so the text does not depend on the regime.
' The aterro labels go back to their base places on every call, and then a Select Case picks the
' rows, visibility and positions. A value other than "Canal", "Orifício" or "Conduto Forçado"
' changes nothing past that reset, so the rest of the layout stays as the previous call left it.
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seventh row pair, used by Canal and Orifício and hidden by Conduto Forçado, which fills only
    ''' five rows.
    ''' </summary>
    Public WithEvents lblResultado7_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta7_bueiro As System.Windows.Forms.Label

    '-----------------------------------------------------------------------
    'Nome......: Apresentacao4
    'Objetivo..: Apresenta as Resultado nas caixas de texto
    '-----------------------------------------------------------------------
    Sub Apresentacao4(ByRef Resultado_Bueiros1 As String, ByRef Resultado_Bueiros2 As String, ByRef Resultado_Bueiros3 As String, _
                      ByRef Resultado_Bueiros4 As String, ByRef Resultado_Bueiros5 As String, ByRef Resultado_Bueiros6 As String, _
                      ByRef Resultado_Bueiros7 As String)
        ' All fourteen labels are blanked, and only the seven Resultado labels are filled again
        ' below. The Resposta labels stay empty after this method, whatever the regime.
        lblResultado1_bueiro.Text = ""
        lblResultado2_bueiro.Text = ""
        lblResultado3_bueiro.Text = ""
        lblResultado4_bueiro.Text = ""
        lblResultado5_bueiro.Text = ""
        lblResultado6_bueiro.Text = ""
        lblResultado7_bueiro.Text = ""

        lblResposta1_bueiro.Text = ""
        lblResposta2_bueiro.Text = ""
        lblResposta3_bueiro.Text = ""
        lblResposta4_bueiro.Text = ""
        lblResposta5_bueiro.Text = ""
        lblResposta6_bueiro.Text = ""
        lblResposta7_bueiro.Text = ""

        ' The arguments are ByRef but only read here, so the caller's strings are never changed.
        lblResultado1_bueiro.Text = Resultado_Bueiros1
        lblResultado2_bueiro.Text = Resultado_Bueiros2
        lblResultado3_bueiro.Text = Resultado_Bueiros3
        lblResultado4_bueiro.Text = Resultado_Bueiros4
        lblResultado5_bueiro.Text = Resultado_Bueiros5
        lblResultado6_bueiro.Text = Resultado_Bueiros6
        lblResultado7_bueiro.Text = Resultado_Bueiros7
        ' Focus returns a Boolean that is ignored. The layout work below goes ahead whether or not
        ' the button took the focus.
        cmdVisualizar_bueiro.Focus()

        ' Canal moves the aterro labels onto the places Orifício gives h2 and Conduto Forçado gives
        ' Hj, so every call puts them back at their designer places first.
        lblHaterro_bueiros.Location = New System.Drawing.Point(374, 68)
        lblaterro_bueiros.Location = New System.Drawing.Point(387, 76)
        lblMaterro_bueiros.Location = New System.Drawing.Point(419, 67)
        lblH_aterro_bueiro.Location = New System.Drawing.Point(450, 62)

        ' Each branch sets the same groups: row tops, which formula labels are visible, their
        ' positions, and whether GroupBox6 is enabled. Canal and Orifício set the same rows and
        ' differ only in the formula labels.
        Select Case Funcionamento_bueiro
            Case "Canal"
                GroupBox6.Enabled = True

                ' Rows are 312 twips apart, starting at 2000. TwipsToPixelsY scales by the
                ' screen's vertical resolution. At 96 DPI that is 15 twips per pixel, so row 1
                ' lands at CInt(133.33) = 133 and row 2 at CInt(154.13) = 154.
                lblResultado1_bueiro.Top = CInt(TwipsToPixelsY(2000))
                lblResultado2_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResultado3_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResultado4_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResultado5_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResultado6_bueiro.Top = CInt(TwipsToPixelsY(3560))
                lblResultado7_bueiro.Top = CInt(TwipsToPixelsY(3872))

                lblResposta1_bueiro.Top = CInt(TwipsToPixelsY(2000))
                lblResposta2_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResposta3_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResposta4_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResposta5_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResposta6_bueiro.Top = CInt(TwipsToPixelsY(3560))
                lblResposta7_bueiro.Top = CInt(TwipsToPixelsY(3872))


                lblResultado6_bueiro.Visible = True
                lblResposta6_bueiro.Visible = True

                lblResultado7_bueiro.Visible = True
                lblResposta7_bueiro.Visible = True

                ' Canal shows the Yc pair and hides the h2 and Hm2/HHH pairs that Orifício uses.
                ' The aterro pair stays visible in both regimes.
                lblYc_bueiros.Visible = True
                lblProf_critica2_bueiro.Visible = True

                lbh2_bueiros.Visible = False
                lblh2_bueiro.Visible = False

                lblHm2_bueiros.Visible = False
                lblHHH_bueiros.Visible = False

                lblHaterro_bueiros.Visible = True
                lblaterro_bueiros.Visible = True

                lblMaterro_bueiros.Visible = True
                lblH_aterro_bueiro.Visible = True

                lblHJ_bueiros.Visible = False
                lblj_bueiros.Visible = False

                lblMi_bueiros.Visible = False
                lblHj_bueiro.Visible = False

                ' The aterro labels move left, and lblH_aterro_bueiro lands on (272, 62), the same
                ' place where Orifício puts lblh2_bueiro. The reset before the Select is what
                ' undoes this move on the next call.
                lblYc_bueiros.Location = New System.Drawing.Point(22, 65)
                lblProf_critica2_bueiro.Location = New System.Drawing.Point(83, 62)

                lblHaterro_bueiros.Location = New System.Drawing.Point(196, 64)
                lblaterro_bueiros.Location = New System.Drawing.Point(209, 73)

                lblMaterro_bueiros.Location = New System.Drawing.Point(241, 65)
                lblH_aterro_bueiro.Location = New System.Drawing.Point(272, 62)

                GroupBox6.Enabled = True
            Case "Orifício"
                lblResultado1_bueiro.Top = CInt(TwipsToPixelsY(2000))
                lblResultado2_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResultado3_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResultado4_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResultado5_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResultado6_bueiro.Top = CInt(TwipsToPixelsY(3560))
                lblResultado7_bueiro.Top = CInt(TwipsToPixelsY(3872))

                lblResposta1_bueiro.Top = CInt(TwipsToPixelsY(2000))
                lblResposta2_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResposta3_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResposta4_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResposta5_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResposta6_bueiro.Top = CInt(TwipsToPixelsY(3560))
                lblResposta7_bueiro.Top = CInt(TwipsToPixelsY(3872))


                lblResultado6_bueiro.Visible = True
                lblResposta6_bueiro.Visible = True

                lblResultado7_bueiro.Visible = True
                lblResposta7_bueiro.Visible = True

                lblYc_bueiros.Visible = False
                lblProf_critica2_bueiro.Visible = False
                lbh2_bueiros.Visible = True
                lblh2_bueiro.Visible = True

                lblHm2_bueiros.Visible = True
                lblHHH_bueiros.Visible = True

                lblHaterro_bueiros.Visible = True
                lblaterro_bueiros.Visible = True

                lblMaterro_bueiros.Visible = True
                lblH_aterro_bueiro.Visible = True

                lblHJ_bueiros.Visible = False
                lblj_bueiros.Visible = False

                lblMi_bueiros.Visible = False
                lblHj_bueiro.Visible = False

                ' Only the h2 pair is placed here. The aterro labels keep the base places set
                ' before the Select, which lie to the right of h2.
                lbh2_bueiros.Location = New System.Drawing.Point(205, 64)
                lblh2_bueiro.Location = New System.Drawing.Point(272, 62)

                GroupBox6.Enabled = True
            Case "Conduto Forçado"
                ' Each row starts one 312-twip slot lower than in the other regimes, so row 1
                ' takes row 2's place: 2312 twips, which is 154 pixels at 96 DPI. Rows 6 and 7 are
                ' not moved and are hidden just below.
                lblResultado1_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResultado2_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResultado3_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResultado4_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResultado5_bueiro.Top = CInt(TwipsToPixelsY(3560))

                lblResposta1_bueiro.Top = CInt(TwipsToPixelsY(2312))
                lblResposta2_bueiro.Top = CInt(TwipsToPixelsY(2624))
                lblResposta3_bueiro.Top = CInt(TwipsToPixelsY(2936))
                lblResposta4_bueiro.Top = CInt(TwipsToPixelsY(3248))
                lblResposta5_bueiro.Top = CInt(TwipsToPixelsY(3560))

                lblResultado6_bueiro.Visible = False
                lblResposta6_bueiro.Visible = False

                lblResultado7_bueiro.Visible = False
                lblResposta7_bueiro.Visible = False

                lblYc_bueiros.Visible = False
                lblProf_critica2_bueiro.Visible = False
                lbh2_bueiros.Visible = False
                lblh2_bueiro.Visible = False

                lblHm2_bueiros.Visible = True
                lblHHH_bueiros.Visible = True

                ' The HJ and Hj pairs appear only in this regime. Canal and Orifício both hide
                ' them, so switching back clears them.
                lblHJ_bueiros.Visible = True
                lblj_bueiros.Visible = True

                lblMi_bueiros.Visible = True
                lblHj_bueiro.Visible = True

                ' Widths are set only in this branch. The Canal and Orifício branches never set a
                ' Size, so these widths stay in force after a later switch to either of them.
                lblResultado1_bueiro.Size = New System.Drawing.Size(369, 20)
                lblResultado2_bueiro.Size = New System.Drawing.Size(369, 20)
                lblResultado3_bueiro.Size = New System.Drawing.Size(369, 20)
                lblResultado4_bueiro.Size = New System.Drawing.Size(369, 20)
                lblResultado5_bueiro.Size = New System.Drawing.Size(369, 20)


                lblResposta1_bueiro.Size = New System.Drawing.Size(146, 20)
                lblResposta2_bueiro.Size = New System.Drawing.Size(146, 20)
                lblResposta3_bueiro.Size = New System.Drawing.Size(146, 20)
                lblResposta4_bueiro.Size = New System.Drawing.Size(146, 20)
                lblResposta5_bueiro.Size = New System.Drawing.Size(146, 20)

                ' Setting Location replaces the Top values just given to the Resposta labels with
                ' fixed pixel rows 21 apart, starting at 153. At 96 DPI the Resultado labels sit
                ' at 154, 175, 196, 216 and 237, so the two columns line up to within a pixel. At
                ' other DPI settings only the Resultado labels scale.
                lblResposta1_bueiro.Location = New System.Drawing.Point(381, 153)
                lblResposta2_bueiro.Location = New System.Drawing.Point(381, 174)
                lblResposta3_bueiro.Location = New System.Drawing.Point(381, 195)
                lblResposta4_bueiro.Location = New System.Drawing.Point(381, 216)
                lblResposta5_bueiro.Location = New System.Drawing.Point(381, 237)

                ' GroupBox6 is disabled only for this regime. Canal and Orifício enable it again.
                GroupBox6.Enabled = False
        End Select
    End Sub
End Class
