' Sets up an open-channel calculation form for regular sections (rectangular, trapezoidal,
' triangular and circular) whose captions cover discharge, depth, slope and Manning's coefficient.
' Picking a section runs Interface1 to wipe the inputs and results, stores a code from 1 to 4 in K
' and passes up to ten result captions to Interface4. Picking what to solve for (depth, discharge
' or Manning's coefficient) stores 1, 2 or 3 in W, calls Interface2 and sends Interface3 five
' input captions chosen by K. For the circular code, the Y/D check box state also picks the
' captions. The section must be picked first, because the solve-for handlers branch on the K value
' set there. The remaining buttons close the form, open a Manning table form or switch tabs on
' SSTabcn_sr.
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Button1 As System.Windows.Forms.Button
#End Region

	''' <summary>
	''' Has no Handles clause, so it runs only if something wires it to an event; all it does is
	''' call SalvarComo.
	''' </summary>
	Private Sub cmdsr_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SalvarComo()
	End Sub
	
	''' <summary>
	''' The OK button starts disabled, and every section handler below disables it again, so it
	''' stays off until other code turns it on.
	''' </summary>
	Private Sub frmcn_sr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        cmdOk.Enabled = False
	End Sub
	
	''' <summary>
	''' The cancel button and the three "terminar" buttons below all just close the form.
	''' </summary>
	Private Sub cmdsr_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_cancelar.Click
        Close()
	End Sub
	
	''' <summary>
	''' The caption string is stored in Esc_Livres.Form before Show, so the value is already in
	''' place when the default instance of frmSecoesRegularesTabM opens.
	''' </summary>
	Private Sub cmdsr_TabManning_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TabManning.Click
		Esc_Livres.Form = "Uniforme - Seções regulares"
        My.Forms.frmSecoesRegularesTabM.Show()
	End Sub

    Private Sub cmdsr_terminar1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar1.Click
        Close()
    End Sub
	
    Private Sub cmdsr_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar2.Click
        Close()
    End Sub
    Private Sub cmdsr_terminar3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar3.Click
		Close()
    End Sub
	
    ''' <summary>
    ''' Chooses the tab to show next from the value the section handlers stored in K.
    ''' </summary>
    Private Sub cmdsr_Qp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Qp.Click
		' Only the circular handler stores 4 in K. For that case the view returns to tab index 1
		' and a notice says the program gives no design quantities for the circular section,
		' instead of moving on to tab index 2.
		If K = 4 Then
            SSTabcn_sr.SelectedIndex = 1
			MessageBox.Show("O programa não fornece os quantitativos de projeto para a seção circular!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Exit Sub
		Else
            SSTabcn_sr.SelectedIndex = 2
		End If
	End Sub
	
    ''' <summary>
    ''' Both report buttons open the same tab, index 3.
    ''' </summary>
    Private Sub cmdsr_Relatório1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Relatório1.Click
        SSTabcn_sr.SelectedIndex = 3
    End Sub
	
    Private Sub cmdsr_Relatório2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Relatório2.Click
        SSTabcn_sr.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the option being cleared and for the one being set. The
    ''' Checked guard makes only the newly selected section react, so the reset runs once per
    ''' switch.
    ''' </summary>
    Private Sub optsr_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_circular.CheckedChanged
        If eventSender.Checked Then
            ' Interface1 runs before K is assigned, but it tests optsr_circular.Checked rather
            ' than K. The Y/D check box is therefore already correct for the new section.
            Interface1()
            K = 4
            ' Interface4 always receives ten captions. Sections with fewer results pad the tail
            ' with empty strings: the circular list has nine real entries plus one "".
            Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Diâmetro (m)", "Número de Froude", "Profundidade do fluxo (m)", "Relação Y/D", "Vazão (m³/s)", "Velocidade (m/s)", "")
            ' Stopping the timer and zeroing the progress bar discards progress from a run on the
            ' previous section, so a section switch always starts from an idle state.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    Private Sub optsr_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_retangular.CheckedChanged
        If eventSender.Checked Then
            Interface1()
            ' The codes are 1 rectangular, 2 trapezoidal, 3 triangular and 4 circular. The Select
            ' Case blocks in the solve-for handlers depend on these exact values.
            K = 1
            Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Largura superficial (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)", "", "")
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub optsr_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_trapezoidal.CheckedChanged
        If eventSender.Checked Then
            Interface1()
            K = 2
            ' The trapezoidal list is the only one that fills all ten caption slots. Its order
            ' differs from the others because it adds side slope and bottom width.
            Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", "Largura superior (m)", "Largura do fundo (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)")
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub optsr_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_triangular.CheckedChanged
        If eventSender.Checked Then
            Interface1()
            K = 3
            Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", "Largura superior (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)", "")
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Returns the form to its just-chosen-section state. W and Qp go to 0, the three solve-for
    ''' options are enabled and unchecked, and the five input boxes are emptied and locked. Their
    ''' labels and every result label are blanked.
    ''' </summary>
    Sub Interface1()
        Dim Retorno = True
        W = 0 : Qp = 0

        optsr_Profundidade.Enabled = True : optsr_Vazao.Enabled = True : optsr_CManning.Enabled = True : optsr_declividade.Enabled = True
        ' Unchecking the solve-for options here means the user must click one again. Doing so
        ' fires its CheckedChanged handler, which enables the right inputs for the new section.
        optsr_Profundidade.Checked = False : optsr_Vazao.Checked = False : optsr_CManning.Checked = False : optsr_declividade.Checked = False

        ' The Select tests the Boolean against False and then against Retorno, which is True, so
        ' it works as an if/else. Only the circular section enables the Y/D check box, and it is
        ' left unchecked in both branches.
        Select Case optsr_circular.Checked
            Case Is = False
                chksr_relYD.Enabled = False : chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked
            Case Retorno
                chksr_relYD.Enabled = True : chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked
        End Select

        txtsr_variável1.Enabled = False : txtsr_variável2.Enabled = False : txtsr_variável3.Enabled = False : txtsr_variável4.Enabled = False : txtsr_variável5.Enabled = False
        txtsr_variável1.Text = Nothing : txtsr_variável2.Text = Nothing : txtsr_variável3.Text = Nothing : txtsr_variável4.Text = Nothing : txtsr_variável5.Text = Nothing

        ' Labels get a single space rather than an empty string. The Fixed3D border on the next
        ' line keeps the five input label frames visible while they are blank.
        lblsr_variável1.Text = " " : lblsr_variável2.Text = " " : lblsr_variável3.Text = " " : lblsr_variável4.Text = " " : lblsr_variável5.Text = " "
        lblsr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D : lblsr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D : lblsr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D : lblsr_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D : lblsr_variável5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D


        lblsr_resultados1.Text = " " : lblsr_resultados2.Text = " " : lblsr_resultados3.Text = " " : lblsr_resultados4.Text = " " : lblsr_resultados5.Text = " " : lblsr_resultados6.Text = " " : lblsr_resultados7.Text = " " : lblsr_resultados8.Text = " " : lblsr_resultados9.Text = " " : lblsr_resultadosx1.Text = " "
        ' The Manning table button stays disabled after a reset. Nothing in these handlers enables
        ' it again.
        cmdsr_TabManning.Enabled = False

        ' These clear the freeboard input and the four extra result labels, so no numbers from the
        ' previous section stay on screen.
        txtsr_bordalivre.Text = ""
        lblsr_profF_resultados.Text = "" : lblsr_ASup_resultados.Text = "" : lblsr_ARev_resultados.Text = "" : lblsr_Vcorte_resultados.Text = ""
    End Sub

    ''' <summary>
    ''' Solve-for-depth handler. It sets W to 1, calls Interface2, then sends five input captions
    ''' that depend on the section code in K. If K holds anything other than 1 to 4, no case matches
    ''' and only W and Interface2 take effect.
    ''' </summary>
    Private Sub optsr_Profundidade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_Profundidade.CheckedChanged
        If eventSender.Checked Then

            W = 1
            Interface2()

            Select Case K
                Case Is = 1 'seção retangular
                    ' Unused slots are passed as a single space, matching the blank label text
                    ' used by Interface1. For example, the rectangular case needs four inputs, so
                    ' the fifth caption is " ".
                    Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Largura (m)", " ")

                    ' Focus moves to the first input box so typing can begin at once. Clearing the
                    ' back colour of all five labels then happens the same way in every case.
                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 2
                    Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v)")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 3
                    Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 4

                    ' When solving for depth in a circular section, the Y/D option is unchecked
                    ' and locked, so the diameter must be entered directly as the second input.
                    chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked : chksr_relYD.Enabled = False

                    Interface3("Vazão (m³/s)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Solve-for-discharge handler. It has the same structure as the depth handler, with W set to 2
    ''' and depth placed first in the captions.
    ''' </summary>
    Private Sub optsr_Vazao_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_Vazao.CheckedChanged
        If eventSender.Checked Then

            W = 2
            Interface2()

            Select Case K
                Case Is = 1
                    Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Largura (m)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 2
                    Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v)")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 3

                    Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 4
                    ' For the circular case the captions depend on the Y/D box. Only Checked and
                    ' Unchecked are handled; an Indeterminate state matches neither, so no
                    ' captions are sent.
                    Select Case chksr_relYD.CheckState
                        Case Is = System.Windows.Forms.CheckState.Checked
                            ' The five boxes are cleared only in the Checked branch, because the
                            ' second input changes meaning from diameter to maximum Y/D. A value
                            ' typed as a diameter must not be read as a ratio.
                            txtsr_variável1.Text = Nothing : txtsr_variável2.Text = Nothing : txtsr_variável3.Text = Nothing : txtsr_variável4.Text = Nothing : txtsr_variável5.Text = Nothing
                            ' Compared with the unchecked list below, only the second caption
                            ' differs: "Relação máxima Y/D" takes the place of "Diâmetro (m)". The
                            ' other three positions stay the same.
                            Interface3("Profundidade (m)", "Relação máxima Y/D", "Coeficiente de Manning", "Declividade (m/m)", " ")

                            txtsr_variável1.Focus()

                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                        Case Is = System.Windows.Forms.CheckState.Unchecked
                            Interface3("Profundidade (m)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")

                            txtsr_variável1.Focus()

                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Solve-for-Manning handler. It sets W to 3, and in place of the Manning coefficient the
    ''' captions ask for depth as the second input, or the third for a circular section.
    ''' </summary>
    Private Sub optsr_CManning_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_CManning.CheckedChanged
        If eventSender.Checked Then

            W = 3
            Interface2()

            Select Case K
                Case Is = 1
                    Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Largura (m)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 2
                    ' The trapezoidal fifth caption has a trailing space that the other handlers
                    ' do not have, so the label text differs slightly between solve-for modes.
                    Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v) ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 3
                    Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")

                    txtsr_variável1.Focus()

                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                Case Is = 4
                    ' The same Y/D split as in the discharge handler. A checked box clears the
                    ' inputs and asks for the maximum Y/D ratio second; an unchecked box asks for
                    ' the diameter second.
                    Select Case chksr_relYD.CheckState
                        Case Is = System.Windows.Forms.CheckState.Checked
                            txtsr_variável1.Text = Nothing : txtsr_variável2.Text = Nothing : txtsr_variável3.Text = Nothing : txtsr_variável4.Text = Nothing : txtsr_variável5.Text = Nothing
                            Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Profundidade (m)", "Declividade (m/m)", " ")

                            txtsr_variável1.Focus()

                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                        ' In the unchecked branch the inputs are not cleared. Values already typed
                        ' stay in place, and their position order matches what they meant before:
                        ' discharge, diameter, depth, slope.
                        Case Is = System.Windows.Forms.CheckState.Unchecked
                            Interface3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade (m)", "Declividade (m/m)", " ")

                            txtsr_variável1.Focus()

                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                    End Select
            End Select
        End If
    End Sub

End Class
