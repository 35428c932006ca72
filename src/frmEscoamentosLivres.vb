''' <summary>
''' A selection form whose radio-button options enable or disable groups of further options (the
''' frame controls) and the OK button; OK then opens each form whose options are left checked. Every
''' CheckedChanged handler rewrites the whole Enabled state at once rather than adjusting it, so
''' what is usable depends on the handler that ran last. No fields hold state: cmdOk_Click reads the
''' controls' Checked values directly, so the order that matters is picking options before OK
''' becomes enabled.
''' </summary>
Public Class frmEscoamentosLivres
    ''' <summary>
    ''' Starts with only frameEL and frameFinal usable and OK disabled, so an option must be picked
    ''' before any form can open. If opTU was checked, clearing it raises its CheckedChanged, which
    ''' applies nearly the same settings.
    ''' </summary>
    Private Sub frmEscoamentosLivres_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
        frameTun.Enabled = False
        opTU.Checked = False
    End Sub

    ''' <summary>
    ''' The tests are separate Ifs rather than ElseIf, so every checked option that matches opens
    ''' its form, and one click can open several. Disabling a frame does not change the Checked
    ''' state of its options, so options checked earlier in a frame that is now disabled still count
    ''' here.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If optMaxEf.Checked Then frmMaxEf.Show()
        ' Needs both options. For example, Gradualmente with Variado opens frmGVariado, while
        ' Bruscamente with Variado opens nothing unless Caracterizacao is also checked.
        If optGradualmente.Checked And optVariado.Checked Then frmGVariado.Show()
        If optUniforme.Checked Then frmcn_sr.Show()
        If optCritico.Checked Then frmEscoamentoCritico.Show()
        If optCanaisEnro.Checked Then frmCanaisEmEnrocamento.Show()
        ' All three options must be checked together, which is reached by picking Variado, then
        ' Bruscamente, then Caracterizacao.
        If optCaracterizacao.Checked And optBruscamente.Checked And optVariado.Checked Then frmRessaltoHidraulico.Show()
        If optirruniforme.Checked Then frmSecoesIrregularesUniforme.Show()
        If RadioButton6.Checked Then frmSecoesIrregularesCritico.Show()
        If RadioButton5.Checked Then frmSecoesIrregularesGV.Show()
        If RadioButton3.Checked Then frmSecoesIrregularesCD.Show()
        If opttununi.Checked Then frmSecoesTuneisUniforme.Show()
        If opttunvar.Checked Then frmSecoesTuneisGV.Show()
        If opttuncrit.Checked Then frmSecoesTuneisCritico.Show()
        If opttunCD.Checked Then frmSecoesTuneisCD.Show()


    End Sub


    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Like every handler below, this runs when the option is unchecked as well as checked, since
    ''' CheckedChanged fires for both, and it applies the same settings either way.
    ''' </summary>
    Private Sub optMaxEf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMaxEf.CheckedChanged
        frameTun.Enabled = False
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Enables frameSR but keeps OK disabled until an option inside it is picked.
    ''' </summary>
    Private Sub optSR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSR.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameTun.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Does not set frameTun, so it keeps whatever state the last handler left; the same holds for
    ''' the other handlers that leave it out.
    ''' </summary>
    Private Sub optUniforme_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUniforme.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optCritico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCritico.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Variado alone is not enough to open a form: OK stays disabled and frameSRV is enabled so
    ''' Gradualmente or Bruscamente can be picked.
    ''' </summary>
    Private Sub optVariado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVariado.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    Private Sub optCanaisEnro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCanaisEnro.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Gradualmente completes the pair that cmdOk_Click tests with Variado, so OK is enabled here.
    ''' </summary>
    Private Sub optGradualmente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGradualmente.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Also enables frameRH and keeps OK disabled, because the Bruscamente path only opens a form
    ''' once Caracterizacao is picked there.
    ''' </summary>
    Private Sub optBruscamente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBruscamente.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        frameRH.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Disables frameSRV again, but Bruscamente and Variado remain checked, and the three-way test
    ''' in cmdOk_Click depends on that.
    ''' </summary>
    Private Sub optCaracterizacao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCaracterizacao.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Switches the enabled frame from frameSR to frameSI.
    ''' </summary>
    Private Sub optirruniforme_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optirruniforme.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = True
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Disables every frame except frameFinal and also OK; only another handler can make the other
    ''' frames usable again.
    ''' </summary>
    Private Sub optSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSI.CheckedChanged
        frameTun.Enabled = False
        frameEL.Enabled = False
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False

    End Sub

    ''' <summary>
    ''' Turns frameSI off while enabling OK; RadioButton5 does the same.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Unlike RadioButton5 and RadioButton6, this keeps frameSI enabled.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = True
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the same settings as the load handler.
    ''' </summary>
    Private Sub optTU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opTU.CheckedChanged
        frameTun.Enabled = False
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opttunvar.CheckedChanged

    End Sub

End Class
