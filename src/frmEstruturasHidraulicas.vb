''' <summary>
''' Lets the user pick a hydraulic structure calculation through option buttons and opens the
''' matching form when OK is pressed. The form works in two levels: the top-level options choose a
''' structure type, and the options inside framED choose a stepped-flow case that applies only when
''' optEscoamentoDegraus is checked. Each CheckedChanged handler sets framED, frameFinal and cmdOk,
''' so the button states follow the last option event raised. cmdOk_Click reads the checked state of
''' the options again and does not rely on which handler ran last.
''' </summary>
Public Class frmEstruturasHidraulicas

    ''' <summary>
    ''' optVertedores and optPontes are disabled for the whole life of the form. The OK button stays
    ''' off until an option handler turns it on.
    ''' </summary>
    Private Sub frmEstruturasHidraulicas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optVertedores.Enabled = False
        optPontes.Enabled = False
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

    Private Sub optBueiros_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBueiros.CheckedChanged
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optBaciasDissipacao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBaciasDissipacao.CheckedChanged
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optBaciasDissipacaoEnro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBaciasDissipacaoEnro.CheckedChanged
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Stepped flow needs a second choice, so framED is opened and OK is turned off until one of
    ''' its options is checked.
    ''' </summary>
    Private Sub optEscoamentoDegraus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEscoamentoDegraus.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so this handler and the four below it
    ''' also run when their option is cleared.
    ''' </summary>
    Private Sub optNF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNF.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optSF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSF.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRE.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optCTD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCTD.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optQS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQS.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' The If blocks are independent. The stepped-flow forms also test optEscoamentoDegraus,
    ''' because an option in framED keeps its checked state after the user moves to another
    ''' top-level structure.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If optBueiros.Checked Then
            frmBueiros.Show()
        End If
        If optBaciasDissipacao.Checked Then
            frmBaciasDissipacao.Show()
        End If
        If optBaciasDissipacaoEnro.Checked Then
            frmBaciasEmEnrocamento.Show()
        End If
        If optNF.Checked And optEscoamentoDegraus.Checked Then
            frmNappeFlow.Show()
        End If
        If optSF.Checked And optEscoamentoDegraus.Checked Then
            frmSkimmingFlow.Show()
        End If
        If optRE.Checked And optEscoamentoDegraus.Checked Then
            frmRegimeEscoamento.Show()
        End If
        If optCTD.Checked And optEscoamentoDegraus.Checked Then
            frmCanaisTrechosDistintos.Show()
        End If
        If optQS.Checked And optEscoamentoDegraus.Checked Then
            frmQuedas.Show()
        End If
    End Sub
End Class
