<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaciasEmEnrocamento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SSTabBaciasEnrocamento = New System.Windows.Forms.TabControl()
        Me._SSTabBaciasEnrocamento0 = New System.Windows.Forms.TabPage()
        Me._SSTabBaciasEnrocamento1 = New System.Windows.Forms.TabPage()
        Me._SSTabBaciasEnrocamento2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.frameEntradaDados = New System.Windows.Forms.GroupBox()
        Me.lblVazaoProjeto = New System.Windows.Forms.Label()
        Me.txtVazaoProjeto = New System.Windows.Forms.TextBox()
        Me.lblLargura = New System.Windows.Forms.Label()
        Me.txtLargura = New System.Windows.Forms.TextBox()
        Me.lblProfJusante = New System.Windows.Forms.Label()
        Me.txtProfJusante = New System.Windows.Forms.TextBox()
        Me.lblDensidadeMedia = New System.Windows.Forms.Label()
        Me.txtDensidadeMedia = New System.Windows.Forms.TextBox()
        Me.lblFatorCorrecao = New System.Windows.Forms.Label()
        Me.txtFatorCorrecao = New System.Windows.Forms.TextBox()
        Me.frameIntensidadeTurbulencia = New System.Windows.Forms.GroupBox()
        Me.lblIntensidadeTurbulencia = New System.Windows.Forms.Label()
        Me.cboxIT = New System.Windows.Forms.ComboBox()
        Me.lblIntensidadeTurbulenciaAdotada = New System.Windows.Forms.Label()
        Me.lblITAdotado = New System.Windows.Forms.Label()
        Me.txtIntensidadeTurbulencia = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblVelocidadeMedia = New System.Windows.Forms.Label()
        Me.lblVelocidadeMediaResp = New System.Windows.Forms.Label()
        Me.lblVelocidadeFundo = New System.Windows.Forms.Label()
        Me.lblVelocidadeFundoResp = New System.Windows.Forms.Label()
        Me.lblCoefTurbulencia = New System.Windows.Forms.Label()
        Me.lblCoefTurbulenciaResp = New System.Windows.Forms.Label()
        Me.lblD50 = New System.Windows.Forms.Label()
        Me.lblD50Resp = New System.Windows.Forms.Label()
        Me.lblD0 = New System.Windows.Forms.Label()
        Me.lblD0Resp = New System.Windows.Forms.Label()
        Me.lblD100 = New System.Windows.Forms.Label()
        Me.lblD100Resp = New System.Windows.Forms.Label()
        Me.lblEenrocamento = New System.Windows.Forms.Label()
        Me.lblEenrocamentoResp = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdRelatorio = New System.Windows.Forms.Button()
        Me.cmdTerminar = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.cmdExportarExcel = New System.Windows.Forms.Button()
        Me.cmdTerminar2 = New System.Windows.Forms.Button()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.SSTabBaciasEnrocamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabBaciasEnrocamento.Location = New System.Drawing.Point(0, 0)
        Me.SSTabBaciasEnrocamento.SelectedIndex = 0
        Me.SSTabBaciasEnrocamento.Size = New System.Drawing.Size(573, 624)
        Me.SSTabBaciasEnrocamento.Name = "SSTabBaciasEnrocamento"
        Me._SSTabBaciasEnrocamento0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento0.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento0.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabBaciasEnrocamento0.Size = New System.Drawing.Size(565, 593)
        Me._SSTabBaciasEnrocamento0.Text = "Dados"
        Me._SSTabBaciasEnrocamento0.Name = "_SSTabBaciasEnrocamento0"
        Me._SSTabBaciasEnrocamento1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento1.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento1.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabBaciasEnrocamento1.Size = New System.Drawing.Size(565, 593)
        Me._SSTabBaciasEnrocamento1.Text = "Resultados"
        Me._SSTabBaciasEnrocamento1.Name = "_SSTabBaciasEnrocamento1"
        Me._SSTabBaciasEnrocamento2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento2.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento2.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabBaciasEnrocamento2.Size = New System.Drawing.Size(565, 593)
        Me._SSTabBaciasEnrocamento2.Text = "Relatório"
        Me._SSTabBaciasEnrocamento2.Name = "_SSTabBaciasEnrocamento2"
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(545, 90)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referência"
        Me.GroupBox1.Name = "GroupBox1"
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Size = New System.Drawing.Size(480, 58)
        Me.Label1.Text = "Dimensionamento do enrocamento de proteção a jusante de bacias de dissipação pela intensidade de turbulência do escoamento: Escarameia e May (1992)."
        Me.Label1.Name = "Label1"
        Me.cmdInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInfo.Location = New System.Drawing.Point(496, 36)
        Me.cmdInfo.Size = New System.Drawing.Size(33, 33)
        Me.cmdInfo.TabIndex = 1
        Me.cmdInfo.Text = "?"
        Me.cmdInfo.UseVisualStyleBackColor = True
        Me.cmdInfo.Name = "cmdInfo"
        Me.frameEntradaDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEntradaDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEntradaDados.Location = New System.Drawing.Point(8, 100)
        Me.frameEntradaDados.Size = New System.Drawing.Size(545, 318)
        Me.frameEntradaDados.TabStop = False
        Me.frameEntradaDados.Text = "Dados Necessários"
        Me.frameEntradaDados.Name = "frameEntradaDados"
        Me.lblVazaoProjeto.AutoSize = True
        Me.lblVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoProjeto.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoProjeto.Location = New System.Drawing.Point(33, 34)
        Me.lblVazaoProjeto.Text = "Vazão de Projeto - Qp (m³/s)"
        Me.lblVazaoProjeto.Name = "lblVazaoProjeto"
        Me.txtVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoProjeto.Location = New System.Drawing.Point(353, 26)
        Me.txtVazaoProjeto.Size = New System.Drawing.Size(129, 27)
        Me.txtVazaoProjeto.TabIndex = 2
        Me.txtVazaoProjeto.Name = "txtVazaoProjeto"
        Me.lblLargura.AutoSize = True
        Me.lblLargura.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura.ForeColor = System.Drawing.Color.Black
        Me.lblLargura.Location = New System.Drawing.Point(33, 65)
        Me.lblLargura.Text = "Largura da Bacia - b (m)"
        Me.lblLargura.Name = "lblLargura"
        Me.txtLargura.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura.Location = New System.Drawing.Point(353, 57)
        Me.txtLargura.Size = New System.Drawing.Size(129, 27)
        Me.txtLargura.TabIndex = 3
        Me.txtLargura.Name = "txtLargura"
        Me.lblProfJusante.AutoSize = True
        Me.lblProfJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfJusante.ForeColor = System.Drawing.Color.Black
        Me.lblProfJusante.Location = New System.Drawing.Point(33, 96)
        Me.lblProfJusante.Text = "Profundidade de Jusante - y (m)"
        Me.lblProfJusante.Name = "lblProfJusante"
        Me.txtProfJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfJusante.Location = New System.Drawing.Point(353, 88)
        Me.txtProfJusante.Size = New System.Drawing.Size(129, 27)
        Me.txtProfJusante.TabIndex = 4
        Me.txtProfJusante.Name = "txtProfJusante"
        Me.lblDensidadeMedia.AutoSize = True
        Me.lblDensidadeMedia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensidadeMedia.ForeColor = System.Drawing.Color.Black
        Me.lblDensidadeMedia.Location = New System.Drawing.Point(33, 127)
        Me.lblDensidadeMedia.Text = "Densidade Média das Pedras - S"
        Me.lblDensidadeMedia.Name = "lblDensidadeMedia"
        Me.txtDensidadeMedia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDensidadeMedia.Location = New System.Drawing.Point(353, 119)
        Me.txtDensidadeMedia.Size = New System.Drawing.Size(129, 27)
        Me.txtDensidadeMedia.TabIndex = 5
        Me.txtDensidadeMedia.Name = "txtDensidadeMedia"
        Me.lblFatorCorrecao.AutoSize = True
        Me.lblFatorCorrecao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFatorCorrecao.ForeColor = System.Drawing.Color.Black
        Me.lblFatorCorrecao.Location = New System.Drawing.Point(33, 158)
        Me.lblFatorCorrecao.Text = "Fator de Correção Granulométrica - K"
        Me.lblFatorCorrecao.Name = "lblFatorCorrecao"
        Me.txtFatorCorrecao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFatorCorrecao.Location = New System.Drawing.Point(353, 150)
        Me.txtFatorCorrecao.Size = New System.Drawing.Size(129, 27)
        Me.txtFatorCorrecao.TabIndex = 6
        Me.txtFatorCorrecao.Name = "txtFatorCorrecao"
        Me.frameIntensidadeTurbulencia.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameIntensidadeTurbulencia.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameIntensidadeTurbulencia.Location = New System.Drawing.Point(6, 186)
        Me.frameIntensidadeTurbulencia.Size = New System.Drawing.Size(533, 120)
        Me.frameIntensidadeTurbulencia.TabStop = False
        Me.frameIntensidadeTurbulencia.Text = "Intensidade de Turbulência"
        Me.frameIntensidadeTurbulencia.Name = "frameIntensidadeTurbulencia"
        Me.lblIntensidadeTurbulencia.AutoSize = True
        Me.lblIntensidadeTurbulencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensidadeTurbulencia.ForeColor = System.Drawing.Color.Black
        Me.lblIntensidadeTurbulencia.Location = New System.Drawing.Point(6, 44)
        Me.lblIntensidadeTurbulencia.Text = "IT"
        Me.lblIntensidadeTurbulencia.Name = "lblIntensidadeTurbulencia"
        Me.cboxIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxIT.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxIT.ForeColor = System.Drawing.Color.Black
        Me.cboxIT.Location = New System.Drawing.Point(33, 40)
        Me.cboxIT.Size = New System.Drawing.Size(300, 26)
        Me.cboxIT.TabIndex = 7
        Me.cboxIT.Name = "cboxIT"
        Me.lblIntensidadeTurbulenciaAdotada.BackColor = System.Drawing.Color.Gainsboro
        Me.lblIntensidadeTurbulenciaAdotada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntensidadeTurbulenciaAdotada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensidadeTurbulenciaAdotada.ForeColor = System.Drawing.Color.Black
        Me.lblIntensidadeTurbulenciaAdotada.Location = New System.Drawing.Point(339, 41)
        Me.lblIntensidadeTurbulenciaAdotada.Size = New System.Drawing.Size(106, 23)
        Me.lblIntensidadeTurbulenciaAdotada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIntensidadeTurbulenciaAdotada.Name = "lblIntensidadeTurbulenciaAdotada"
        Me.lblITAdotado.AutoSize = True
        Me.lblITAdotado.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITAdotado.ForeColor = System.Drawing.Color.Black
        Me.lblITAdotado.Location = New System.Drawing.Point(33, 82)
        Me.lblITAdotado.Text = "IT Adotado"
        Me.lblITAdotado.Name = "lblITAdotado"
        Me.txtIntensidadeTurbulencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntensidadeTurbulencia.Location = New System.Drawing.Point(339, 75)
        Me.txtIntensidadeTurbulencia.Size = New System.Drawing.Size(106, 27)
        Me.txtIntensidadeTurbulencia.TabIndex = 8
        Me.txtIntensidadeTurbulencia.Name = "txtIntensidadeTurbulencia"
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 424)
        Me.GroupBox3.Size = New System.Drawing.Size(545, 160)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        Me.GroupBox3.Name = "GroupBox3"
        Me.cmdCalcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular.Location = New System.Drawing.Point(156, 30)
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 9
        Me.cmdCalcular.Text = "C&alcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Location = New System.Drawing.Point(274, 30)
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.TabIndex = 10
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.ProgressBar1.Location = New System.Drawing.Point(156, 70)
        Me.ProgressBar1.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(231, 105)
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 11
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        Me.cmdOk.Name = "cmdOk"
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox5.Size = New System.Drawing.Size(544, 300)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Parâmetros Hidráulicos"
        Me.GroupBox5.Name = "GroupBox5"
        Me.lblVelocidadeMedia.AutoSize = True
        Me.lblVelocidadeMedia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeMedia.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeMedia.Location = New System.Drawing.Point(20, 40)
        Me.lblVelocidadeMedia.Text = "Velocidade Média a Jusante - U (m/s)"
        Me.lblVelocidadeMedia.Name = "lblVelocidadeMedia"
        Me.lblVelocidadeMediaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeMediaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeMediaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeMediaResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeMediaResp.Location = New System.Drawing.Point(410, 36)
        Me.lblVelocidadeMediaResp.Size = New System.Drawing.Size(106, 23)
        Me.lblVelocidadeMediaResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVelocidadeMediaResp.Name = "lblVelocidadeMediaResp"
        Me.lblVelocidadeFundo.AutoSize = True
        Me.lblVelocidadeFundo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFundo.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFundo.Location = New System.Drawing.Point(20, 76)
        Me.lblVelocidadeFundo.Text = "Velocidade Junto ao Fundo - Vb = 0,74 U (m/s)"
        Me.lblVelocidadeFundo.Name = "lblVelocidadeFundo"
        Me.lblVelocidadeFundoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeFundoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeFundoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFundoResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFundoResp.Location = New System.Drawing.Point(410, 72)
        Me.lblVelocidadeFundoResp.Size = New System.Drawing.Size(106, 23)
        Me.lblVelocidadeFundoResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVelocidadeFundoResp.Name = "lblVelocidadeFundoResp"
        Me.lblCoefTurbulencia.AutoSize = True
        Me.lblCoefTurbulencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefTurbulencia.ForeColor = System.Drawing.Color.Black
        Me.lblCoefTurbulencia.Location = New System.Drawing.Point(20, 112)
        Me.lblCoefTurbulencia.Text = "Coeficiente de Turbulência - Ct"
        Me.lblCoefTurbulencia.Name = "lblCoefTurbulencia"
        Me.lblCoefTurbulenciaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCoefTurbulenciaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCoefTurbulenciaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefTurbulenciaResp.ForeColor = System.Drawing.Color.Black
        Me.lblCoefTurbulenciaResp.Location = New System.Drawing.Point(410, 108)
        Me.lblCoefTurbulenciaResp.Size = New System.Drawing.Size(106, 23)
        Me.lblCoefTurbulenciaResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCoefTurbulenciaResp.Name = "lblCoefTurbulenciaResp"
        Me.lblD50.AutoSize = True
        Me.lblD50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50.ForeColor = System.Drawing.Color.Black
        Me.lblD50.Location = New System.Drawing.Point(20, 148)
        Me.lblD50.Text = "Diâmetro Médio do Enrocamento - D50 (m)"
        Me.lblD50.Name = "lblD50"
        Me.lblD50Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD50Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD50Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD50Resp.Location = New System.Drawing.Point(410, 144)
        Me.lblD50Resp.Size = New System.Drawing.Size(106, 23)
        Me.lblD50Resp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblD50Resp.Name = "lblD50Resp"
        Me.lblD0.AutoSize = True
        Me.lblD0.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD0.ForeColor = System.Drawing.Color.Black
        Me.lblD0.Location = New System.Drawing.Point(20, 184)
        Me.lblD0.Text = "Diâmetro Mínimo do Enrocamento - D0 (m)"
        Me.lblD0.Name = "lblD0"
        Me.lblD0Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD0Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD0Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD0Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD0Resp.Location = New System.Drawing.Point(410, 180)
        Me.lblD0Resp.Size = New System.Drawing.Size(106, 23)
        Me.lblD0Resp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblD0Resp.Name = "lblD0Resp"
        Me.lblD100.AutoSize = True
        Me.lblD100.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD100.ForeColor = System.Drawing.Color.Black
        Me.lblD100.Location = New System.Drawing.Point(20, 220)
        Me.lblD100.Text = "Diâmetro Máximo do Enrocamento - D100 (m)"
        Me.lblD100.Name = "lblD100"
        Me.lblD100Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD100Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD100Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD100Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD100Resp.Location = New System.Drawing.Point(410, 216)
        Me.lblD100Resp.Size = New System.Drawing.Size(106, 23)
        Me.lblD100Resp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblD100Resp.Name = "lblD100Resp"
        Me.lblEenrocamento.AutoSize = True
        Me.lblEenrocamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEenrocamento.ForeColor = System.Drawing.Color.Black
        Me.lblEenrocamento.Location = New System.Drawing.Point(20, 256)
        Me.lblEenrocamento.Text = "Espessura do Enrocamento (2*D50) - e enroc (m)"
        Me.lblEenrocamento.Name = "lblEenrocamento"
        Me.lblEenrocamentoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEenrocamentoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEenrocamentoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEenrocamentoResp.ForeColor = System.Drawing.Color.Black
        Me.lblEenrocamentoResp.Location = New System.Drawing.Point(410, 252)
        Me.lblEenrocamentoResp.Size = New System.Drawing.Size(106, 23)
        Me.lblEenrocamentoResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEenrocamentoResp.Name = "lblEenrocamentoResp"
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 312)
        Me.GroupBox6.Size = New System.Drawing.Size(544, 65)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Comandos"
        Me.GroupBox6.Name = "GroupBox6"
        Me.cmdRelatorio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio.Location = New System.Drawing.Point(143, 22)
        Me.cmdRelatorio.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio.TabIndex = 12
        Me.cmdRelatorio.Text = "Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdTerminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar.Location = New System.Drawing.Point(290, 22)
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 13
        Me.cmdTerminar.Text = "Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(547, 580)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relatório"
        Me.GroupBox4.Name = "GroupBox4"
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(27, 43)
        Me.lblEntradaDados.Size = New System.Drawing.Size(494, 60)
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estruturas Hidráulicas - Bacias de Dissipação em Enrocamento"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(27, 101)
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(494, 412)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        Me.cmdExportarExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExportarExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportarExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExportarExcel.Location = New System.Drawing.Point(157, 531)
        Me.cmdExportarExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExportarExcel.TabIndex = 14
        Me.cmdExportarExcel.Text = "Exportar para Excel"
        Me.cmdExportarExcel.UseVisualStyleBackColor = True
        Me.cmdExportarExcel.Name = "cmdExportarExcel"
        Me.cmdTerminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2.Location = New System.Drawing.Point(275, 531)
        Me.cmdTerminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2.TabIndex = 15
        Me.cmdTerminar2.Text = "Terminar"
        Me.cmdTerminar2.UseVisualStyleBackColor = True
        Me.cmdTerminar2.Name = "cmdTerminar2"
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 375
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        Me.Coluna2.Name = "Coluna2"
        '
        Me.Controls.Add(Me.SSTabBaciasEnrocamento)
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento0)
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento1)
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento2)
        Me._SSTabBaciasEnrocamento0.Controls.Add(Me.GroupBox1)
        Me._SSTabBaciasEnrocamento0.Controls.Add(Me.frameEntradaDados)
        Me._SSTabBaciasEnrocamento0.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmdInfo)
        Me.frameEntradaDados.Controls.Add(Me.lblVazaoProjeto)
        Me.frameEntradaDados.Controls.Add(Me.txtVazaoProjeto)
        Me.frameEntradaDados.Controls.Add(Me.lblLargura)
        Me.frameEntradaDados.Controls.Add(Me.txtLargura)
        Me.frameEntradaDados.Controls.Add(Me.lblProfJusante)
        Me.frameEntradaDados.Controls.Add(Me.txtProfJusante)
        Me.frameEntradaDados.Controls.Add(Me.lblDensidadeMedia)
        Me.frameEntradaDados.Controls.Add(Me.txtDensidadeMedia)
        Me.frameEntradaDados.Controls.Add(Me.lblFatorCorrecao)
        Me.frameEntradaDados.Controls.Add(Me.txtFatorCorrecao)
        Me.frameEntradaDados.Controls.Add(Me.frameIntensidadeTurbulencia)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblIntensidadeTurbulencia)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.cboxIT)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblIntensidadeTurbulenciaAdotada)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblITAdotado)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.txtIntensidadeTurbulencia)
        Me.GroupBox3.Controls.Add(Me.cmdCalcular)
        Me.GroupBox3.Controls.Add(Me.cmdCancelar)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.cmdOk)
        Me._SSTabBaciasEnrocamento1.Controls.Add(Me.GroupBox5)
        Me._SSTabBaciasEnrocamento1.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeMedia)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeMediaResp)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeFundo)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeFundoResp)
        Me.GroupBox5.Controls.Add(Me.lblCoefTurbulencia)
        Me.GroupBox5.Controls.Add(Me.lblCoefTurbulenciaResp)
        Me.GroupBox5.Controls.Add(Me.lblD50)
        Me.GroupBox5.Controls.Add(Me.lblD50Resp)
        Me.GroupBox5.Controls.Add(Me.lblD0)
        Me.GroupBox5.Controls.Add(Me.lblD0Resp)
        Me.GroupBox5.Controls.Add(Me.lblD100)
        Me.GroupBox5.Controls.Add(Me.lblD100Resp)
        Me.GroupBox5.Controls.Add(Me.lblEenrocamento)
        Me.GroupBox5.Controls.Add(Me.lblEenrocamentoResp)
        Me.GroupBox6.Controls.Add(Me.cmdRelatorio)
        Me.GroupBox6.Controls.Add(Me.cmdTerminar)
        Me._SSTabBaciasEnrocamento2.Controls.Add(Me.GroupBox4)
        Me.GroupBox4.Controls.Add(Me.lblEntradaDados)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioDados)
        Me.GroupBox4.Controls.Add(Me.cmdExportarExcel)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar2)
        '
        'frmBaciasEmEnrocamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(571, 622)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmBaciasEmEnrocamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Bacias de Dissipação em Enrocamento"
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SSTabBaciasEnrocamento As System.Windows.Forms.TabControl
    Friend WithEvents _SSTabBaciasEnrocamento0 As System.Windows.Forms.TabPage
    Friend WithEvents _SSTabBaciasEnrocamento1 As System.Windows.Forms.TabPage
    Friend WithEvents _SSTabBaciasEnrocamento2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents frameEntradaDados As System.Windows.Forms.GroupBox
    Friend WithEvents lblVazaoProjeto As System.Windows.Forms.Label
    Friend WithEvents txtVazaoProjeto As System.Windows.Forms.TextBox
    Friend WithEvents lblLargura As System.Windows.Forms.Label
    Friend WithEvents txtLargura As System.Windows.Forms.TextBox
    Friend WithEvents lblProfJusante As System.Windows.Forms.Label
    Friend WithEvents txtProfJusante As System.Windows.Forms.TextBox
    Friend WithEvents lblDensidadeMedia As System.Windows.Forms.Label
    Friend WithEvents txtDensidadeMedia As System.Windows.Forms.TextBox
    Friend WithEvents lblFatorCorrecao As System.Windows.Forms.Label
    Friend WithEvents txtFatorCorrecao As System.Windows.Forms.TextBox
    Friend WithEvents frameIntensidadeTurbulencia As System.Windows.Forms.GroupBox
    Friend WithEvents lblIntensidadeTurbulencia As System.Windows.Forms.Label
    Friend WithEvents cboxIT As System.Windows.Forms.ComboBox
    Friend WithEvents lblIntensidadeTurbulenciaAdotada As System.Windows.Forms.Label
    Friend WithEvents lblITAdotado As System.Windows.Forms.Label
    Friend WithEvents txtIntensidadeTurbulencia As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCalcular As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVelocidadeMedia As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeMediaResp As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeFundo As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeFundoResp As System.Windows.Forms.Label
    Friend WithEvents lblCoefTurbulencia As System.Windows.Forms.Label
    Friend WithEvents lblCoefTurbulenciaResp As System.Windows.Forms.Label
    Friend WithEvents lblD50 As System.Windows.Forms.Label
    Friend WithEvents lblD50Resp As System.Windows.Forms.Label
    Friend WithEvents lblD0 As System.Windows.Forms.Label
    Friend WithEvents lblD0Resp As System.Windows.Forms.Label
    Friend WithEvents lblD100 As System.Windows.Forms.Label
    Friend WithEvents lblD100Resp As System.Windows.Forms.Label
    Friend WithEvents lblEenrocamento As System.Windows.Forms.Label
    Friend WithEvents lblEenrocamentoResp As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRelatorio As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents cmdExportarExcel As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar2 As System.Windows.Forms.Button
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
