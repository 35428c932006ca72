''' <summary>
''' Serves as the program's launcher window. Most click handlers open one calculation or information
''' form through its default instance. The window's own closing, the exit button and the exit menu
''' item all end the process with End. When this window gets focus, it deletes every file in the
''' folder held by frmSecoesTuneisUniforme.path, unless a frmSecoesTuneisUniforme window is open, so
''' that folder works as scratch space shared with that form. The manual item builds a path under
''' the user's application-data folder and falls back to a warning and a web page when opening
''' fails.
''' </summary>
Friend Class frmPrincipal
    ''' <summary>
    ''' End stops the process at once, so closing this window also removes every child form it
    ''' opened. The Me.Close() call in the manual handler's Catch also arrives here.
    ''' </summary>
    Private Sub frmPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub frmPrincipal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' OfType filters Application.OpenForms by type, so an open instance counts whether it is
        ' the default instance or one created elsewhere. Forms already closed have left the
        ' collection.
        Dim openform = Application.OpenForms.OfType(Of frmSecoesTuneisUniforme)()
        Dim _formOpen = openform.Count > 0
        ' The folder is emptied only while no frmSecoesTuneisUniforme window is open, so a running
        ' tunnel calculation keeps its files.
        If _formOpen = True Then
            Exit Sub
        Else
            ' Kill raises an error when no file matches its pattern, and Dir returns an empty
            ' string in that case, so the Dir test keeps an empty folder from throwing. Kill
            ' removes files only; subfolders and their contents stay.
            If Dir(frmSecoesTuneisUniforme.path & "\*.*") <> "" Then Kill(frmSecoesTuneisUniforme.path & "\*.*")
        End If
    End Sub

    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tooltips are attached once at load, and only these four buttons get one.
        ToolTip1.SetToolTip(cmdDownload, "Sites para download do software")
        ToolTip1.SetToolTip(cmdAbout, "Exibe tela de apresentação")
        ToolTip1.SetToolTip(cmdHelp, "Exibe histórico do software")
        ToolTip1.SetToolTip(cmdSair, "Sai do software")
    End Sub

    Private Sub cmdConForcados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConForcados.Click
        ' Show on a default form instance creates the form on first use and reuses it while it
        ' stays open, so repeated clicks do not stack copies. After the user closes it, the next
        ' access builds a fresh instance with fresh inputs.
        frmCondutosForcados.Show()
    End Sub

    Private Sub cmdEscLivres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEscLivres.Click
        frmEscoamentosLivres.Show()
    End Sub

    Private Sub cmdEstruHidraulicas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEstruHidraulicas.Click
        frmEstruturasHidraulicas.Show()
    End Sub

    ''' <summary>
    ''' Ends the process the same way as closing the window, without passing through FormClosing
    ''' first.
    ''' </summary>
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        End
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        frmHistorico.Show()
    End Sub

    Private Sub cmdSingularidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSingularidades.Click
        frmSingularidades.Show()
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        CopyOffrmApresentação.Show()
    End Sub

    Private Sub EscoamentoPermanenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EscoamentoPermanenteToolStripMenuItem.Click
        frmEscoamentoPermanente.Show()
    End Sub

    Private Sub RedesRamificadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedesRamificadasToolStripMenuItem.Click
        frmRedesRamificadas.Show()
    End Sub

    Private Sub BueirosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BueirosToolStripMenuItem.Click
        frmBueiros.Show()
    End Sub

    Private Sub RegimeSkimmingFlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegimeSkimmingFlowToolStripMenuItem.Click
        frmSkimmingFlow.Show()
    End Sub

    Private Sub QuedasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuedasToolStripMenuItem1.Click
        frmQuedas.Show()
    End Sub

    Private Sub BaciasDeDissipaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaciasDeDissipaçãoToolStripMenuItem.Click
        frmBaciasDissipacao.Show()
    End Sub

    Private Sub SairToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        End
    End Sub

    Private Sub cmdDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownload.Click
        frmDownload.Show()
    End Sub

    ''' <summary>
    ''' Despite the item's name, this handler opens frmRegimeEscoamento; frmQuedas is reached
    ''' through QuedasToolStripMenuItem1 above.
    ''' </summary>
    Private Sub QuedasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuedasToolStripMenuItem.Click
        frmRegimeEscoamento.Show()
    End Sub

    Private Sub RegimeNappeFlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegimeNappeFlowToolStripMenuItem.Click
        frmNappeFlow.Show()
    End Sub

    ''' <summary>
    ''' Each label repeats its matching button and reaches the same default instance, so a label and
    ''' its button lead to one shared form.
    ''' </summary>
    Private Sub lblCondutosForcados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondutosForcados.Click
        frmCondutosForcados.Show()
    End Sub

    Private Sub lblEscoamentosLivres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEscoamentosLivres.Click
        frmEscoamentosLivres.Show()
    End Sub

    Private Sub lblEstruturasHidraulicas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEstruturasHidraulicas.Click
        frmEstruturasHidraulicas.Show()
    End Sub

    Private Sub lblSingularidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSingularidades.Click
        frmSingularidades.Show()
    End Sub

    Private Sub CanaisComTrechosDistintosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisComTrechosDistintosToolStripMenuItem.Click
        frmCanaisTrechosDistintos.Show()
    End Sub

    Private Sub CurvasEmCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurvasEmCanaisToolStripMenuItem.Click
        frmCurvas.Show()
    End Sub

    Private Sub ConfluênciaDeCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfluênciaDeCanaisToolStripMenuItem.Click
        frmConfluencias.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause is attached here, so only code that wires this method by hand can run it.
    ''' The menu item's click is bound to the _Click_1 handler below.
    ''' </summary>
    Private Sub MáximaEficiênciaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMaxEf.Show()
    End Sub


    Private Sub BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Click
        frmBaciasEmEnrocamento.Show()
    End Sub

    Private Sub UniformeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem1.Click
        ' The numeric suffix on the field name, not the Uniforme caption, decides the target.
        ' Suffix 1 opens frmcn_sr, suffix 2 opens the tunnel form, and no suffix opens the
        ' irregular-section form.
        frmcn_sr.Show()
    End Sub

    Private Sub CríticoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CríticoToolStripMenuItem1.Click
        frmEscoamentoCritico.Show()
    End Sub

    Private Sub GradualmenteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradualmenteToolStripMenuItem1.Click
        frmGVariado.Show()
    End Sub

    Private Sub CaracterizaçãoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaracterizaçãoToolStripMenuItem1.Click
        frmRessaltoHidraulico.Show()
    End Sub

    Private Sub CanaisEmEnrocamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisEmEnrocamentoToolStripMenuItem1.Click
        frmCanaisEmEnrocamento.Show()
    End Sub

    Private Sub UniformeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem2.Click
        ' This is the form whose open state blocks the folder cleanup in the GotFocus handler, so
        ' its files survive while it is shown.
        frmSecoesTuneisUniforme.Show()
    End Sub

    Private Sub UniformeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem.Click
        frmSecoesIrregularesUniforme.Show()
    End Sub

    Private Sub MáximaEficiênciaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MáximaEficiênciaToolStripMenuItem.Click
        frmMaxEf.Show()
    End Sub

    Private Sub ManualDoUsuárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDoUsuárioToolStripMenuItem.Click
        ' ApplicationData is the per-user roaming folder, so the manual is looked up separately
        ' for each Windows user rather than beside the executable.
        Dim strHomeDrive As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()

        'My configurations for your manual (Path)
        Dim strPathLocation As String = strHomeDrive & "\" & "SisCCoH"

        'My configurations for your manual (Manual Name)
        Dim strFileAndLocation As String = "Manual Técnico SisCCoH_v.1.1.pdf"

        ' Complete manual path
        Dim strFullFilePath As String
        strFullFilePath = strPathLocation & "\" & strFileAndLocation

        Try
            ' AbreDocumento opens the PDF with the viewer associated with its extension; a missing
            ' file, and on Windows any other failure such as no viewer, lands in the Catch.
            AbreDocumento(strFullFilePath)
        Catch ex As Exception
            ' After the warning, the handler tries to open the web page and then closes this main
            ' window. Its FormClosing handler runs End, so a failed manual lookup ends the whole
            ' program.
            MessageBox.Show("Manual não encontrado. Acesse http://www.consultoria.example/ ou http://www.universidade.example/downloads/ para baixar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AbreDocumento("http://www.consultoria.example/")
            Me.Close()
        End Try
    End Sub

    Private Sub HistóricoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistóricoToolStripMenuItem.Click
        frmHistorico.Show()
    End Sub

    Private Sub CríticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CríticoToolStripMenuItem.Click
        frmSecoesIrregularesCritico.Show()
    End Sub

    Private Sub GradualmenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradualmenteToolStripMenuItem.Click
        frmSecoesIrregularesGV.Show()
    End Sub

    ''' <summary>
    ''' The suffix 1 here selects the irregular-section discharge curve; the unsuffixed
    ''' CurvaDeDescarga item at the end opens the tunnel version.
    ''' </summary>
    Private Sub CurvaDeDescargaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurvaDeDescargaToolStripMenuItem1.Click
        frmSecoesIrregularesCD.Show()
    End Sub

    Private Sub CríticoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CríticoToolStripMenuItem2.Click
        ' Suffix 2 marks the tunnel group, while the unsuffixed Crítico item above opens the
        ' irregular-section critical form.
        frmSecoesTuneisCritico.Show()
    End Sub

    Private Sub GradualmenteVariadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradualmenteVariadoToolStripMenuItem.Click
        frmSecoesTuneisGV.Show()
    End Sub

    Private Sub CurvaDeDescargaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurvaDeDescargaToolStripMenuItem.Click
        frmSecoesTuneisCD.Show()
    End Sub
End Class
