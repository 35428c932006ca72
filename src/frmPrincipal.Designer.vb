<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.cmdConForcados = New System.Windows.Forms.Button()
        Me.cmdEscLivres = New System.Windows.Forms.Button()
        Me.cmdEstruHidraulicas = New System.Windows.Forms.Button()
        Me.lblCondutosForcados = New System.Windows.Forms.Label()
        Me.lblEscoamentosLivres = New System.Windows.Forms.Label()
        Me.lblEstruturasHidraulicas = New System.Windows.Forms.Label()
        Me.cmdSair = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.lblSingularidades = New System.Windows.Forms.Label()
        Me.cmdSingularidades = New System.Windows.Forms.Button()
        Me.cmdAbout = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CondutosForçadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CondutosSimplesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscoamentoPermanenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscoamentoTrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CondutosCompostosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedesMalhadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedesRamificadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscoamentosLivresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MáximaEficiênciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçõesRegularesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniformeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CríticoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariadoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GradualmenteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BruscamenteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RessaltoHidráulicoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaracterizaçãoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PosicionamentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscoamentosTransitóriosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanaisEmEnrocamentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçõesIrregularesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniformeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CríticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GradualmenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurvaDeDescargaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TúneisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniformeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CríticoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GradualmenteVariadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurvaDeDescargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstruturasHidráulicasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BueirosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PontesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VertedoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DissipadoresDeEnergiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuedasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegimeNappeFlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegimeSkimmingFlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanaisComTrechosDistintosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuedasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaciasDeDissipaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingularidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfluênciaDeCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurvasEmCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransiçõesEmCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualDoUsuárioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistóricoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdDownload = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdConForcados
        '
        Me.cmdConForcados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdConForcados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdConForcados.Image = CType(resources.GetObject("cmdConForcados.Image"), System.Drawing.Image)
        Me.cmdConForcados.Location = New System.Drawing.Point(28, 73)
        Me.cmdConForcados.Name = "cmdConForcados"
        Me.cmdConForcados.Size = New System.Drawing.Size(240, 134)
        Me.cmdConForcados.TabIndex = 1
        Me.cmdConForcados.UseVisualStyleBackColor = True
        '
        'cmdEscLivres
        '
        Me.cmdEscLivres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdEscLivres.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdEscLivres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEscLivres.Image = CType(resources.GetObject("cmdEscLivres.Image"), System.Drawing.Image)
        Me.cmdEscLivres.Location = New System.Drawing.Point(332, 73)
        Me.cmdEscLivres.Name = "cmdEscLivres"
        Me.cmdEscLivres.Size = New System.Drawing.Size(240, 134)
        Me.cmdEscLivres.TabIndex = 2
        Me.cmdEscLivres.UseVisualStyleBackColor = True
        '
        'cmdEstruHidraulicas
        '
        Me.cmdEstruHidraulicas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdEstruHidraulicas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEstruHidraulicas.Image = CType(resources.GetObject("cmdEstruHidraulicas.Image"), System.Drawing.Image)
        Me.cmdEstruHidraulicas.Location = New System.Drawing.Point(28, 271)
        Me.cmdEstruHidraulicas.Name = "cmdEstruHidraulicas"
        Me.cmdEstruHidraulicas.Size = New System.Drawing.Size(240, 134)
        Me.cmdEstruHidraulicas.TabIndex = 3
        Me.cmdEstruHidraulicas.UseVisualStyleBackColor = True
        '
        'lblCondutosForcados
        '
        Me.lblCondutosForcados.BackColor = System.Drawing.Color.White
        Me.lblCondutosForcados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondutosForcados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondutosForcados.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblCondutosForcados.Location = New System.Drawing.Point(28, 48)
        Me.lblCondutosForcados.Name = "lblCondutosForcados"
        Me.lblCondutosForcados.Size = New System.Drawing.Size(240, 29)
        Me.lblCondutosForcados.TabIndex = 6
        Me.lblCondutosForcados.Text = "CONDUTOS FORÇADOS"
        Me.lblCondutosForcados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEscoamentosLivres
        '
        Me.lblEscoamentosLivres.BackColor = System.Drawing.Color.White
        Me.lblEscoamentosLivres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEscoamentosLivres.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscoamentosLivres.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblEscoamentosLivres.Location = New System.Drawing.Point(332, 48)
        Me.lblEscoamentosLivres.Name = "lblEscoamentosLivres"
        Me.lblEscoamentosLivres.Size = New System.Drawing.Size(240, 29)
        Me.lblEscoamentosLivres.TabIndex = 7
        Me.lblEscoamentosLivres.Text = "ESCOAMENTOS LIVRES"
        Me.lblEscoamentosLivres.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEstruturasHidraulicas
        '
        Me.lblEstruturasHidraulicas.BackColor = System.Drawing.Color.White
        Me.lblEstruturasHidraulicas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEstruturasHidraulicas.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstruturasHidraulicas.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblEstruturasHidraulicas.Location = New System.Drawing.Point(28, 246)
        Me.lblEstruturasHidraulicas.Name = "lblEstruturasHidraulicas"
        Me.lblEstruturasHidraulicas.Size = New System.Drawing.Size(240, 29)
        Me.lblEstruturasHidraulicas.TabIndex = 8
        Me.lblEstruturasHidraulicas.Text = "ESTRUTURAS HIDRÁULICAS"
        Me.lblEstruturasHidraulicas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSair
        '
        Me.cmdSair.Image = CType(resources.GetObject("cmdSair.Image"), System.Drawing.Image)
        Me.cmdSair.Location = New System.Drawing.Point(604, 365)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(42, 40)
        Me.cmdSair.TabIndex = 8
        Me.cmdSair.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.Location = New System.Drawing.Point(604, 320)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(42, 40)
        Me.cmdHelp.TabIndex = 7
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'lblSingularidades
        '
        Me.lblSingularidades.BackColor = System.Drawing.Color.White
        Me.lblSingularidades.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSingularidades.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSingularidades.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSingularidades.Location = New System.Drawing.Point(332, 246)
        Me.lblSingularidades.Name = "lblSingularidades"
        Me.lblSingularidades.Size = New System.Drawing.Size(240, 29)
        Me.lblSingularidades.TabIndex = 12
        Me.lblSingularidades.Text = "SINGULARIDADES"
        Me.lblSingularidades.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSingularidades
        '
        Me.cmdSingularidades.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSingularidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSingularidades.Image = CType(resources.GetObject("cmdSingularidades.Image"), System.Drawing.Image)
        Me.cmdSingularidades.Location = New System.Drawing.Point(332, 271)
        Me.cmdSingularidades.Name = "cmdSingularidades"
        Me.cmdSingularidades.Size = New System.Drawing.Size(240, 134)
        Me.cmdSingularidades.TabIndex = 4
        Me.cmdSingularidades.UseVisualStyleBackColor = True
        '
        'cmdAbout
        '
        Me.cmdAbout.BackgroundImage = CType(resources.GetObject("cmdAbout.BackgroundImage"), System.Drawing.Image)
        Me.cmdAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAbout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdAbout.Location = New System.Drawing.Point(604, 274)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(42, 40)
        Me.cmdAbout.TabIndex = 6
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CondutosForçadosToolStripMenuItem, Me.EscoamentosLivresToolStripMenuItem, Me.EstruturasHidráulicasToolStripMenuItem, Me.SingularidadesToolStripMenuItem, Me.AjudaToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(658, 26)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CondutosForçadosToolStripMenuItem
        '
        Me.CondutosForçadosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CondutosSimplesToolStripMenuItem, Me.CondutosCompostosToolStripMenuItem})
        Me.CondutosForçadosToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondutosForçadosToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CondutosForçadosToolStripMenuItem.Name = "CondutosForçadosToolStripMenuItem"
        Me.CondutosForçadosToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.CondutosForçadosToolStripMenuItem.Text = "Condutos Forçados"
        '
        'CondutosSimplesToolStripMenuItem
        '
        Me.CondutosSimplesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EscoamentoPermanenteToolStripMenuItem, Me.EscoamentoTrToolStripMenuItem})
        Me.CondutosSimplesToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondutosSimplesToolStripMenuItem.Name = "CondutosSimplesToolStripMenuItem"
        Me.CondutosSimplesToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CondutosSimplesToolStripMenuItem.Text = "Condutos Simples"
        '
        'EscoamentoPermanenteToolStripMenuItem
        '
        Me.EscoamentoPermanenteToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscoamentoPermanenteToolStripMenuItem.Name = "EscoamentoPermanenteToolStripMenuItem"
        Me.EscoamentoPermanenteToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EscoamentoPermanenteToolStripMenuItem.Text = "Escoamentos Permanentes"
        '
        'EscoamentoTrToolStripMenuItem
        '
        Me.EscoamentoTrToolStripMenuItem.Enabled = False
        Me.EscoamentoTrToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscoamentoTrToolStripMenuItem.Name = "EscoamentoTrToolStripMenuItem"
        Me.EscoamentoTrToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EscoamentoTrToolStripMenuItem.Text = "Escoamentos Transitórios"
        '
        'CondutosCompostosToolStripMenuItem
        '
        Me.CondutosCompostosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedesMalhadasToolStripMenuItem, Me.RedesRamificadasToolStripMenuItem})
        Me.CondutosCompostosToolStripMenuItem.Enabled = False
        Me.CondutosCompostosToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondutosCompostosToolStripMenuItem.Name = "CondutosCompostosToolStripMenuItem"
        Me.CondutosCompostosToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CondutosCompostosToolStripMenuItem.Text = "Condutos Compostos"
        '
        'RedesMalhadasToolStripMenuItem
        '
        Me.RedesMalhadasToolStripMenuItem.Enabled = False
        Me.RedesMalhadasToolStripMenuItem.Name = "RedesMalhadasToolStripMenuItem"
        Me.RedesMalhadasToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.RedesMalhadasToolStripMenuItem.Text = "Redes Malhadas"
        '
        'RedesRamificadasToolStripMenuItem
        '
        Me.RedesRamificadasToolStripMenuItem.Enabled = False
        Me.RedesRamificadasToolStripMenuItem.Name = "RedesRamificadasToolStripMenuItem"
        Me.RedesRamificadasToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.RedesRamificadasToolStripMenuItem.Text = "Redes Ramificadas"
        '
        'EscoamentosLivresToolStripMenuItem
        '
        Me.EscoamentosLivresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MáximaEficiênciaToolStripMenuItem, Me.SeçõesRegularesToolStripMenuItem, Me.SeçõesIrregularesToolStripMenuItem1, Me.TúneisToolStripMenuItem})
        Me.EscoamentosLivresToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscoamentosLivresToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EscoamentosLivresToolStripMenuItem.Name = "EscoamentosLivresToolStripMenuItem"
        Me.EscoamentosLivresToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.EscoamentosLivresToolStripMenuItem.Text = "Escoamentos Livres"
        '
        'MáximaEficiênciaToolStripMenuItem
        '
        Me.MáximaEficiênciaToolStripMenuItem.Name = "MáximaEficiênciaToolStripMenuItem"
        Me.MáximaEficiênciaToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.MáximaEficiênciaToolStripMenuItem.Text = "Máxima Eficiência"
        '
        'SeçõesRegularesToolStripMenuItem
        '
        Me.SeçõesRegularesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UniformeToolStripMenuItem1, Me.CríticoToolStripMenuItem1, Me.VariadoToolStripMenuItem1, Me.EscoamentosTransitóriosToolStripMenuItem1, Me.CanaisEmEnrocamentoToolStripMenuItem1})
        Me.SeçõesRegularesToolStripMenuItem.Name = "SeçõesRegularesToolStripMenuItem"
        Me.SeçõesRegularesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SeçõesRegularesToolStripMenuItem.Text = "Seções Regulares"
        '
        'UniformeToolStripMenuItem1
        '
        Me.UniformeToolStripMenuItem1.Name = "UniformeToolStripMenuItem1"
        Me.UniformeToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.UniformeToolStripMenuItem1.Text = "Uniforme"
        '
        'CríticoToolStripMenuItem1
        '
        Me.CríticoToolStripMenuItem1.Name = "CríticoToolStripMenuItem1"
        Me.CríticoToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.CríticoToolStripMenuItem1.Text = "Crítico"
        '
        'VariadoToolStripMenuItem1
        '
        Me.VariadoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GradualmenteToolStripMenuItem1, Me.BruscamenteToolStripMenuItem1})
        Me.VariadoToolStripMenuItem1.Name = "VariadoToolStripMenuItem1"
        Me.VariadoToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.VariadoToolStripMenuItem1.Text = "Variado"
        '
        'GradualmenteToolStripMenuItem1
        '
        Me.GradualmenteToolStripMenuItem1.Name = "GradualmenteToolStripMenuItem1"
        Me.GradualmenteToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.GradualmenteToolStripMenuItem1.Text = "Gradualmente"
        '
        'BruscamenteToolStripMenuItem1
        '
        Me.BruscamenteToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RessaltoHidráulicoToolStripMenuItem1})
        Me.BruscamenteToolStripMenuItem1.Name = "BruscamenteToolStripMenuItem1"
        Me.BruscamenteToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.BruscamenteToolStripMenuItem1.Text = "Bruscamente"
        '
        'RessaltoHidráulicoToolStripMenuItem1
        '
        Me.RessaltoHidráulicoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaracterizaçãoToolStripMenuItem1, Me.PosicionamentoToolStripMenuItem1})
        Me.RessaltoHidráulicoToolStripMenuItem1.Name = "RessaltoHidráulicoToolStripMenuItem1"
        Me.RessaltoHidráulicoToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.RessaltoHidráulicoToolStripMenuItem1.Text = "Ressalto Hidráulico"
        '
        'CaracterizaçãoToolStripMenuItem1
        '
        Me.CaracterizaçãoToolStripMenuItem1.Name = "CaracterizaçãoToolStripMenuItem1"
        Me.CaracterizaçãoToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.CaracterizaçãoToolStripMenuItem1.Text = "Caracterização"
        '
        'PosicionamentoToolStripMenuItem1
        '
        Me.PosicionamentoToolStripMenuItem1.Enabled = False
        Me.PosicionamentoToolStripMenuItem1.Name = "PosicionamentoToolStripMenuItem1"
        Me.PosicionamentoToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.PosicionamentoToolStripMenuItem1.Text = "Posicionamento"
        '
        'EscoamentosTransitóriosToolStripMenuItem1
        '
        Me.EscoamentosTransitóriosToolStripMenuItem1.Enabled = False
        Me.EscoamentosTransitóriosToolStripMenuItem1.Name = "EscoamentosTransitóriosToolStripMenuItem1"
        Me.EscoamentosTransitóriosToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.EscoamentosTransitóriosToolStripMenuItem1.Text = "Escoamentos Transitórios"
        '
        'CanaisEmEnrocamentoToolStripMenuItem1
        '
        Me.CanaisEmEnrocamentoToolStripMenuItem1.Name = "CanaisEmEnrocamentoToolStripMenuItem1"
        Me.CanaisEmEnrocamentoToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.CanaisEmEnrocamentoToolStripMenuItem1.Text = "Canais em Enrocamento"
        '
        'SeçõesIrregularesToolStripMenuItem1
        '
        Me.SeçõesIrregularesToolStripMenuItem1.Enabled = False
        Me.SeçõesIrregularesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UniformeToolStripMenuItem, Me.CríticoToolStripMenuItem, Me.VariadoToolStripMenuItem, Me.CurvaDeDescargaToolStripMenuItem1})
        Me.SeçõesIrregularesToolStripMenuItem1.Name = "SeçõesIrregularesToolStripMenuItem1"
        Me.SeçõesIrregularesToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.SeçõesIrregularesToolStripMenuItem1.Text = "Seções Irregulares"
        '
        'UniformeToolStripMenuItem
        '
        Me.UniformeToolStripMenuItem.Name = "UniformeToolStripMenuItem"
        Me.UniformeToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.UniformeToolStripMenuItem.Text = "Uniforme"
        '
        'CríticoToolStripMenuItem
        '
        Me.CríticoToolStripMenuItem.Name = "CríticoToolStripMenuItem"
        Me.CríticoToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.CríticoToolStripMenuItem.Text = "Crítico"
        '
        'VariadoToolStripMenuItem
        '
        Me.VariadoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GradualmenteToolStripMenuItem})
        Me.VariadoToolStripMenuItem.Name = "VariadoToolStripMenuItem"
        Me.VariadoToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.VariadoToolStripMenuItem.Text = "Variado"
        '
        'GradualmenteToolStripMenuItem
        '
        Me.GradualmenteToolStripMenuItem.Name = "GradualmenteToolStripMenuItem"
        Me.GradualmenteToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.GradualmenteToolStripMenuItem.Text = "Gradualmente"
        '
        'CurvaDeDescargaToolStripMenuItem1
        '
        Me.CurvaDeDescargaToolStripMenuItem1.Name = "CurvaDeDescargaToolStripMenuItem1"
        Me.CurvaDeDescargaToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.CurvaDeDescargaToolStripMenuItem1.Text = "Curva de Descarga"
        '
        'TúneisToolStripMenuItem
        '
        Me.TúneisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UniformeToolStripMenuItem2, Me.CríticoToolStripMenuItem2, Me.GradualmenteVariadoToolStripMenuItem, Me.CurvaDeDescargaToolStripMenuItem})
        Me.TúneisToolStripMenuItem.Enabled = False
        Me.TúneisToolStripMenuItem.Name = "TúneisToolStripMenuItem"
        Me.TúneisToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.TúneisToolStripMenuItem.Text = "Túneis"
        '
        'UniformeToolStripMenuItem2
        '
        Me.UniformeToolStripMenuItem2.Name = "UniformeToolStripMenuItem2"
        Me.UniformeToolStripMenuItem2.Size = New System.Drawing.Size(215, 22)
        Me.UniformeToolStripMenuItem2.Text = "Uniforme"
        '
        'CríticoToolStripMenuItem2
        '
        Me.CríticoToolStripMenuItem2.Name = "CríticoToolStripMenuItem2"
        Me.CríticoToolStripMenuItem2.Size = New System.Drawing.Size(215, 22)
        Me.CríticoToolStripMenuItem2.Text = "Crítico"
        '
        'GradualmenteVariadoToolStripMenuItem
        '
        Me.GradualmenteVariadoToolStripMenuItem.Name = "GradualmenteVariadoToolStripMenuItem"
        Me.GradualmenteVariadoToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.GradualmenteVariadoToolStripMenuItem.Text = "Gradualmente Variado"
        '
        'CurvaDeDescargaToolStripMenuItem
        '
        Me.CurvaDeDescargaToolStripMenuItem.Name = "CurvaDeDescargaToolStripMenuItem"
        Me.CurvaDeDescargaToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.CurvaDeDescargaToolStripMenuItem.Text = "Curva de Descarga"
        '
        'EstruturasHidráulicasToolStripMenuItem
        '
        Me.EstruturasHidráulicasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BueirosToolStripMenuItem, Me.PontesToolStripMenuItem, Me.VertedoresToolStripMenuItem, Me.DissipadoresDeEnergiaToolStripMenuItem, Me.BaciasDeDissipaçãoToolStripMenuItem, Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem})
        Me.EstruturasHidráulicasToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstruturasHidráulicasToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EstruturasHidráulicasToolStripMenuItem.Name = "EstruturasHidráulicasToolStripMenuItem"
        Me.EstruturasHidráulicasToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.EstruturasHidráulicasToolStripMenuItem.Text = "Estruturas Hidráulicas"
        '
        'BueirosToolStripMenuItem
        '
        Me.BueirosToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BueirosToolStripMenuItem.Name = "BueirosToolStripMenuItem"
        Me.BueirosToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.BueirosToolStripMenuItem.Text = "Bueiros"
        '
        'PontesToolStripMenuItem
        '
        Me.PontesToolStripMenuItem.Enabled = False
        Me.PontesToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PontesToolStripMenuItem.Name = "PontesToolStripMenuItem"
        Me.PontesToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.PontesToolStripMenuItem.Text = "Pontes"
        '
        'VertedoresToolStripMenuItem
        '
        Me.VertedoresToolStripMenuItem.Enabled = False
        Me.VertedoresToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VertedoresToolStripMenuItem.Name = "VertedoresToolStripMenuItem"
        Me.VertedoresToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.VertedoresToolStripMenuItem.Text = "Vertedores"
        '
        'DissipadoresDeEnergiaToolStripMenuItem
        '
        Me.DissipadoresDeEnergiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuedasToolStripMenuItem, Me.RegimeNappeFlowToolStripMenuItem, Me.RegimeSkimmingFlowToolStripMenuItem, Me.CanaisComTrechosDistintosToolStripMenuItem, Me.QuedasToolStripMenuItem1})
        Me.DissipadoresDeEnergiaToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DissipadoresDeEnergiaToolStripMenuItem.Name = "DissipadoresDeEnergiaToolStripMenuItem"
        Me.DissipadoresDeEnergiaToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.DissipadoresDeEnergiaToolStripMenuItem.Text = "Escoamento em Degraus"
        '
        'QuedasToolStripMenuItem
        '
        Me.QuedasToolStripMenuItem.Name = "QuedasToolStripMenuItem"
        Me.QuedasToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.QuedasToolStripMenuItem.Text = "Regime de Escoamento em Degraus"
        '
        'RegimeNappeFlowToolStripMenuItem
        '
        Me.RegimeNappeFlowToolStripMenuItem.Name = "RegimeNappeFlowToolStripMenuItem"
        Me.RegimeNappeFlowToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.RegimeNappeFlowToolStripMenuItem.Text = "Regime Nappe Flow"
        '
        'RegimeSkimmingFlowToolStripMenuItem
        '
        Me.RegimeSkimmingFlowToolStripMenuItem.Name = "RegimeSkimmingFlowToolStripMenuItem"
        Me.RegimeSkimmingFlowToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.RegimeSkimmingFlowToolStripMenuItem.Text = "Regime Skimming Flow"
        '
        'CanaisComTrechosDistintosToolStripMenuItem
        '
        Me.CanaisComTrechosDistintosToolStripMenuItem.Name = "CanaisComTrechosDistintosToolStripMenuItem"
        Me.CanaisComTrechosDistintosToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.CanaisComTrechosDistintosToolStripMenuItem.Text = "Canais com Trechos Distintos"
        '
        'QuedasToolStripMenuItem1
        '
        Me.QuedasToolStripMenuItem1.Name = "QuedasToolStripMenuItem1"
        Me.QuedasToolStripMenuItem1.Size = New System.Drawing.Size(296, 22)
        Me.QuedasToolStripMenuItem1.Text = "Quedas Singulares"
        '
        'BaciasDeDissipaçãoToolStripMenuItem
        '
        Me.BaciasDeDissipaçãoToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaciasDeDissipaçãoToolStripMenuItem.Name = "BaciasDeDissipaçãoToolStripMenuItem"
        Me.BaciasDeDissipaçãoToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.BaciasDeDissipaçãoToolStripMenuItem.Text = "Bacias de Dissipação por Ressalto Hidráulico"
        '
        'BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem
        '
        Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Name = "BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem"
        Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Text = "Bacias de Dissipação em Enrocamento"
        '
        'SingularidadesToolStripMenuItem
        '
        Me.SingularidadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfluênciaDeCanaisToolStripMenuItem, Me.CurvasEmCanaisToolStripMenuItem, Me.TransiçõesEmCanaisToolStripMenuItem})
        Me.SingularidadesToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingularidadesToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SingularidadesToolStripMenuItem.Name = "SingularidadesToolStripMenuItem"
        Me.SingularidadesToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SingularidadesToolStripMenuItem.Text = "Singularidades"
        '
        'ConfluênciaDeCanaisToolStripMenuItem
        '
        Me.ConfluênciaDeCanaisToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfluênciaDeCanaisToolStripMenuItem.Name = "ConfluênciaDeCanaisToolStripMenuItem"
        Me.ConfluênciaDeCanaisToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ConfluênciaDeCanaisToolStripMenuItem.Text = "Confluência de Canais"
        '
        'CurvasEmCanaisToolStripMenuItem
        '
        Me.CurvasEmCanaisToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurvasEmCanaisToolStripMenuItem.Name = "CurvasEmCanaisToolStripMenuItem"
        Me.CurvasEmCanaisToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CurvasEmCanaisToolStripMenuItem.Text = "Curvas em Canais"
        '
        'TransiçõesEmCanaisToolStripMenuItem
        '
        Me.TransiçõesEmCanaisToolStripMenuItem.Enabled = False
        Me.TransiçõesEmCanaisToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransiçõesEmCanaisToolStripMenuItem.Name = "TransiçõesEmCanaisToolStripMenuItem"
        Me.TransiçõesEmCanaisToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.TransiçõesEmCanaisToolStripMenuItem.Text = "Transições em Canais"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualDoUsuárioToolStripMenuItem, Me.HistóricoToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AjudaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'ManualDoUsuárioToolStripMenuItem
        '
        Me.ManualDoUsuárioToolStripMenuItem.Name = "ManualDoUsuárioToolStripMenuItem"
        Me.ManualDoUsuárioToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ManualDoUsuárioToolStripMenuItem.Text = "Manual Técnico v. 1.1"
        '
        'HistóricoToolStripMenuItem
        '
        Me.HistóricoToolStripMenuItem.Name = "HistóricoToolStripMenuItem"
        Me.HistóricoToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.HistóricoToolStripMenuItem.Text = "Histórico"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'cmdDownload
        '
        Me.cmdDownload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdDownload.Image = CType(resources.GetObject("cmdDownload.Image"), System.Drawing.Image)
        Me.cmdDownload.Location = New System.Drawing.Point(604, 227)
        Me.cmdDownload.Name = "cmdDownload"
        Me.cmdDownload.Size = New System.Drawing.Size(42, 40)
        Me.cmdDownload.TabIndex = 5
        Me.cmdDownload.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(658, 431)
        Me.Controls.Add(Me.cmdDownload)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.lblSingularidades)
        Me.Controls.Add(Me.cmdSingularidades)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdSair)
        Me.Controls.Add(Me.lblEstruturasHidraulicas)
        Me.Controls.Add(Me.lblEscoamentosLivres)
        Me.Controls.Add(Me.lblCondutosForcados)
        Me.Controls.Add(Me.cmdEstruHidraulicas)
        Me.Controls.Add(Me.cmdEscLivres)
        Me.Controls.Add(Me.cmdConForcados)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 29)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmPrincipal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SisCCoH 1.1 "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdConForcados As System.Windows.Forms.Button
    Friend WithEvents cmdEscLivres As System.Windows.Forms.Button
    Friend WithEvents cmdEstruHidraulicas As System.Windows.Forms.Button
    Friend WithEvents lblCondutosForcados As System.Windows.Forms.Label
    Friend WithEvents lblEscoamentosLivres As System.Windows.Forms.Label
    Friend WithEvents lblEstruturasHidraulicas As System.Windows.Forms.Label
    Friend WithEvents cmdSair As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents lblSingularidades As System.Windows.Forms.Label
    Friend WithEvents cmdSingularidades As System.Windows.Forms.Button
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CondutosForçadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CondutosSimplesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscoamentoPermanenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscoamentoTrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CondutosCompostosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedesMalhadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedesRamificadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscoamentosLivresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstruturasHidráulicasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BueirosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PontesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VertedoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DissipadoresDeEnergiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuedasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegimeNappeFlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegimeSkimmingFlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisComTrechosDistintosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuedasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaciasDeDissipaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingularidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdDownload As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ConfluênciaDeCanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurvasEmCanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransiçõesEmCanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SeçõesRegularesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeçõesIrregularesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UniformeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CríticoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariadoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GradualmenteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BruscamenteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RessaltoHidráulicoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaracterizaçãoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PosicionamentoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscoamentosTransitóriosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisEmEnrocamentoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UniformeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CríticoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GradualmenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualDoUsuárioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistóricoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TúneisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UniformeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CríticoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GradualmenteVariadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurvaDeDescargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MáximaEficiênciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurvaDeDescargaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
