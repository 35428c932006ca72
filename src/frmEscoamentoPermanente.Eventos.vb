' Sets up and reports one of six problem layouts on this form under one of two formula modes,
' chosen with radio options. Choosing a mode calls rotina2, which unchecks the six problem options
' and disables and blanks the inputs. Choosing a problem stores its number (1 to 6) in the shared
' field W and calls rotina1 to caption the four inputs and the result labels and to re-enable
' entry. The mode is kept in each mode option's CausesValidation property, which the problem
' handlers and cmdcs_Tab1_Click read. Typing in any input filters the key and clears the Hf entry
' and its result. cmdcs_calcularHf_Click multiplies a result label's value by txtcs_Hf and copies
' both into GridRelatorioDados.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents Button1 As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Validates txtcs_Hf, picks the result label that matches W, multiplies the two and writes the
    ''' product to lblcs_Hf3 and to two rows of the report grid. Control flows through labels: 2
    ''' shows the error message, 3 does the calculation and 1 ends the method.
    ''' </summary>
    Private Sub cmdcs_calcularHf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_calcularHf.Click
        ' The Integer 1 converts to True, so Case condição matches a checked option.
        Dim condição As Boolean = 1
        Dim ValorCaso As Object = Nothing
        If IsNothing(txtcs_Hf.Text) Then
            lblcs_Hf3.Text = ""
            SSTabcs.SelectedIndex = 1
            MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
        Else
            Dim x As Object = Trim(txtcs_Hf.Text)
            ' A blank or all-space entry shows the warning and switches to tab index 1, where the
            ' Hf input is.
            If x = "" Then
                lblcs_Hf3.Text = ""
                SSTabcs.SelectedIndex = 1
                MsgBox("Entrada incompleta de dados!", 64, "Aviso!")
            Else
                ' The handler stays active until the method ends. Any later runtime error also
                ' lands at label 2, such as multiplying a result label that still holds the " "
                ' placeholder set by rotina1 or rotina2. A non-positive value such as "0" is sent
                ' there as well.
                On Error GoTo 2
                x = CSng(txtcs_Hf.Text)
                If x <= 0 Then GoTo 2
                GoTo 3
2:              lblcs_Hf3.Text = ""
                SSTabcs.SelectedIndex = 1
                MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
            End If
            ' Reached only after a rejected entry. Label 3 is reached only through GoTo 3, after a
            ' positive parse.
            GoTo 1
3:          Dim Hf As Single = txtcs_Hf.Text
            ' For W 1 to 3, rotina1 receives "Perda de Carga Unitária (m/m)" as the second
            ' unknown, captioned in lblcs_resultados7, so the value is read from
            ' lblcs_resultados77. For 4 to 6 it is the second input, captioned in
            ' lblcs_resultados3, so lblcs_resultados33 is read.
            Select Case W
                Case 1, 2, 3
                    ValorCaso = lblcs_resultados77.Text
                Case 4, 5, 6
                    ValorCaso = lblcs_resultados33.Text
            End Select
            Dim Z As Single = ValorCaso * Hf
            ' Rounding to two decimals is skipped below 1. For example, a value of 0.0125 times Hf
            ' 100 gives 1.25 and is rounded. The same value times Hf 0.32 gives 0.004, which is
            ' kept instead of becoming 0.
            If Z < 1 Then
                lblcs_Hf3.Text = Z
            Else
                lblcs_Hf3.Text = Math.Round(Z, 2)
            End If
            If lblcs_Hf3.Text <> "" Or Not IsNothing(lblcs_Hf3.Text) Then
                ' Reads the Checked state here rather than the CausesValidation flag. Column 0
                ' takes captions and column 1 values. The Universal mode writes rows 15 and 16,
                ' and the other mode writes rows 13 and 14.
                Select Case optcs_FUniversal.Checked
                    Case condição
                        GridRelatorioDados(0, 15).Value = lblcs_Hf1.Text
                        GridRelatorioDados(0, 16).Value = "Perda de Carga"
                        GridRelatorioDados(1, 15).Value = txtcs_Hf.Text
                        GridRelatorioDados(1, 16).Value = lblcs_Hf3.Text
                    Case False
                        GridRelatorioDados(0, 13).Value = lblcs_Hf1.Text
                        GridRelatorioDados(0, 14).Value = "Perda de Carga"
                        GridRelatorioDados(1, 13).Value = txtcs_Hf.Text
                        GridRelatorioDados(1, 14).Value = lblcs_Hf3.Text
                End Select
            End If
        End If
1:  End Sub

    Private Sub cmdcs_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SalvarComo()
    End Sub

    Private Sub cmdcs_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_terminar2.Click
        Me.Close()
    End Sub

    Private Sub frmCondutosSimples_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' cmdOk starts disabled, with 0 converting to False. Every accepted key in an input
        ' disables it again.
        cmdOk.Enabled = 0
    End Sub

    Private Sub cmdcs_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_cancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdcs_relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_relatório.Click
        ' Index 2 is the report tab. Validation warnings switch to index 1 instead.
        SSTabcs.SelectedIndex = 2
    End Sub

    Private Sub cmdcs_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_terminar.Click
        Me.Close()
    End Sub

    Private Sub cmdcs_ajuda_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_ajuda.Click
        frmEscPermanenteAjuda.Show()
    End Sub

    Private Sub cmdcs_Tab1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Tab1.Click
        Dim condição As Boolean = 1
        ' CausesValidation serves as the mode flag, set by the two mode handlers. True shows the
        ' roughness table form, and False shows the coefficient table form.
        Select Case optcs_FUniversal.CausesValidation
            Case condição
                frmEscPermanenteTabAsp.Show()
            Case False
                frmEscPermanenteTabCoefC.Show()
        End Select
    End Sub

    Private Sub cmdcs_Tab2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Tab2.Click
        frmEscPermanenteTabVisC.Show()
    End Sub

    Private Sub optcs_FUniversal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_FUniversal.CheckedChanged
        ' CheckedChanged fires for the option being cleared as well. This guard lets only the
        ' newly checked option act. The Checked lookup on Object is late-bound under Option Strict
        ' Off.
        If eventSender.Checked Then
            optcs_FUniversal.CausesValidation = True
            optcs_HazenWilliams.CausesValidation = False
            ' rotina2 unchecks the problem options, which raises their CheckedChanged events.
            ' Their own guards make those events do nothing. The user must then pick a problem
            ' again.
            rotina2()
            lblcs_resultados11.Text = "Universal"
        End If
    End Sub

    Private Sub optcs_HazenWilliams_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_HazenWilliams.CheckedChanged
        If eventSender.Checked Then
            optcs_HazenWilliams.CausesValidation = True
            optcs_FUniversal.CausesValidation = False
            rotina2()
            lblcs_resultados11.Text = "Hazen-Williams"
        End If
    End Sub

    Private Sub optcs_vpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vpcu.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' W is set before rotina1 so that cmdcs_calcularHf_Click finds the current problem
            ' number. In Hazen-Williams mode, " " is passed as the fourth input and third unknown,
            ' which leaves those slots blank.
            W = 1
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Vazão (m³/s)", "Diâmetro (m)", "Coeficiente C", " ", "Velocidade (m/s)", "Perda de Carga Unitária (m/m)", " ")
                Case condição
                    rotina1("Vazão (m³/s)", "Diâmetro (m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_dpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_dpcu.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' Problem 2 swaps velocity in as the second input, and diameter becomes the first
            ' unknown.
            W = 2
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Vazão (m³/s)", "Velocidade (m/s)", "Coeficiente C", " ", "Diâmetro (m)", "Perda de Carga Unitária (m/m)", " ")
                Case condição
                    rotina1("Vazão (m³/s)", "Velocidade (m/s)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vzpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vzpcu.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' Problem 3 is the last layout whose unit loss is an unknown, read from
            ' lblcs_resultados77.
            W = 3
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Diâmetro (m)", "Velocidade (m/s)", "Coeficiente C", " ", "Vazão (m³/s)", "Perda de Carga Unitária (m/m)", " ")
                Case condição
                    rotina1("Diâmetro (m)", "Velocidade (m/s)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vzv_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vzv.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' From 4 on, unit loss is the second input, so cmdcs_calcularHf_Click reads
            ' lblcs_resultados33.
            W = 4
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Vazão (m³/s)", "Velocidade (m/s)", " ")
                Case condição
                    rotina1("Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Vazão (m³/s)", "Velocidade (m/s)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_diâmetroV_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_diâmetroV.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' Same shape as problem 4, with flow rate as the first input instead of diameter.
            W = 5
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Diâmetro (m)", "Velocidade (m/s)", " ")
                Case condição
                    rotina1("Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Velocidade (m/s)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vazãoD_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vazãoD.CheckedChanged
        Dim condição As Boolean = 1
        If eventSender.Checked Then
            ' In Universal mode, the two unknown captions are passed in the opposite order to the
            ' Hazen-Williams call just above.
            W = 6
            Select Case optcs_FUniversal.CausesValidation
                Case False
                    rotina1("Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Vazão (m³/s)", "Diâmetro (m)", " ")
                Case condição
                    rotina1("Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Vazão (m³/s)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub txtcs_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável1.KeyPress
        ' A typed period becomes a comma, so only one decimal separator character appears in the
        ' text.
        If eventArgs.KeyChar = Chr(46) Then
            eventArgs.KeyChar = Chr(44)
        End If
        ' InStr searches the whole current text, so a comma is refused once any comma is present.
        ' Assigning Chr(0) replaces the typed character.
        If eventArgs.KeyChar = Chr(44) And InStr(txtcs_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Digits 0 to 9, backspace and the comma pass unchanged, and every other key is
            ' replaced with Chr(0).
            If eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57) Then
                If eventArgs.KeyChar <> Chr(8) Then
                    If eventArgs.KeyChar <> Chr(44) Then
                        eventArgs.KeyChar = Chr(0)
                    End If
                End If
            End If
            ' This reset runs for every key that reaches this branch, including keys just
            ' replaced. It clears the Hf entry and its product so they can't belong to older
            ' inputs.
            cmdOk.Enabled = 0
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same period-to-comma conversion, key filter and reset as txtcs_variável1_KeyPress, applied
    ''' to the second input.
    ''' </summary>
    Private Sub txtcs_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável2.KeyPress
        If eventArgs.KeyChar = Chr(46) Then
            eventArgs.KeyChar = Chr(44)
        End If
        If eventArgs.KeyChar = Chr(44) And InStr(txtcs_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57) Then
                If eventArgs.KeyChar <> Chr(8) Then
                    If eventArgs.KeyChar <> Chr(44) Then
                        eventArgs.KeyChar = Chr(0)
                    End If
                End If
            End If
            cmdOk.Enabled = 0
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset, for the third input.
    ''' </summary>
    Private Sub txtcs_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável3.KeyPress
        If eventArgs.KeyChar = Chr(46) Then
            eventArgs.KeyChar = Chr(44)
        End If
        If eventArgs.KeyChar = Chr(44) And InStr(txtcs_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57) Then
                If eventArgs.KeyChar <> Chr(8) Then
                    If eventArgs.KeyChar <> Chr(44) Then
                        eventArgs.KeyChar = Chr(0)
                    End If
                End If
            End If
            cmdOk.Enabled = 0
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset, for the fourth input. Under Hazen-Williams, this input's caption is "
    ''' ".
    ''' </summary>
    Private Sub txtcs_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável4.KeyPress
        If eventArgs.KeyChar = Chr(46) Then
            eventArgs.KeyChar = Chr(44)
        End If
        If eventArgs.KeyChar = Chr(44) And InStr(txtcs_variável4.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57) Then
                If eventArgs.KeyChar <> Chr(8) Then
                    If eventArgs.KeyChar <> Chr(44) Then
                        eventArgs.KeyChar = Chr(0)
                    End If
                End If
            End If
            cmdOk.Enabled = 0
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Applies a problem layout. It restores plain labels, enables the inputs and table buttons,
    ''' and clears the inputs. The four input captions go to lblcs_variável1 to 4 and to
    ''' lblcs_resultados2 to 5, and the three unknown captions go to lblcs_resultados6 to 8. The
    ''' ByRef parameters are only read.
    ''' </summary>
    Public Sub rotina1(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Incógnita1 As String, ByRef Incógnita2 As String, ByRef Incógnita3 As String)
        lblcs_variável1.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável2.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável3.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável4.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável1.BackColor = System.Drawing.Color.Transparent
        lblcs_variável2.BackColor = System.Drawing.Color.Transparent
        lblcs_variável3.BackColor = System.Drawing.Color.Transparent
        lblcs_variável4.BackColor = System.Drawing.Color.Transparent
        ' These undo the disabling done by rotina2.
        txtcs_variável1.Enabled = True
        txtcs_variável2.Enabled = True
        txtcs_variável3.Enabled = True
        txtcs_variável4.Enabled = True
        cmdcs_Tab1.Enabled = True
        cmdcs_Tab2.Enabled = True
        txtcs_variável1.Focus()
        txtcs_variável1.Text = Nothing
        txtcs_variável2.Text = Nothing
        txtcs_variável3.Text = Nothing
        txtcs_variável4.Text = Nothing
        lblcs_variável1.Text = Variável1
        lblcs_variável2.Text = variável2
        lblcs_variável3.Text = Variável3
        lblcs_variável4.Text = Variável4
        lblcs_resultados2.Text = Variável1
        lblcs_resultados3.Text = variável2
        lblcs_resultados4.Text = Variável3
        lblcs_resultados5.Text = Variável4
        lblcs_resultados6.Text = Incógnita1
        lblcs_resultados7.Text = Incógnita2
        lblcs_resultados8.Text = Incógnita3
        ' Result values reset to " ". Until new values are written, cmdcs_calcularHf_Click cannot
        ' convert them and shows the incompatible-data message.
        lblcs_resultados22.Text = " "
        lblcs_resultados33.Text = " "
        lblcs_resultados44.Text = " "
        lblcs_resultados55.Text = " "
        lblcs_resultados66.Text = " "
        lblcs_resultados77.Text = " "
        lblcs_resultados88.Text = " "
        rotina3()
    End Sub
    ''' <summary>
    ''' Returns the form to the state before a problem is chosen. The problem options are enabled
    ''' but all unchecked, and the inputs and table buttons are disabled. Labels get a 3D border,
    ''' and every caption and result is blanked with " ". W is not changed here.
    ''' </summary>
    Public Sub rotina2()
        cmdcs_ajuda.Enabled = True
        optcs_vpcu.Enabled = True
        optcs_dpcu.Enabled = True
        optcs_vzpcu.Enabled = True
        optcs_vzv.Enabled = True
        optcs_diâmetroV.Enabled = True
        optcs_vazãoD.Enabled = True
        ' Setting each option to False raises its CheckedChanged event. Each handler's Checked
        ' guard skips the work, so neither W nor the captions change.
        optcs_vpcu.Checked = False
        optcs_dpcu.Checked = False
        optcs_vzpcu.Checked = False
        optcs_vzv.Checked = False
        optcs_diâmetroV.Checked = False
        optcs_vazãoD.Checked = False
        txtcs_variável1.Text = " "
        txtcs_variável2.Text = " "
        txtcs_variável3.Text = " "
        txtcs_variável4.Text = " "
        ' The inputs stay disabled until a problem handler calls rotina1.
        txtcs_variável1.Enabled = False
        txtcs_variável2.Enabled = False
        txtcs_variável3.Enabled = False
        txtcs_variável4.Enabled = False
        cmdcs_Tab1.Enabled = False
        cmdcs_Tab2.Enabled = False
        ' Fixed3D marks empty slots, and rotina1 sets the border back to None when it fills in
        ' captions.
        lblcs_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável1.Text = " "
        lblcs_variável2.Text = " "
        lblcs_variável3.Text = " "
        lblcs_variável4.Text = " "
        lblcs_resultados2.Text = " "
        lblcs_resultados3.Text = " "
        lblcs_resultados4.Text = " "
        lblcs_resultados5.Text = " "
        lblcs_resultados6.Text = " "
        lblcs_resultados7.Text = " "
        lblcs_resultados8.Text = " "
        lblcs_resultados22.Text = " "
        lblcs_resultados33.Text = " "
        lblcs_resultados44.Text = " "
        lblcs_resultados55.Text = " "
        lblcs_resultados66.Text = " "
        lblcs_resultados77.Text = " "
        lblcs_resultados88.Text = " "
        rotina3()
    End Sub

End Class
