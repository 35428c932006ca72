' Shows the results of the three operating modes ("Canal", "Orifício", "Conduto Forçado") on this
' form and styles its data grids. Figura_bueiros stores the mode and regime in the form fields
' Funcionamento_bueiro and Regime_bueiro and picks one of five figures.
' Impressão_de_resultados_bueiros then reads Funcionamento_bueiro to decide which value goes into
' which label. It should therefore run after Figura_bueiros, or it will use the previous mode.
' configuraDataGrid stands apart and only sets fonts and colours on a grid.
Partial Class frmBueiros
    Inherits System.Windows.Forms.Form

    'RESPOSTAS PACOTE HIDRÁULICA


#Region " Impressão de resultados"

    ''' <summary>
    ''' The slot-to-label mapping differs by mode, so the same resp number can feed different
    ''' labels. The arguments are ByRef but never reassigned, and they are converted implicitly when
    ''' assigned to Text. If Funcionamento_bueiro matches none of the exact strings, including case
    ''' and accents, no label changes.
    ''' </summary>
    Public Sub Impressão_de_resultados_bueiros(ByRef resp1 As Object, ByRef resp2 As Object, ByRef resp3 As Object,
                                               ByRef resp4 As Object, ByRef resp5 As Object, ByRef resp6 As Object, ByRef resp7 As Object,
                                               ByRef resp8 As Object, ByRef resp9 As Object, ByRef resp10 As Object, ByRef resp11 As Object)


        Select Case Funcionamento_bueiro

            Case "Canal"

                Me.lblResposta1_bueiro.Text = resp1
                ' Only in "Canal" is the form field tipoCanal appended to the second result.
                Me.lblResposta2_bueiro.Text = resp2 & " " & tipoCanal
                Me.lblResposta3_bueiro.Text = resp3
                Me.lblResposta4_bueiro.Text = resp4
                Me.lblResposta5_bueiro.Text = resp5
                Me.lblResposta6_bueiro.Text = resp6
                ' In "Canal", resp11 fills both lblResposta7 and lblU2, and resp4 also fills
                ' lblProf_critica2. resp9 is not shown.
                Me.lblResposta7_bueiro.Text = resp11
                Me.lblU2_bueiro.Text = resp11
                Me.lblD_H_bueiro.Text = resp7
                Me.lblL2_bueiro.Text = resp8
                Me.lblProf_critica2_bueiro.Text = resp4
                Me.lblH_aterro_bueiro.Text = resp10

            Case "Orifício"

                Me.lblResposta1_bueiro.Text = resp1
                Me.lblResposta2_bueiro.Text = resp2
                Me.lblResposta3_bueiro.Text = resp3
                Me.lblResposta4_bueiro.Text = resp4
                Me.lblResposta5_bueiro.Text = resp5
                Me.lblResposta6_bueiro.Text = resp6
                ' "Orifício" hides the seventh result and its caption.
                Me.lblResultado7_bueiro.Visible = False
                Me.lblResposta7_bueiro.Visible = False
                ' resp6 feeds both lblResposta6 and lblU2. resp8 and resp11 are not shown in this
                ' mode.
                Me.lblU2_bueiro.Text = resp6
                Me.lblD_H_bueiro.Text = resp9
                Me.lblL2_bueiro.Text = resp10
                Me.lblH_aterro_bueiro.Text = resp7
                Me.lblh2_bueiro.Text = resp3
                Me.lblHm2_bueiros.Text = resp4

            Case "Conduto Forçado"

                Me.lblResposta1_bueiro.Text = resp1
                Me.lblResposta2_bueiro.Text = resp2
                Me.lblResposta3_bueiro.Text = resp3
                Me.lblResposta4_bueiro.Text = resp4
                ' "Conduto Forçado" writes only five result labels, so lblResposta6 and
                ' lblResposta7 keep their previous text. resp10 feeds both lblResposta5 and lblU2.
                Me.lblResposta5_bueiro.Text = resp10
                Me.lblU2_bueiro.Text = resp10
                Me.lblD_H_bueiro.Text = resp6
                Me.lblL2_bueiro.Text = resp7
                Me.lblH_aterro_bueiro.Text = resp8
                Me.lblHm2_bueiros.Text = resp4
                Me.lblHj_bueiro.Text = resp5
        End Select
    End Sub

#End Region

#Region " Impressão de figuras"

    ''' <summary>
    ''' The CType conversions throw if resp4 or resp5 cannot be converted to Single. Each branch
    ''' that matches makes exactly one of the five images visible.
    ''' </summary>
    Public Sub Figura_bueiros(ByRef resp1 As Object, ByRef resp2 As Object, ByRef resp3 As Object, ByRef resp4 As Object, ByRef resp5 As Object)
        'Resp1 = Nome do Dispositivo, Resp2 = Funcionamento, Regime = Resp3, Resp4 = H, Resp5 = D

        Dim a, b As Single
        Dim nome As String = CType(resp1, String)
        Funcionamento_bueiro = CType(resp2, String)
        Regime_bueiro = CType(resp3, String)
        b = CType(resp4, Single)
        a = CType(resp5, Single)

        ' Moves focus to the report button before the figure changes.
        Me.cmdRelatorio2_bueiro.Focus()

        Select Case Funcionamento_bueiro

            Case "Canal"

                ' A regime other than the two listed leaves the figure and legends unchanged.
                Select Case Regime_bueiro

                    Case "Subcrítico"

                        Me.imgCanal_subcritico.Visible = True
                        Me.imgCanal_supercritico.Visible = False
                        Me.imgConduto_forcado.Visible = False
                        Me.imgOrificio_normal.Visible = False
                        Me.imgOrificio_transitorio.Visible = False
                        ' Both legends are blanked and then rewritten. Here the second legend
                        ' reads "Escoamento " followed by the regime.
                        Me.lblLegenda1_figura.Text = " "
                        Me.lblLegenda2_figura.Text = " "
                        Me.lblLegenda1_figura.Text = nome & " - Funcionando como " & Funcionamento_bueiro
                        lblLegenda2_figura.Visible = True
                        lblLegenda2_figura.Text = "Escoamento " & Regime_bueiro

                    Case "Supercrítico"

                        Me.imgCanal_subcritico.Visible = False
                        Me.imgCanal_supercritico.Visible = True
                        Me.imgConduto_forcado.Visible = False
                        Me.imgOrificio_normal.Visible = False
                        Me.imgOrificio_transitorio.Visible = False
                        Me.lblLegenda1_figura.Text = " "
                        Me.lblLegenda2_figura.Text = " "
                        Me.lblLegenda1_figura.Text = nome & " - Funcionando como " & Funcionamento_bueiro
                        lblLegenda2_figura.Visible = True
                        lblLegenda2_figura.Text = "Escoamento " & Regime_bueiro


                End Select


            Case "Orifício"

                ' The test is b <= 0.6·a, with b taken from resp4 and a from resp5. For example,
                ' with a = 2 the threshold is 1.2: b = 1.0 shows the "transitório" figure and b =
                ' 1.5 shows the "normal" one.
                If b <= (1.2 * a) / 2 Then

                    Me.imgCanal_subcritico.Visible = False
                    Me.imgCanal_supercritico.Visible = False
                    Me.imgConduto_forcado.Visible = False
                    Me.imgOrificio_normal.Visible = False
                    Me.imgOrificio_transitorio.Visible = True
                    Me.lblLegenda1_figura.Text = " "
                    Me.lblLegenda2_figura.Text = " "
                    Me.lblLegenda1_figura.Text = nome & " - Funcionando como " & Funcionamento_bueiro
                    ' The second legend is made visible here, but its text stays the blank set
                    ' just above.
                    lblLegenda2_figura.Visible = True


                Else

                    Me.imgCanal_subcritico.Visible = False
                    Me.imgCanal_supercritico.Visible = False
                    Me.imgConduto_forcado.Visible = False
                    Me.imgOrificio_normal.Visible = True
                    Me.imgOrificio_transitorio.Visible = False
                    Me.lblLegenda1_figura.Text = " "
                    Me.lblLegenda2_figura.Text = " "
                    Me.lblLegenda1_figura.Text = nome & " - Funcionando como " & Funcionamento_bueiro
                    lblLegenda2_figura.Visible = True

                End If


            ' This mode ignores the regime and the resp4/resp5 values.
            Case "Conduto Forçado"

                Me.imgCanal_subcritico.Visible = False
                Me.imgCanal_supercritico.Visible = False
                Me.imgConduto_forcado.Visible = True
                Me.imgOrificio_normal.Visible = False
                Me.imgOrificio_transitorio.Visible = False
                Me.lblLegenda1_figura.Text = " "
                Me.lblLegenda2_figura.Text = " "
                Me.lblLegenda1_figura.Text = nome & " - Funcionando como " & Funcionamento_bueiro
                lblLegenda2_figura.Visible = True

        End Select

    End Sub

#End Region

#Region "Configuração de dataGrid"
    ''' <summary>
    ''' DefaultCellStyle returns the grid's own style object, so changing it changes the grid. Using
    ''' the same colours for selected cells makes a selection look like any other cell.
    ''' </summary>
    Public Sub configuraDataGrid(dataGrid As DataGridView)

        Dim defaultStyle As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        defaultStyle.Font = New Font("Calibri", 11, FontStyle.Regular)
        defaultStyle.ForeColor = Color.Black
        defaultStyle.BackColor = Color.White
        defaultStyle.SelectionBackColor = Color.White 'padrão cinza
        defaultStyle.SelectionForeColor = Color.Black
        ' Setting the local variable to Nothing only drops this reference; the grid keeps the
        ' style.
        defaultStyle = Nothing


        ' Headers use a font one point larger than the cells.
        Dim defaultStyleCol As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        defaultStyleCol.Font = New Font("Calibri", 12, FontStyle.Regular)
        defaultStyleCol = Nothing

    End Sub
#End Region

#Region "Respostas"
#End Region

#Region "Legenda"
#End Region

#Region "Figuras"

#End Region

End Class
