''' <summary>Tunnels and irregular sections: the Manning pickers of the family, opened as their forms open them.</summary>
Public Class TuneisIrregularesTests

    <Fact>
    Public Sub Picker_insere_valores_de_rocha_sem_revestimento()
        Dim f = App.frmSecoesTuneisUniforme
        f.Show()
        ' Building the section enables the Manning button (as frmSecoesTuneisGV.formataDadosEntrada does); that code is lost here.
        f.cmdsir_TabManning.Enabled = True
        Ui.Click(f.cmdsir_TabManning)
        Dim t = App.frmTuneisUn
        Assert.True(t.Visible)
        t.optsr_TM_artificial.Checked = True
        t.cbosr_TM_1.SelectedIndex = t.cbosr_TM_1.Items.IndexOf("Rocha sem revestimento")
        Assert.Equal({CStr(0.025), CStr(0.035), CStr(0.04)}, {t.lblsr_TM_11.Text, t.lblsr_TM_22.Text, t.lblsr_TM_33.Text})
        t.optsr_TM_2.Checked = True
        Ui.Click(t.cmdsr_TM_Inserir)
        Assert.Equal(CStr(0.035), f.txtVariavel03.Text)
        f.Close()
    End Sub

End Class
