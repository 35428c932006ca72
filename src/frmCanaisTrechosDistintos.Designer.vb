Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SSTabCanaisDistintos = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.frameInformacao = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.frameTabela = New System.Windows.Forms.GroupBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdCalcular = New System.Windows.Forms.Button
        Me.lblProfFinalTrecho20 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho19 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho18 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho15 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho14 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho13 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho17 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho16 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho12 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho11 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho20 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho19 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho18 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho15 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho14 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho13 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho17 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho16 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho12 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho11 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho20 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho19 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho18 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho15 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho14 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho13 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho17 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho16 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho12 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho11 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho20 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho19 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho18 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho15 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho14 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho13 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho17 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho16 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho12 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho11 = New System.Windows.Forms.Label
        Me.lblTrecho20 = New System.Windows.Forms.Label
        Me.lblTrecho19 = New System.Windows.Forms.Label
        Me.lblTrecho18 = New System.Windows.Forms.Label
        Me.lblTrecho17 = New System.Windows.Forms.Label
        Me.lblTrecho16 = New System.Windows.Forms.Label
        Me.lblTrecho15 = New System.Windows.Forms.Label
        Me.lblTrecho14 = New System.Windows.Forms.Label
        Me.lblTrecho13 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho20 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho19 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho18 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho15 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho14 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho13 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho17 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho16 = New System.Windows.Forms.Label
        Me.lblTrecho12 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho12 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho11 = New System.Windows.Forms.Label
        Me.lblTrecho11 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho10 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho09 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho08 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho05 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho04 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho03 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho07 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho06 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho02 = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho01 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho10 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho09 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho08 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho05 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho04 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho03 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho07 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho06 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho02 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTrecho01 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho10 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho09 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho08 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho05 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho04 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho03 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho07 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho06 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho02 = New System.Windows.Forms.Label
        Me.lblAlturaTrecho01 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho10 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho09 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho08 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho05 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho04 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho03 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho07 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho06 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho02 = New System.Windows.Forms.Label
        Me.lblLarguraInicialTrecho01 = New System.Windows.Forms.Label
        Me.lblTrecho10 = New System.Windows.Forms.Label
        Me.lblTrecho09 = New System.Windows.Forms.Label
        Me.lblTrecho08 = New System.Windows.Forms.Label
        Me.lblTrecho07 = New System.Windows.Forms.Label
        Me.lblTrecho06 = New System.Windows.Forms.Label
        Me.lblTrecho05 = New System.Windows.Forms.Label
        Me.lblTrecho04 = New System.Windows.Forms.Label
        Me.lblTrecho03 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho10 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho09 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho08 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho05 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho04 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho03 = New System.Windows.Forms.Label
        Me.lblEnergiaResidualTabela = New System.Windows.Forms.Label
        Me.lblProfFinalTabela = New System.Windows.Forms.Label
        Me.lblAlturaTrechoTabela = New System.Windows.Forms.Label
        Me.lblLarguraInicialTabela = New System.Windows.Forms.Label
        Me.lblVazaoTabela = New System.Windows.Forms.Label
        Me.lblNumeroTrechosTabela = New System.Windows.Forms.Label
        Me.lblVazaoTrecho07 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho06 = New System.Windows.Forms.Label
        Me.lblTrecho02 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho02 = New System.Windows.Forms.Label
        Me.lblVazaoTrecho01 = New System.Windows.Forms.Label
        Me.lblTrecho01 = New System.Windows.Forms.Label
        Me.frameDadosEntrada = New System.Windows.Forms.GroupBox
        Me.cmboxTrecho = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdConfirmar = New System.Windows.Forms.Button
        Me.txtEnergiaResidualEntrada = New System.Windows.Forms.TextBox
        Me.txtProfFinalEntrada = New System.Windows.Forms.TextBox
        Me.lblProfFinalEntrada = New System.Windows.Forms.Label
        Me.lblEnergiaResidualEntrada = New System.Windows.Forms.Label
        Me.txtLarguraInicialEntrada = New System.Windows.Forms.TextBox
        Me.txtAlturaTrechoEntrada = New System.Windows.Forms.TextBox
        Me.txtVazaoEntrada = New System.Windows.Forms.TextBox
        Me.lblAlturaTrechoEntrada = New System.Windows.Forms.Label
        Me.lblLarguraInicialEntrada = New System.Windows.Forms.Label
        Me.lblVazaoEntrada = New System.Windows.Forms.Label
        Me.frameNumeroTrechos = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdTerminar = New System.Windows.Forms.Button
        Me.cmdLimparTabela = New System.Windows.Forms.Button
        Me.cmdMontar = New System.Windows.Forms.Button
        Me.txtProfInicialCanal = New System.Windows.Forms.TextBox
        Me.txtLarguraFinalCanal = New System.Windows.Forms.TextBox
        Me.txtNumeroTrechos = New System.Windows.Forms.TextBox
        Me.lblLarguraFinalCanal = New System.Windows.Forms.Label
        Me.lblProfInicialCanal = New System.Windows.Forms.Label
        Me.lblNumeroTrechos = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdTerminar2 = New System.Windows.Forms.Button
        Me.cmdRelatorio = New System.Windows.Forms.Button
        Me.frameResultados2 = New System.Windows.Forms.GroupBox
        Me.lblResultadoPerdaCarga20 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga19 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga18 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga15 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga14 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga13 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga17 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga16 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga12 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga11 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho20 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho19 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho18 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho17 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho16 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho15 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho14 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho13 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal20 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal19 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal18 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal15 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal14 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal13 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal17 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal16 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho12 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal12 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal11 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho11 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga10 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga09 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga08 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga05 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga04 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga03 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga07 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga06 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga02 = New System.Windows.Forms.Label
        Me.lblResultadoPerdaCarga01 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho10 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho09 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho08 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho07 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho06 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho05 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho04 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho03 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal10 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal09 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal08 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal05 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal04 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal03 = New System.Windows.Forms.Label
        Me.lblPerdaCargaTabela = New System.Windows.Forms.Label
        Me.lblEnergiaTotalTabela = New System.Windows.Forms.Label
        Me.lblNumeroTrechosTabela2 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal07 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal06 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho02 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal02 = New System.Windows.Forms.Label
        Me.lblResultadoEnergiaTotal01 = New System.Windows.Forms.Label
        Me.lblResultadoTrecho01 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblNumeroFroudeResp = New System.Windows.Forms.Label
        Me.lblNumeroFroude = New System.Windows.Forms.Label
        Me.lblVelocidadeFinalCanalResp = New System.Windows.Forms.Label
        Me.lblVelocidadeFinalCanal = New System.Windows.Forms.Label
        Me.lblProfFinalTrechoResp = New System.Windows.Forms.Label
        Me.lblProfFinalTrecho = New System.Windows.Forms.Label
        Me.lblEnergiaResidualCanalResp = New System.Windows.Forms.Label
        Me.lblEnergiaResidualCanal = New System.Windows.Forms.Label
        Me.lblEnergiaTotalResp = New System.Windows.Forms.Label
        Me.lblEnergiaTotal = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioResult = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdexportarExcel = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GridRelatorioTrechos = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SSTabCanaisDistintos.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.frameInformacao.SuspendLayout()
        Me.frameTabela.SuspendLayout()
        Me.frameDadosEntrada.SuspendLayout()
        Me.frameNumeroTrechos.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.frameResultados2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GridRelatorioResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRelatorioTrechos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabCanaisDistintos
        '
        Me.SSTabCanaisDistintos.Controls.Add(Me.TabPage1)
        Me.SSTabCanaisDistintos.Controls.Add(Me.TabPage2)
        Me.SSTabCanaisDistintos.Controls.Add(Me.TabPage3)
        Me.SSTabCanaisDistintos.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabCanaisDistintos.Location = New System.Drawing.Point(0, 0)
        Me.SSTabCanaisDistintos.Name = "SSTabCanaisDistintos"
        Me.SSTabCanaisDistintos.SelectedIndex = 0
        Me.SSTabCanaisDistintos.Size = New System.Drawing.Size(977, 605)
        Me.SSTabCanaisDistintos.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.frameInformacao)
        Me.TabPage1.Controls.Add(Me.frameTabela)
        Me.TabPage1.Controls.Add(Me.frameDadosEntrada)
        Me.TabPage1.Controls.Add(Me.frameNumeroTrechos)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(969, 574)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dados de Entrada"
        '
        'frameInformacao
        '
        Me.frameInformacao.Controls.Add(Me.Label1)
        Me.frameInformacao.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameInformacao.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameInformacao.Location = New System.Drawing.Point(8, 0)
        Me.frameInformacao.Name = "frameInformacao"
        Me.frameInformacao.Size = New System.Drawing.Size(423, 91)
        Me.frameInformacao.TabIndex = 3
        Me.frameInformacao.TabStop = False
        Me.frameInformacao.Text = "Informação"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "A metodologia utilizada para o desenvolvimento dos cálculos limita-se à canais re" & _
            "tangulares com trechos em degraus ou com trechos que intercalem fundo em calha l" & _
            "isa e em degraus."
        '
        'frameTabela
        '
        Me.frameTabela.Controls.Add(Me.cmdOk)
        Me.frameTabela.Controls.Add(Me.ProgressBar1)
        Me.frameTabela.Controls.Add(Me.cmdCalcular)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho20)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho19)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho18)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho15)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho14)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho13)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho17)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho16)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho12)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho11)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho20)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho19)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho18)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho15)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho14)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho13)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho17)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho16)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho12)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho11)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho20)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho19)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho18)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho15)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho14)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho13)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho17)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho16)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho12)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho11)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho20)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho19)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho18)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho15)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho14)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho13)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho17)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho16)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho12)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho11)
        Me.frameTabela.Controls.Add(Me.lblTrecho20)
        Me.frameTabela.Controls.Add(Me.lblTrecho19)
        Me.frameTabela.Controls.Add(Me.lblTrecho18)
        Me.frameTabela.Controls.Add(Me.lblTrecho17)
        Me.frameTabela.Controls.Add(Me.lblTrecho16)
        Me.frameTabela.Controls.Add(Me.lblTrecho15)
        Me.frameTabela.Controls.Add(Me.lblTrecho14)
        Me.frameTabela.Controls.Add(Me.lblTrecho13)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho20)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho19)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho18)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho15)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho14)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho13)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho17)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho16)
        Me.frameTabela.Controls.Add(Me.lblTrecho12)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho12)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho11)
        Me.frameTabela.Controls.Add(Me.lblTrecho11)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho10)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho09)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho08)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho05)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho04)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho03)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho07)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho06)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho02)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTrecho01)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho10)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho09)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho08)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho05)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho04)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho03)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho07)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho06)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho02)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTrecho01)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho10)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho09)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho08)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho05)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho04)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho03)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho07)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho06)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho02)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrecho01)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho10)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho09)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho08)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho05)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho04)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho03)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho07)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho06)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho02)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTrecho01)
        Me.frameTabela.Controls.Add(Me.lblTrecho10)
        Me.frameTabela.Controls.Add(Me.lblTrecho09)
        Me.frameTabela.Controls.Add(Me.lblTrecho08)
        Me.frameTabela.Controls.Add(Me.lblTrecho07)
        Me.frameTabela.Controls.Add(Me.lblTrecho06)
        Me.frameTabela.Controls.Add(Me.lblTrecho05)
        Me.frameTabela.Controls.Add(Me.lblTrecho04)
        Me.frameTabela.Controls.Add(Me.lblTrecho03)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho10)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho09)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho08)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho05)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho04)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho03)
        Me.frameTabela.Controls.Add(Me.lblEnergiaResidualTabela)
        Me.frameTabela.Controls.Add(Me.lblProfFinalTabela)
        Me.frameTabela.Controls.Add(Me.lblAlturaTrechoTabela)
        Me.frameTabela.Controls.Add(Me.lblLarguraInicialTabela)
        Me.frameTabela.Controls.Add(Me.lblVazaoTabela)
        Me.frameTabela.Controls.Add(Me.lblNumeroTrechosTabela)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho07)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho06)
        Me.frameTabela.Controls.Add(Me.lblTrecho02)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho02)
        Me.frameTabela.Controls.Add(Me.lblVazaoTrecho01)
        Me.frameTabela.Controls.Add(Me.lblTrecho01)
        Me.frameTabela.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameTabela.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameTabela.Location = New System.Drawing.Point(437, -1)
        Me.frameTabela.Name = "frameTabela"
        Me.frameTabela.Size = New System.Drawing.Size(511, 556)
        Me.frameTabela.TabIndex = 3
        Me.frameTabela.TabStop = False
        Me.frameTabela.Text = "Tabela de Valores"
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(421, 523)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(134, 522)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(281, 23)
        Me.ProgressBar1.TabIndex = 175
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.Color.Black
        Me.cmdCalcular.Location = New System.Drawing.Point(16, 516)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 0
        Me.cmdCalcular.Text = "Calcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'lblProfFinalTrecho20
        '
        Me.lblProfFinalTrecho20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho20.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho20.Location = New System.Drawing.Point(416, 485)
        Me.lblProfFinalTrecho20.Name = "lblProfFinalTrecho20"
        Me.lblProfFinalTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho20.TabIndex = 173
        Me.lblProfFinalTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho19
        '
        Me.lblProfFinalTrecho19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho19.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho19.Location = New System.Drawing.Point(416, 462)
        Me.lblProfFinalTrecho19.Name = "lblProfFinalTrecho19"
        Me.lblProfFinalTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho19.TabIndex = 172
        Me.lblProfFinalTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho18
        '
        Me.lblProfFinalTrecho18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho18.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho18.Location = New System.Drawing.Point(416, 439)
        Me.lblProfFinalTrecho18.Name = "lblProfFinalTrecho18"
        Me.lblProfFinalTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho18.TabIndex = 171
        Me.lblProfFinalTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho15
        '
        Me.lblProfFinalTrecho15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho15.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho15.Location = New System.Drawing.Point(416, 370)
        Me.lblProfFinalTrecho15.Name = "lblProfFinalTrecho15"
        Me.lblProfFinalTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho15.TabIndex = 170
        Me.lblProfFinalTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho14
        '
        Me.lblProfFinalTrecho14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho14.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho14.Location = New System.Drawing.Point(416, 347)
        Me.lblProfFinalTrecho14.Name = "lblProfFinalTrecho14"
        Me.lblProfFinalTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho14.TabIndex = 169
        Me.lblProfFinalTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho13
        '
        Me.lblProfFinalTrecho13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho13.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho13.Location = New System.Drawing.Point(416, 324)
        Me.lblProfFinalTrecho13.Name = "lblProfFinalTrecho13"
        Me.lblProfFinalTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho13.TabIndex = 168
        Me.lblProfFinalTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho17
        '
        Me.lblProfFinalTrecho17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho17.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho17.Location = New System.Drawing.Point(416, 416)
        Me.lblProfFinalTrecho17.Name = "lblProfFinalTrecho17"
        Me.lblProfFinalTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho17.TabIndex = 167
        Me.lblProfFinalTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho16
        '
        Me.lblProfFinalTrecho16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho16.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho16.Location = New System.Drawing.Point(416, 393)
        Me.lblProfFinalTrecho16.Name = "lblProfFinalTrecho16"
        Me.lblProfFinalTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho16.TabIndex = 166
        Me.lblProfFinalTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho12
        '
        Me.lblProfFinalTrecho12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho12.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho12.Location = New System.Drawing.Point(416, 301)
        Me.lblProfFinalTrecho12.Name = "lblProfFinalTrecho12"
        Me.lblProfFinalTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho12.TabIndex = 165
        Me.lblProfFinalTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho11
        '
        Me.lblProfFinalTrecho11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho11.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho11.Location = New System.Drawing.Point(416, 278)
        Me.lblProfFinalTrecho11.Name = "lblProfFinalTrecho11"
        Me.lblProfFinalTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho11.TabIndex = 164
        Me.lblProfFinalTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho20
        '
        Me.lblEnergiaResidualTrecho20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho20.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho20.Location = New System.Drawing.Point(337, 485)
        Me.lblEnergiaResidualTrecho20.Name = "lblEnergiaResidualTrecho20"
        Me.lblEnergiaResidualTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho20.TabIndex = 163
        Me.lblEnergiaResidualTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho19
        '
        Me.lblEnergiaResidualTrecho19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho19.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho19.Location = New System.Drawing.Point(337, 462)
        Me.lblEnergiaResidualTrecho19.Name = "lblEnergiaResidualTrecho19"
        Me.lblEnergiaResidualTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho19.TabIndex = 162
        Me.lblEnergiaResidualTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho18
        '
        Me.lblEnergiaResidualTrecho18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho18.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho18.Location = New System.Drawing.Point(337, 439)
        Me.lblEnergiaResidualTrecho18.Name = "lblEnergiaResidualTrecho18"
        Me.lblEnergiaResidualTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho18.TabIndex = 161
        Me.lblEnergiaResidualTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho15
        '
        Me.lblEnergiaResidualTrecho15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho15.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho15.Location = New System.Drawing.Point(337, 370)
        Me.lblEnergiaResidualTrecho15.Name = "lblEnergiaResidualTrecho15"
        Me.lblEnergiaResidualTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho15.TabIndex = 160
        Me.lblEnergiaResidualTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho14
        '
        Me.lblEnergiaResidualTrecho14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho14.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho14.Location = New System.Drawing.Point(337, 347)
        Me.lblEnergiaResidualTrecho14.Name = "lblEnergiaResidualTrecho14"
        Me.lblEnergiaResidualTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho14.TabIndex = 159
        Me.lblEnergiaResidualTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho13
        '
        Me.lblEnergiaResidualTrecho13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho13.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho13.Location = New System.Drawing.Point(337, 324)
        Me.lblEnergiaResidualTrecho13.Name = "lblEnergiaResidualTrecho13"
        Me.lblEnergiaResidualTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho13.TabIndex = 158
        Me.lblEnergiaResidualTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho17
        '
        Me.lblEnergiaResidualTrecho17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho17.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho17.Location = New System.Drawing.Point(337, 416)
        Me.lblEnergiaResidualTrecho17.Name = "lblEnergiaResidualTrecho17"
        Me.lblEnergiaResidualTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho17.TabIndex = 157
        Me.lblEnergiaResidualTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho16
        '
        Me.lblEnergiaResidualTrecho16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho16.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho16.Location = New System.Drawing.Point(337, 393)
        Me.lblEnergiaResidualTrecho16.Name = "lblEnergiaResidualTrecho16"
        Me.lblEnergiaResidualTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho16.TabIndex = 156
        Me.lblEnergiaResidualTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho12
        '
        Me.lblEnergiaResidualTrecho12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho12.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho12.Location = New System.Drawing.Point(337, 301)
        Me.lblEnergiaResidualTrecho12.Name = "lblEnergiaResidualTrecho12"
        Me.lblEnergiaResidualTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho12.TabIndex = 155
        Me.lblEnergiaResidualTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho11
        '
        Me.lblEnergiaResidualTrecho11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho11.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho11.Location = New System.Drawing.Point(337, 278)
        Me.lblEnergiaResidualTrecho11.Name = "lblEnergiaResidualTrecho11"
        Me.lblEnergiaResidualTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho11.TabIndex = 154
        Me.lblEnergiaResidualTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho20
        '
        Me.lblAlturaTrecho20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho20.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho20.Location = New System.Drawing.Point(258, 485)
        Me.lblAlturaTrecho20.Name = "lblAlturaTrecho20"
        Me.lblAlturaTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho20.TabIndex = 153
        Me.lblAlturaTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho19
        '
        Me.lblAlturaTrecho19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho19.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho19.Location = New System.Drawing.Point(258, 462)
        Me.lblAlturaTrecho19.Name = "lblAlturaTrecho19"
        Me.lblAlturaTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho19.TabIndex = 152
        Me.lblAlturaTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho18
        '
        Me.lblAlturaTrecho18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho18.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho18.Location = New System.Drawing.Point(258, 439)
        Me.lblAlturaTrecho18.Name = "lblAlturaTrecho18"
        Me.lblAlturaTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho18.TabIndex = 151
        Me.lblAlturaTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho15
        '
        Me.lblAlturaTrecho15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho15.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho15.Location = New System.Drawing.Point(258, 370)
        Me.lblAlturaTrecho15.Name = "lblAlturaTrecho15"
        Me.lblAlturaTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho15.TabIndex = 150
        Me.lblAlturaTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho14
        '
        Me.lblAlturaTrecho14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho14.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho14.Location = New System.Drawing.Point(258, 347)
        Me.lblAlturaTrecho14.Name = "lblAlturaTrecho14"
        Me.lblAlturaTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho14.TabIndex = 149
        Me.lblAlturaTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho13
        '
        Me.lblAlturaTrecho13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho13.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho13.Location = New System.Drawing.Point(258, 324)
        Me.lblAlturaTrecho13.Name = "lblAlturaTrecho13"
        Me.lblAlturaTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho13.TabIndex = 148
        Me.lblAlturaTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho17
        '
        Me.lblAlturaTrecho17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho17.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho17.Location = New System.Drawing.Point(258, 416)
        Me.lblAlturaTrecho17.Name = "lblAlturaTrecho17"
        Me.lblAlturaTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho17.TabIndex = 147
        Me.lblAlturaTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho16
        '
        Me.lblAlturaTrecho16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho16.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho16.Location = New System.Drawing.Point(258, 393)
        Me.lblAlturaTrecho16.Name = "lblAlturaTrecho16"
        Me.lblAlturaTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho16.TabIndex = 146
        Me.lblAlturaTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho12
        '
        Me.lblAlturaTrecho12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho12.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho12.Location = New System.Drawing.Point(258, 301)
        Me.lblAlturaTrecho12.Name = "lblAlturaTrecho12"
        Me.lblAlturaTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho12.TabIndex = 145
        Me.lblAlturaTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho11
        '
        Me.lblAlturaTrecho11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho11.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho11.Location = New System.Drawing.Point(258, 278)
        Me.lblAlturaTrecho11.Name = "lblAlturaTrecho11"
        Me.lblAlturaTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho11.TabIndex = 144
        Me.lblAlturaTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho20
        '
        Me.lblLarguraInicialTrecho20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho20.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho20.Location = New System.Drawing.Point(179, 485)
        Me.lblLarguraInicialTrecho20.Name = "lblLarguraInicialTrecho20"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
