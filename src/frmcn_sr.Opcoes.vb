' Rebuilds the input side of the frmcn_sr form when the declividade option is chosen or the
' maximum Y/D checkbox is toggled. Both handlers follow the same path: they reset state (Qp, the
' five input boxes, the free board and the result labels), pick five captions from the shared K
' and W values and the checkbox state, and pass them in display order to Interface3. Interface3
' copies them onto lblsr_variável1 through lblsr_variável5. Interface2 does the common reset,
' enables the Y/D checkbox only for the circular option, and places or hides the Manning table
' button from K and W, so W must be set before it runs. A caption of one space marks an unused
' fifth input; empty captions appear only when W is 0.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the option is checked and when it is unchecked, but only the checked transition
    ''' does work. It sets W to 4, lets Interface2 clear the inputs and position cmdsr_TabManning
    ''' for W = 4, then chooses captions from K (and, for K = 4, from the Y/D checkbox). If K is not
    ''' 1 to 4 the labels keep their previous text.
    ''' </summary>
    Private Sub optsr_declividade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_declividade.CheckedChanged
        ' eventSender is typed Object, so Checked is resolved by late binding at run time; this
        ' needs Option Strict Off and a sender that has a Checked property.
        If eventSender.Checked Then
            ' Must be assigned before Interface2, which reads W to place the Manning table button;
            ' with W = 4 the button lands 400 twips lower than for W = 1 or 2.
            W = 4 'numero de variáveis dadas no problema

            Interface2()
            ' Each branch that calls Interface3 assigns all five of these first.
            Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
            Select Case K
                Case 1
                    Variável1 = "Vazão (m³/s)"
                    variável2 = "Profundidade (m)"
                    Variável3 = "Coeficiente de Manning"
                    Variável4 = "Largura (m)"
                    Variável5 = " "
                    ' Captions are passed in the order they should appear; the fifth is a single
                    ' space because this case needs only four inputs.
                    Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = Drawing.Color.Transparent
                    lblsr_variável2.BackColor = Drawing.Color.Transparent
                    lblsr_variável3.BackColor = Drawing.Color.Transparent
                    lblsr_variável4.BackColor = Drawing.Color.Transparent
                    lblsr_variável5.BackColor = Drawing.Color.Transparent

                Case 2
                    Variável5 = "Vazão (m³/s)"
                    Variável4 = "Profundidade (m)"
                    Variável3 = "Coeficiente de Manning"
                    variável2 = "Largura inferior (m)"
                    Variável1 = "Inclinação lateral (h/v) "
                    ' The argument order, not the variable names, decides placement: Variável5
                    ' (Vazão) goes to lblsr_variável1 and Variável1 (Inclinação lateral) to
                    ' lblsr_variável5, so this case fills all five labels.
                    Interface3(Variável5, Variável4, Variável3, variável2, Variável1)
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = Drawing.Color.Transparent
                    lblsr_variável2.BackColor = Drawing.Color.Transparent
                    lblsr_variável3.BackColor = Drawing.Color.Transparent
                    lblsr_variável4.BackColor = Drawing.Color.Transparent
                    lblsr_variável5.BackColor = Drawing.Color.Transparent

                Case 3
                    Variável1 = "Vazão (m³/s)"
                    variável2 = "Profundidade (m)"
                    Variável3 = "Coeficiente de Manning"
                    Variável4 = "Inclinação lateral (h/v)"
                    Variável5 = " "
                    ' Same layout as K = 1, but with Inclinação lateral in the fourth slot instead
                    ' of Largura.
                    Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = Drawing.Color.Transparent
                    lblsr_variável2.BackColor = Drawing.Color.Transparent
                    lblsr_variável3.BackColor = Drawing.Color.Transparent
                    lblsr_variável4.BackColor = Drawing.Color.Transparent
                    lblsr_variável5.BackColor = Drawing.Color.Transparent

                Case 4
                    ' Only Checked and Unchecked are handled; in the Indeterminate state the
                    ' captions stay as they were.
                    Select Case chksr_relYD.CheckState
                        Case System.Windows.Forms.CheckState.Checked 'profundidade
                            'limpa os campos do cálculo anterior
                            txtsr_variável1.Text = vbNullString
                            txtsr_variável2.Text = vbNullString
                            txtsr_variável3.Text = vbNullString
                            txtsr_variável4.Text = vbNullString
                            txtsr_variável5.Text = vbNullString

                            Variável1 = "Vazão (m³/s)"
                            Variável4 = "Relação máxima Y/D"
                            variável2 = "Profundidade (m)"
                            Variável3 = "Coeficiente de Manning"
                            Variável5 = " "
                            ' The arguments go Variável1, Variável4, variável2, Variável3,
                            ' Variável5, so the labels read Vazão, Relação máxima Y/D,
                            ' Profundidade, Coeficiente de Manning and a blank.
                            Interface3(Variável1, Variável4, variável2, Variável3, Variável5)
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = Drawing.Color.Transparent
                            lblsr_variável2.BackColor = Drawing.Color.Transparent
                            lblsr_variável3.BackColor = Drawing.Color.Transparent
                            lblsr_variável4.BackColor = Drawing.Color.Transparent
                            lblsr_variável5.BackColor = Drawing.Color.Transparent
                        Case System.Windows.Forms.CheckState.Unchecked
                            ' Without the Y/D option the diameter is asked for directly in the
                            ' second slot.
                            Variável1 = "Vazão (m³/s)"
                            variável2 = "Diâmetro (m)"
                            Variável3 = "Profundidade (m)"
                            Variável4 = "Coeficiente de Manning"
                            Variável5 = " "
                            Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = Drawing.Color.Transparent
                            lblsr_variável2.BackColor = Drawing.Color.Transparent
                            lblsr_variável3.BackColor = Drawing.Color.Transparent
                            lblsr_variável4.BackColor = Drawing.Color.Transparent
                            lblsr_variável5.BackColor = Drawing.Color.Transparent
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Resets Qp and every input and result field, then rebuilds the captions for the current W
    ''' under the new checkbox state. The caption sets here are for the circular section (Diâmetro
    ''' or Relação máxima Y/D), and K is not read; Interface2 enables the checkbox only while
    ''' optsr_circular is checked. Interface2 is not called here, so the inputs' enabled state and
    ''' the Manning button's position stay as last set.
    ''' </summary>
    Private Sub chksr_relYD_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chksr_relYD.CheckStateChanged
        Qp = 0 'define o cálculo do parâmetro quando se usa a relação Y/D
        txtsr_variável1.Text = vbNullString 'limpa os campos do cálculo anterior
        txtsr_variável2.Text = vbNullString
        txtsr_variável3.Text = vbNullString
        txtsr_variável4.Text = vbNullString
        txtsr_variável5.Text = vbNullString

        txtsr_bordalivre.Text = "" 'limpa a borda livre quando troca o parâmetro
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
        ' Indeterminate is not handled, so in that state only the clearing above takes effect.
        Select Case chksr_relYD.CheckState
            Case System.Windows.Forms.CheckState.Checked
                Select Case W
                    Case 0 'se nada for selecionado
                        ' Each Case is its own block scope, which is why the five locals are
                        ' declared again in every branch.
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável1 = ""
                        variável2 = ""
                        Variável3 = ""
                        Variável4 = ""
                        Variável5 = ""
                        ' With W = 0 all five captions are emptied rather than set to a single
                        ' space.
                        Interface3(Variável1, variável2, Variável3, Variável4, Variável5)

                    Case 1 'vazão
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável5 = "Vazão (m³/s)"
                        Variável4 = "Relação máxima Y/D"
                        Variável3 = "Coeficiente de Manning"
                        variável2 = "Declividade (m/m)"
                        Variável1 = " "
                        ' Passed in reverse variable order, so the labels read Vazão, Relação
                        ' máxima Y/D, Coeficiente de Manning, Declividade and a blank;
                        ' Profundidade is the quantity left out.
                        Interface3(Variável5, Variável4, Variável3, variável2, Variável1)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 2 'profundidade
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável1 = "Profundidade (m)"
                        variável2 = "Relação máxima Y/D"
                        Variável3 = "Coeficiente de Manning"
                        Variável4 = "Declividade (m/m)"
                        Variável5 = " "
                        ' For W = 2 Vazão is the quantity left off the list.
                        Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 3 'coeficiente de Manning
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável5 = "Vazão (m³/s)"
                        Variável4 = "Relação máxima Y/D"
                        variável2 = "Profundidade (m)"
                        Variável3 = "Declividade (m/m)"
                        Variável1 = " "
                        ' The arguments go Variável5, Variável4, variável2, Variável3, Variável1,
                        ' giving Vazão, Relação máxima Y/D, Profundidade, Declividade and a blank;
                        ' the Manning coefficient is omitted.
                        Interface3(Variável5, Variável4, variável2, Variável3, Variável1)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 4
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável1 = "Vazão (m³/s)"
                        variável2 = "Relação máxima Y/D"
                        Variável3 = "Profundidade (m)"
                        Variável4 = "Coeficiente de Manning"
                        Variável5 = " "
                        ' For W = 4 Declividade is omitted; this is the same caption set
                        ' optsr_declividade_CheckedChanged shows for K = 4 with the checkbox
                        ' checked.
                        Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent
                End Select
            ' The unchecked branches swap Relação máxima Y/D for Diâmetro (m) and otherwise omit
            ' the same quantity for each W as the checked branches.
            Case System.Windows.Forms.CheckState.Unchecked
                Select Case W
                    Case 0 'se nada for selecionado
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável5 = ""
                        Variável4 = ""
                        Variável3 = ""
                        variável2 = ""
                        Variável1 = ""
                        Interface3(Variável5, Variável4, Variável3, variável2, Variável1)

                    Case 1 'vazão
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável1 = "Vazão (m³/s)"
                        variável2 = "Diâmetro (m)"
                        Variável3 = "Coeficiente de Manning"
                        Variável4 = "Declividade (m/m)"
                        Variável5 = " "
                        Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 2 'diâmetro
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável5 = "Profundidade (m)"
                        Variável4 = "Diâmetro (m)"
                        Variável3 = "Coeficiente de Manning"
                        variável2 = "Declividade (m/m)"
                        Variável1 = " "
                        Interface3(Variável5, Variável4, Variável3, variável2, Variável1)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 3
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável1 = "Vazão (m³/s)"
                        variável2 = "Diâmetro (m)"
                        Variável3 = "Profundidade (m)"
                        Variável4 = "Declividade (m/m)"
                        Variável5 = " "
                        Interface3(Variável1, variável2, Variável3, Variável4, Variável5)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent

                    Case 4
                        Dim Variável1, variável2, Variável3, Variável4, Variável5 As String
                        Variável5 = "Vazão (m³/s)"
                        Variável4 = "Diâmetro (m)"
                        Variável3 = "Profundidade (m)"
                        variável2 = "Coeficiente de Manning"
                        Variável1 = " "
                        ' Same captions as the unchecked K = 4 set in
                        ' optsr_declividade_CheckedChanged, so toggling the box while W = 4
                        ' returns to that layout.
                        Interface3(Variável5, Variável4, Variável3, variável2, Variável1)
                        txtsr_variável1.Focus()
                        lblsr_variável1.BackColor = Drawing.Color.Transparent
                        lblsr_variável2.BackColor = Drawing.Color.Transparent
                        lblsr_variável3.BackColor = Drawing.Color.Transparent
                        lblsr_variável4.BackColor = Drawing.Color.Transparent
                        lblsr_variável5.BackColor = Drawing.Color.Transparent
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Common reset run before captions are chosen: it sets Qp to 0, enables and empties all five
    ''' inputs, clears the free board and result labels, removes the label borders, and places
    ''' cmdsr_TabManning from K and W. Callers must set K and W first, because both are read here.
    ''' </summary>
    Public Sub Interface2()

        ' This local True is used only as the second Case value below, so the checkbox is enabled
        ' exactly when optsr_circular.Checked is True.
        Dim ACircular As Boolean = True 'variável que representa a seção circular
        Qp = 0 'define o cálculo do parâmetro quando se usa a relação Y/D
        ' Every input box is re-enabled, including the fifth, even when the chosen captions leave
        ' it blank with a single space.
        txtsr_variável1.Enabled = True 'ativa as entradas de dados
        txtsr_variável2.Enabled = True
        txtsr_variável3.Enabled = True
        txtsr_variável4.Enabled = True
        txtsr_variável5.Enabled = True

        txtsr_variável1.Text = vbNullString 'limpa os campos do cálculo anterior
        txtsr_variável2.Text = vbNullString
        txtsr_variável3.Text = vbNullString
        txtsr_variável4.Text = vbNullString
        txtsr_variável5.Text = vbNullString
        txtsr_bordalivre.Text = "" 'limpa a borda livre quando troca o parâmetro
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
        Select Case optsr_circular.Checked  'desativa o Checkbox caso a seção seja retangular, triangular ou trapezoidal
            Case False
                chksr_relYD.Enabled = False
            Case ACircular
                chksr_relYD.Enabled = True
        End Select

        'desenha as linhas de saida
        'linhas de saída para Checkbox e Labels
        lblsr_variável1.BorderStyle = Windows.Forms.BorderStyle.None
        lblsr_variável2.BorderStyle = Windows.Forms.BorderStyle.None
        lblsr_variável3.BorderStyle = Windows.Forms.BorderStyle.None
        lblsr_variável4.BorderStyle = Windows.Forms.BorderStyle.None
        lblsr_variável5.BorderStyle = Windows.Forms.BorderStyle.None

        ' The table button is always enabled here. Whether it shows depends on W: it is hidden for
        ' W = 3, whose captions in chksr_relYD_CheckStateChanged omit the Manning coefficient.
        cmdsr_TabManning.Enabled = True
        ' If K is outside 1 to 4, the button's Visible and Top are left as they were; for a known
        ' K with W = 0 it is made visible but not moved.
        Select Case K
            Case 1, 3 'se seção for retangular ou trapezoidal
                cmdsr_TabManning.Visible = True
                Select Case W 'alinha ao comando das seções retangulares
                    Case 1 'se vazão for dada
                        ' TwipsToPixelsY converts using the screen's vertical DPI; at 96 DPI (15
                        ' twips per pixel) 1050 twips become 70 pixels.
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1050)
                    Case 2 'se profundidade for dada
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1050)
                    Case 3 'se o coeficiente de Manning for dado
                        cmdsr_TabManning.Visible = False
                    Case 4 'se a declividade for dada
                        ' Each K has two rows, one for W = 1 or 2 and one for W = 4, 400 twips
                        ' apart: 1050 and 1450 here, 850 and 1250 for K = 2, 1450 and 1850 for K =
                        ' 4.
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
                End Select
            Case 2 'se seção for triangular
                cmdsr_TabManning.Visible = True
                Select Case W 'alinha ao comando das seções retangulares
                    Case 1 'se vazão for dada
                        ' The base row for K = 2 is 200 twips higher than for K = 1 and 3.
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
                    Case 2 'se profundidade for dada
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
                    Case 3 'se o coeficiente de Manning for dado
                        cmdsr_TabManning.Visible = False
                    Case 4 'se a declividade for dada
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1250)
                End Select
            Case 4 'se seção for circular
                cmdsr_TabManning.Visible = True
                Select Case W 'alinha ao comando das seções retangulares
                    Case 1 'se vazão for dada
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
                    Case 2 'se profundidade for dada
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
                    Case 3 'se o coeficiente de Manning for dado
                        cmdsr_TabManning.Visible = False
                    Case 4 'se a declividade for dada
                        ' At 96 DPI, 1850 twips is about 123 pixels, the lowest position this
                        ' method uses.
                        cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1850)
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Copies the five captions onto the labels by position, from the first argument to
    ''' lblsr_variável1 through the fifth to lblsr_variável5. The parameters are ByRef but only
    ''' read, so callers' variables are unchanged; each caller passes the captions in the order it
    ''' wants them displayed.
    ''' </summary>
    Public Sub Interface3(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String)
        lblsr_variável1.Text = Variável1
        lblsr_variável2.Text = variável2
        lblsr_variável3.Text = Variável3
        lblsr_variável4.Text = Variável4
        lblsr_variável5.Text = Variável5
    End Sub
End Class
