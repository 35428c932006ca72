<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegimeEscoamento
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblVazao_regime As System.Windows.Forms.Label
    Friend WithEvents txtVazao_regime As System.Windows.Forms.TextBox
    Friend WithEvents lblLargura_regime As System.Windows.Forms.Label
    Friend WithEvents txtLargura_regime As System.Windows.Forms.TextBox
    Friend WithEvents lblAltura_regime As System.Windows.Forms.Label
    Friend WithEvents txtAltura_regime As System.Windows.Forms.TextBox
    Friend WithEvents lblComprimento_regime As System.Windows.Forms.Label
    Friend WithEvents txtComprimento_regime As System.Windows.Forms.TextBox
    Friend WithEvents fraRegime2 As System.Windows.Forms.GroupBox
    Friend WithEvents fraRegime1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCalcular_regime As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar_regime As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabRegime_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents lblAngulo As System.Windows.Forms.Label
    Friend WithEvents lblAngulo_resp As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_critica As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_critica_resp As System.Windows.Forms.Label
    Friend WithEvents lblAltura_relativa As System.Windows.Forms.Label
    Friend WithEvents lblAltura_relativa_resp As System.Windows.Forms.Label
    Friend WithEvents lblLimite_superior As System.Windows.Forms.Label
    Friend WithEvents lblLimite_superior_resp As System.Windows.Forms.Label
    Friend WithEvents lblRegime As System.Windows.Forms.Label
    Friend WithEvents lblRegime_resp As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents lblTipo_resp As System.Windows.Forms.Label
    Friend WithEvents fraRegime3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRelatorio_regime As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar1_regime As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabRegime_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fraRegime7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar3_regime As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabRegime_TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SSTabRegime As System.Windows.Forms.TabControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblVazao_regime = New System.Windows.Forms.Label()
        Me.txtVazao_regime = New System.Windows.Forms.TextBox()
        Me.lblLargura_regime = New System.Windows.Forms.Label()
        Me.txtLargura_regime = New System.Windows.Forms.TextBox()
        Me.lblAltura_regime = New System.Windows.Forms.Label()
        Me.txtAltura_regime = New System.Windows.Forms.TextBox()
        Me.lblComprimento_regime = New System.Windows.Forms.Label()
        Me.txtComprimento_regime = New System.Windows.Forms.TextBox()
        Me.fraRegime2 = New System.Windows.Forms.GroupBox()
        Me.fraRegime1 = New System.Windows.Forms.GroupBox()
        Me.cmdCalcular_regime = New System.Windows.Forms.Button()
        Me.cmdCancelar_regime = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._SSTabRegime_TabPage0 = New System.Windows.Forms.TabPage()
        Me.lblAngulo = New System.Windows.Forms.Label()
        Me.lblAngulo_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica_resp = New System.Windows.Forms.Label()
        Me.lblAltura_relativa = New System.Windows.Forms.Label()
        Me.lblAltura_relativa_resp = New System.Windows.Forms.Label()
        Me.lblLimite_superior = New System.Windows.Forms.Label()
        Me.lblLimite_superior_resp = New System.Windows.Forms.Label()
        Me.lblRegime = New System.Windows.Forms.Label()
        Me.lblRegime_resp = New System.Windows.Forms.Label()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.lblTipo_resp = New System.Windows.Forms.Label()
        Me.fraRegime3 = New System.Windows.Forms.GroupBox()
        Me.cmdRelatorio_regime = New System.Windows.Forms.Button()
        Me.cmdTerminar1_regime = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me._SSTabRegime_TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fraRegime7 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdTerminar3_regime = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me._SSTabRegime_TabPage2 = New System.Windows.Forms.TabPage()
        Me.SSTabRegime = New System.Windows.Forms.TabControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblVazao_regime
        '
        Me.lblVazao_regime.AutoSize = True
        Me.lblVazao_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao_regime.ForeColor = System.Drawing.Color.Black
        Me.lblVazao_regime.Location = New System.Drawing.Point(12, 44)
        Me.lblVazao_regime.Name = "lblVazao_regime"
        Me.lblVazao_regime.TabIndex = 20
        Me.lblVazao_regime.Text = "Vazão (m³/s)"
        '
        'txtVazao_regime
        '
        Me.txtVazao_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao_regime.Location = New System.Drawing.Point(252, 40)
        Me.txtVazao_regime.Name = "txtVazao_regime"
        Me.txtVazao_regime.Size = New System.Drawing.Size(145, 23)
        Me.txtVazao_regime.TabIndex = 1
        '
        'lblLargura_regime
        '
        Me.lblLargura_regime.AutoSize = True
        Me.lblLargura_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura_regime.ForeColor = System.Drawing.Color.Black
        Me.lblLargura_regime.Location = New System.Drawing.Point(12, 74)
        Me.lblLargura_regime.Name = "lblLargura_regime"
        Me.lblLargura_regime.TabIndex = 21
        Me.lblLargura_regime.Text = "Largura do canal (m)"
        '
        'txtLargura_regime
        '
        Me.txtLargura_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura_regime.Location = New System.Drawing.Point(252, 70)
        Me.txtLargura_regime.Name = "txtLargura_regime"
        Me.txtLargura_regime.Size = New System.Drawing.Size(145, 23)
        Me.txtLargura_regime.TabIndex = 2
        '
        'lblAltura_regime
        '
        Me.lblAltura_regime.AutoSize = True
        Me.lblAltura_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_regime.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_regime.Location = New System.Drawing.Point(12, 104)
        Me.lblAltura_regime.Name = "lblAltura_regime"
        Me.lblAltura_regime.TabIndex = 22
        Me.lblAltura_regime.Text = "Altura do degrau S (m)"
        '
        'txtAltura_regime
        '
        Me.txtAltura_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_regime.Location = New System.Drawing.Point(252, 100)
        Me.txtAltura_regime.Name = "txtAltura_regime"
        Me.txtAltura_regime.Size = New System.Drawing.Size(145, 23)
        Me.txtAltura_regime.TabIndex = 3
        '
        'lblComprimento_regime
        '
        Me.lblComprimento_regime.AutoSize = True
        Me.lblComprimento_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_regime.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_regime.Location = New System.Drawing.Point(12, 134)
        Me.lblComprimento_regime.Name = "lblComprimento_regime"
        Me.lblComprimento_regime.TabIndex = 23
        Me.lblComprimento_regime.Text = "Comprimento do degrau l (m)"
        '
        'txtComprimento_regime
        '
        Me.txtComprimento_regime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprimento_regime.Location = New System.Drawing.Point(252, 130)
        Me.txtComprimento_regime.Name = "txtComprimento_regime"
        Me.txtComprimento_regime.Size = New System.Drawing.Size(145, 23)
        Me.txtComprimento_regime.TabIndex = 4
        '
        'fraRegime2
        '
        Me.fraRegime2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtVazao_regime, Me.lblVazao_regime, Me.txtLargura_regime, Me.lblLargura_regime, Me.txtAltura_regime, Me.lblAltura_regime, Me.txtComprimento_regime, Me.lblComprimento_regime})
        Me.fraRegime2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRegime2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRegime2.Location = New System.Drawing.Point(13, 32)
        Me.fraRegime2.Name = "fraRegime2"
        Me.fraRegime2.Size = New System.Drawing.Size(411, 180)
        Me.fraRegime2.TabIndex = 0
        Me.fraRegime2.TabStop = False
        Me.fraRegime2.Text = "Dados necessários"
        '
        'fraRegime1
        '
        Me.fraRegime1.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraRegime2})
        Me.fraRegime1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRegime1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRegime1.Location = New System.Drawing.Point(7, 3)
        Me.fraRegime1.Name = "fraRegime1"
        Me.fraRegime1.Size = New System.Drawing.Size(438, 288)
        Me.fraRegime1.TabIndex = 0
        Me.fraRegime1.TabStop = False
        Me.fraRegime1.Text = "Seções retangulares"
        '
        'cmdCalcular_regime
        '
        Me.cmdCalcular_regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_regime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_regime.Location = New System.Drawing.Point(91, 29)
        Me.cmdCalcular_regime.Name = "cmdCalcular_regime"
        Me.cmdCalcular_regime.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_regime.TabIndex = 1
        Me.cmdCalcular_regime.Text = "C&alcular"
        Me.cmdCalcular_regime.UseVisualStyleBackColor = True
        '
        'cmdCancelar_regime
        '
        Me.cmdCancelar_regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_regime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_regime.Location = New System.Drawing.Point(240, 29)
        Me.cmdCancelar_regime.Name = "cmdCancelar_regime"
        Me.cmdCancelar_regime.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_regime.TabIndex = 2
        Me.cmdCancelar_regime.Text = "&Cancelar"
        Me.cmdCancelar_regime.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(91, 65)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(261, 23)
        Me.ProgressBar1.TabIndex = 3
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(179, 94)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.ProgressBar1, Me.cmdCancelar_regime, Me.cmdCalcular_regime})
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        '_SSTabRegime_TabPage0
        '
        Me._SSTabRegime_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRegime_TabPage0.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.fraRegime1})
        Me._SSTabRegime_TabPage0.Name = "_SSTabRegime_TabPage0"
        Me._SSTabRegime_TabPage0.TabIndex = 0
        Me._SSTabRegime_TabPage0.Text = "Dados"
        '
        'lblAngulo
        '
        Me.lblAngulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAngulo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngulo.ForeColor = System.Drawing.Color.Black
        Me.lblAngulo.Location = New System.Drawing.Point(15, 40)
        Me.lblAngulo.Name = "lblAngulo"
        Me.lblAngulo.Size = New System.Drawing.Size(245, 20)
        Me.lblAngulo.TabIndex = 20
        Me.lblAngulo.Text = "Ângulo da escada θ (graus)"
        '
        'lblAngulo_resp
        '
        Me.lblAngulo_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAngulo_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAngulo_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngulo_resp.ForeColor = System.Drawing.Color.Black
        Me.lblAngulo_resp.Location = New System.Drawing.Point(266, 40)
        Me.lblAngulo_resp.Name = "lblAngulo_resp"
        Me.lblAngulo_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblAngulo_resp.TabIndex = 40
        Me.lblAngulo_resp.Text = " "
        Me.lblAngulo_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_critica
        '
        Me.lblProfundidade_critica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica.Location = New System.Drawing.Point(15, 61)
        Me.lblProfundidade_critica.Name = "lblProfundidade_critica"
        Me.lblProfundidade_critica.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_critica.TabIndex = 21
        Me.lblProfundidade_critica.Text = "Prof. crítica dc (m)"
        '
        'lblProfundidade_critica_resp
        '
        Me.lblProfundidade_critica_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_critica_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica_resp.Location = New System.Drawing.Point(266, 61)
        Me.lblProfundidade_critica_resp.Name = "lblProfundidade_critica_resp"
        Me.lblProfundidade_critica_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_critica_resp.TabIndex = 41
        Me.lblProfundidade_critica_resp.Text = " "
        Me.lblProfundidade_critica_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAltura_relativa
        '
        Me.lblAltura_relativa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAltura_relativa.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_relativa.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_relativa.Location = New System.Drawing.Point(15, 82)
        Me.lblAltura_relativa.Name = "lblAltura_relativa"
        Me.lblAltura_relativa.Size = New System.Drawing.Size(245, 20)
        Me.lblAltura_relativa.TabIndex = 22
        Me.lblAltura_relativa.Text = "Altura relativa S/dc"
        '
        'lblAltura_relativa_resp
        '
        Me.lblAltura_relativa_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAltura_relativa_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAltura_relativa_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_relativa_resp.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_relativa_resp.Location = New System.Drawing.Point(266, 82)
        Me.lblAltura_relativa_resp.Name = "lblAltura_relativa_resp"
        Me.lblAltura_relativa_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblAltura_relativa_resp.TabIndex = 42
        Me.lblAltura_relativa_resp.Text = " "
        Me.lblAltura_relativa_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLimite_superior
        '
        Me.lblLimite_superior.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLimite_superior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimite_superior.ForeColor = System.Drawing.Color.Black
        Me.lblLimite_superior.Location = New System.Drawing.Point(15, 103)
        Me.lblLimite_superior.Name = "lblLimite_superior"
        Me.lblLimite_superior.Size = New System.Drawing.Size(245, 20)
        Me.lblLimite_superior.TabIndex = 23
        Me.lblLimite_superior.Text = "Limite do Skimming Flow (S/dc)"
        '
        'lblLimite_superior_resp
        '
        Me.lblLimite_superior_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLimite_superior_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLimite_superior_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimite_superior_resp.ForeColor = System.Drawing.Color.Black
        Me.lblLimite_superior_resp.Location = New System.Drawing.Point(266, 103)
        Me.lblLimite_superior_resp.Name = "lblLimite_superior_resp"
        Me.lblLimite_superior_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblLimite_superior_resp.TabIndex = 43
        Me.lblLimite_superior_resp.Text = " "
        Me.lblLimite_superior_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRegime
        '
        Me.lblRegime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegime.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegime.ForeColor = System.Drawing.Color.Black
        Me.lblRegime.Location = New System.Drawing.Point(15, 124)
        Me.lblRegime.Name = "lblRegime"
        Me.lblRegime.Size = New System.Drawing.Size(245, 20)
        Me.lblRegime.TabIndex = 24
        Me.lblRegime.Text = "Regime de escoamento"
        '
        'lblRegime_resp
        '
        Me.lblRegime_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRegime_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegime_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegime_resp.ForeColor = System.Drawing.Color.Black
        Me.lblRegime_resp.Location = New System.Drawing.Point(266, 124)
        Me.lblRegime_resp.Name = "lblRegime_resp"
        Me.lblRegime_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblRegime_resp.TabIndex = 44
        Me.lblRegime_resp.Text = " "
        Me.lblRegime_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTipo
        '
        Me.lblTipo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTipo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.ForeColor = System.Drawing.Color.Black
        Me.lblTipo.Location = New System.Drawing.Point(15, 145)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(245, 20)
        Me.lblTipo.TabIndex = 25
        Me.lblTipo.Text = "Tipo de Skimming Flow"
        '
        'lblTipo_resp
        '
        Me.lblTipo_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTipo_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTipo_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo_resp.ForeColor = System.Drawing.Color.Black
        Me.lblTipo_resp.Location = New System.Drawing.Point(266, 145)
        Me.lblTipo_resp.Name = "lblTipo_resp"
        Me.lblTipo_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblTipo_resp.TabIndex = 45
        Me.lblTipo_resp.Text = " "
        Me.lblTipo_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraRegime3
        '
        Me.fraRegime3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblAngulo, Me.lblAngulo_resp, Me.lblProfundidade_critica, Me.lblProfundidade_critica_resp, Me.lblAltura_relativa, Me.lblAltura_relativa_resp, Me.lblLimite_superior, Me.lblLimite_superior_resp, Me.lblRegime, Me.lblRegime_resp, Me.lblTipo, Me.lblTipo_resp})
        Me.fraRegime3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRegime3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRegime3.Location = New System.Drawing.Point(7, 3)
        Me.fraRegime3.Name = "fraRegime3"
        Me.fraRegime3.Size = New System.Drawing.Size(438, 320)
        Me.fraRegime3.TabIndex = 0
        Me.fraRegime3.TabStop = False
        Me.fraRegime3.Text = "Parâmetros Hidráulicos"
        '
        'cmdRelatorio_regime
        '
        Me.cmdRelatorio_regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio_regime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio_regime.Location = New System.Drawing.Point(100, 35)
        Me.cmdRelatorio_regime.Name = "cmdRelatorio_regime"
        Me.cmdRelatorio_regime.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio_regime.TabIndex = 1
        Me.cmdRelatorio_regime.Text = "&Relatório"
        Me.cmdRelatorio_regime.UseVisualStyleBackColor = True
        '
        'cmdTerminar1_regime
        '
        Me.cmdTerminar1_regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_regime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_regime.Location = New System.Drawing.Point(224, 35)
        Me.cmdTerminar1_regime.Name = "cmdTerminar1_regime"
        Me.cmdTerminar1_regime.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_regime.TabIndex = 2
        Me.cmdTerminar1_regime.Text = "&Terminar"
        Me.cmdTerminar1_regime.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdTerminar1_regime, Me.cmdRelatorio_regime})
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        '_SSTabRegime_TabPage1
        '
        Me._SSTabRegime_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRegime_TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2, Me.fraRegime3})
        Me._SSTabRegime_TabPage1.Name = "_SSTabRegime_TabPage1"
        Me._SSTabRegime_TabPage1.TabIndex = 1
        Me._SSTabRegime_TabPage1.Text = "Resultados"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(13, 33)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(412, 60)
        Me.lblEntradaDados.TabIndex = 67
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Regime de Escoamento"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(13, 92)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(412, 214)
        Me.GridRelatorioDados.TabIndex = 66
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 300
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'fraRegime7
        '
        Me.fraRegime7.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblEntradaDados, Me.GridRelatorioDados})
        Me.fraRegime7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRegime7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRegime7.Location = New System.Drawing.Point(7, 3)
        Me.fraRegime7.Name = "fraRegime7"
        Me.fraRegime7.Size = New System.Drawing.Size(438, 320)
        Me.fraRegime7.TabIndex = 0
        Me.fraRegime7.TabStop = False
        Me.fraRegime7.Text = "Relatório:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(100, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Exportar para Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdTerminar3_regime
        '
        Me.cmdTerminar3_regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_regime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_regime.Location = New System.Drawing.Point(224, 36)
        Me.cmdTerminar3_regime.Name = "cmdTerminar3_regime"
        Me.cmdTerminar3_regime.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_regime.TabIndex = 3
        Me.cmdTerminar3_regime.Text = "&Terminar"
        Me.cmdTerminar3_regime.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.cmdTerminar3_regime})
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        '_SSTabRegime_TabPage2
        '
        Me._SSTabRegime_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRegime_TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox4, Me.fraRegime7})
        Me._SSTabRegime_TabPage2.Name = "_SSTabRegime_TabPage2"
        Me._SSTabRegime_TabPage2.TabIndex = 2
        Me._SSTabRegime_TabPage2.Text = "Relatório"
        '
        'SSTabRegime
        '
        Me.SSTabRegime.Controls.AddRange(New System.Windows.Forms.Control() {Me._SSTabRegime_TabPage0, Me._SSTabRegime_TabPage1, Me._SSTabRegime_TabPage2})
        Me.SSTabRegime.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabRegime.Location = New System.Drawing.Point(1, 1)
        Me.SSTabRegime.Name = "SSTabRegime"
        Me.SSTabRegime.SelectedIndex = 0
        Me.SSTabRegime.Size = New System.Drawing.Size(462, 461)
        Me.SSTabRegime.TabIndex = 0
        '
        'frmRegimeEscoamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(462, 460)
        Me.Controls.Add(Me.SSTabRegime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmRegimeEscoamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regime de Escoamento em Degraus"
        Me.ResumeLayout(False)

    End Sub
End Class
