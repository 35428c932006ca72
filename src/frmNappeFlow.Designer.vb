<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNappeFlow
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
    Friend WithEvents lblVazao_nappe As System.Windows.Forms.Label
    Friend WithEvents txtVazao_nappe As System.Windows.Forms.TextBox
    Friend WithEvents lblLargura_nappe As System.Windows.Forms.Label
    Friend WithEvents txtLargura_nappe As System.Windows.Forms.TextBox
    Friend WithEvents lblAltura_nappe As System.Windows.Forms.Label
    Friend WithEvents txtAltura_nappe As System.Windows.Forms.TextBox
    Friend WithEvents lblComprimento_nappe As System.Windows.Forms.Label
    Friend WithEvents txtComprimento_nappe As System.Windows.Forms.TextBox
    Friend WithEvents lblAltura_total_nappe As System.Windows.Forms.Label
    Friend WithEvents txtAltura_total_nappe As System.Windows.Forms.TextBox
    Friend WithEvents fraNappe2 As System.Windows.Forms.GroupBox
    Friend WithEvents fraNappe1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCalcular_nappe As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar_nappe As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabNappe_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents lblNumero_degraus As System.Windows.Forms.Label
    Friend WithEvents lblNumero_degraus_resp As System.Windows.Forms.Label
    Friend WithEvents lblNumero_quedas As System.Windows.Forms.Label
    Friend WithEvents lblNumero_de_quedas_resp As System.Windows.Forms.Label
    Friend WithEvents lblComprimento_de_queda As System.Windows.Forms.Label
    Friend WithEvents lblComprimento_de_queda_resp As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_anterior As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_anterior_resp As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_posterior As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_posterior_resp As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_conjugada As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_conjugada_resp As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_critica As System.Windows.Forms.Label
    Friend WithEvents lblProfundidade_critica_resp As System.Windows.Forms.Label
    Friend WithEvents lblComp_do_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblComp_do_ressalto_resp As System.Windows.Forms.Label
    Friend WithEvents fraNappe3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRelatorio_nappe As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar1_nappe As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabNappe_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fraNappe7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar3_nappe As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTabNappe_TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SSTabNappe As System.Windows.Forms.TabControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblVazao_nappe = New System.Windows.Forms.Label()
        Me.txtVazao_nappe = New System.Windows.Forms.TextBox()
        Me.lblLargura_nappe = New System.Windows.Forms.Label()
        Me.txtLargura_nappe = New System.Windows.Forms.TextBox()
        Me.lblAltura_nappe = New System.Windows.Forms.Label()
        Me.txtAltura_nappe = New System.Windows.Forms.TextBox()
        Me.lblComprimento_nappe = New System.Windows.Forms.Label()
        Me.txtComprimento_nappe = New System.Windows.Forms.TextBox()
        Me.lblAltura_total_nappe = New System.Windows.Forms.Label()
        Me.txtAltura_total_nappe = New System.Windows.Forms.TextBox()
        Me.fraNappe2 = New System.Windows.Forms.GroupBox()
        Me.fraNappe1 = New System.Windows.Forms.GroupBox()
        Me.cmdCalcular_nappe = New System.Windows.Forms.Button()
        Me.cmdCancelar_nappe = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._SSTabNappe_TabPage0 = New System.Windows.Forms.TabPage()
        Me.lblNumero_degraus = New System.Windows.Forms.Label()
        Me.lblNumero_degraus_resp = New System.Windows.Forms.Label()
        Me.lblNumero_quedas = New System.Windows.Forms.Label()
        Me.lblNumero_de_quedas_resp = New System.Windows.Forms.Label()
        Me.lblComprimento_de_queda = New System.Windows.Forms.Label()
        Me.lblComprimento_de_queda_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_anterior = New System.Windows.Forms.Label()
        Me.lblProfundidade_anterior_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_posterior = New System.Windows.Forms.Label()
        Me.lblProfundidade_posterior_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_conjugada = New System.Windows.Forms.Label()
        Me.lblProfundidade_conjugada_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica_resp = New System.Windows.Forms.Label()
        Me.lblComp_do_ressalto = New System.Windows.Forms.Label()
        Me.lblComp_do_ressalto_resp = New System.Windows.Forms.Label()
        Me.fraNappe3 = New System.Windows.Forms.GroupBox()
        Me.cmdRelatorio_nappe = New System.Windows.Forms.Button()
        Me.cmdTerminar1_nappe = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me._SSTabNappe_TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fraNappe7 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdTerminar3_nappe = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me._SSTabNappe_TabPage2 = New System.Windows.Forms.TabPage()
        Me.SSTabNappe = New System.Windows.Forms.TabControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblVazao_nappe
        '
        Me.lblVazao_nappe.AutoSize = True
        Me.lblVazao_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao_nappe.ForeColor = System.Drawing.Color.Black
        Me.lblVazao_nappe.Location = New System.Drawing.Point(12, 44)
        Me.lblVazao_nappe.Name = "lblVazao_nappe"
        Me.lblVazao_nappe.TabIndex = 20
        Me.lblVazao_nappe.Text = "Vazão (m³/s)"
        '
        'txtVazao_nappe
        '
        Me.txtVazao_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao_nappe.Location = New System.Drawing.Point(252, 40)
        Me.txtVazao_nappe.Name = "txtVazao_nappe"
        Me.txtVazao_nappe.Size = New System.Drawing.Size(145, 23)
        Me.txtVazao_nappe.TabIndex = 1
        '
        'lblLargura_nappe
        '
        Me.lblLargura_nappe.AutoSize = True
        Me.lblLargura_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura_nappe.ForeColor = System.Drawing.Color.Black
        Me.lblLargura_nappe.Location = New System.Drawing.Point(12, 74)
        Me.lblLargura_nappe.Name = "lblLargura_nappe"
        Me.lblLargura_nappe.TabIndex = 21
        Me.lblLargura_nappe.Text = "Largura do canal (m)"
        '
        'txtLargura_nappe
        '
        Me.txtLargura_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura_nappe.Location = New System.Drawing.Point(252, 70)
        Me.txtLargura_nappe.Name = "txtLargura_nappe"
        Me.txtLargura_nappe.Size = New System.Drawing.Size(145, 23)
        Me.txtLargura_nappe.TabIndex = 2
        '
        'lblAltura_nappe
        '
        Me.lblAltura_nappe.AutoSize = True
        Me.lblAltura_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_nappe.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_nappe.Location = New System.Drawing.Point(12, 104)
        Me.lblAltura_nappe.Name = "lblAltura_nappe"
        Me.lblAltura_nappe.TabIndex = 22
        Me.lblAltura_nappe.Text = "Altura do degrau (m)"
        '
        'txtAltura_nappe
        '
        Me.txtAltura_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_nappe.Location = New System.Drawing.Point(252, 100)
        Me.txtAltura_nappe.Name = "txtAltura_nappe"
        Me.txtAltura_nappe.Size = New System.Drawing.Size(145, 23)
        Me.txtAltura_nappe.TabIndex = 3
        '
        'lblComprimento_nappe
        '
        Me.lblComprimento_nappe.AutoSize = True
        Me.lblComprimento_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_nappe.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_nappe.Location = New System.Drawing.Point(12, 134)
        Me.lblComprimento_nappe.Name = "lblComprimento_nappe"
        Me.lblComprimento_nappe.TabIndex = 23
        Me.lblComprimento_nappe.Text = "Comprimento do degrau (m)"
        '
        'txtComprimento_nappe
        '
        Me.txtComprimento_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprimento_nappe.Location = New System.Drawing.Point(252, 130)
        Me.txtComprimento_nappe.Name = "txtComprimento_nappe"
        Me.txtComprimento_nappe.Size = New System.Drawing.Size(145, 23)
        Me.txtComprimento_nappe.TabIndex = 4
        '
        'lblAltura_total_nappe
        '
        Me.lblAltura_total_nappe.AutoSize = True
        Me.lblAltura_total_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_total_nappe.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_total_nappe.Location = New System.Drawing.Point(12, 164)
        Me.lblAltura_total_nappe.Name = "lblAltura_total_nappe"
        Me.lblAltura_total_nappe.TabIndex = 24
        Me.lblAltura_total_nappe.Text = "Altura total da escada (m)"
        '
        'txtAltura_total_nappe
        '
        Me.txtAltura_total_nappe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_total_nappe.Location = New System.Drawing.Point(252, 160)
        Me.txtAltura_total_nappe.Name = "txtAltura_total_nappe"
        Me.txtAltura_total_nappe.Size = New System.Drawing.Size(145, 23)
        Me.txtAltura_total_nappe.TabIndex = 5
        '
        'fraNappe2
        '
        Me.fraNappe2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtVazao_nappe, Me.lblVazao_nappe, Me.txtLargura_nappe, Me.lblLargura_nappe, Me.txtAltura_nappe, Me.lblAltura_nappe, Me.txtComprimento_nappe, Me.lblComprimento_nappe, Me.txtAltura_total_nappe, Me.lblAltura_total_nappe})
        Me.fraNappe2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNappe2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraNappe2.Location = New System.Drawing.Point(13, 32)
        Me.fraNappe2.Name = "fraNappe2"
        Me.fraNappe2.Size = New System.Drawing.Size(411, 210)
        Me.fraNappe2.TabIndex = 0
        Me.fraNappe2.TabStop = False
        Me.fraNappe2.Text = "Dados necessários"
        '
        'fraNappe1
        '
        Me.fraNappe1.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraNappe2})
        Me.fraNappe1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNappe1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraNappe1.Location = New System.Drawing.Point(7, 3)
        Me.fraNappe1.Name = "fraNappe1"
        Me.fraNappe1.Size = New System.Drawing.Size(438, 288)
        Me.fraNappe1.TabIndex = 0
        Me.fraNappe1.TabStop = False
        Me.fraNappe1.Text = "Seções retangulares"
        '
        'cmdCalcular_nappe
        '
        Me.cmdCalcular_nappe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_nappe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_nappe.Location = New System.Drawing.Point(91, 29)
        Me.cmdCalcular_nappe.Name = "cmdCalcular_nappe"
        Me.cmdCalcular_nappe.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_nappe.TabIndex = 1
        Me.cmdCalcular_nappe.Text = "C&alcular"
        Me.cmdCalcular_nappe.UseVisualStyleBackColor = True
        '
        'cmdCancelar_nappe
        '
        Me.cmdCancelar_nappe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_nappe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_nappe.Location = New System.Drawing.Point(240, 29)
        Me.cmdCancelar_nappe.Name = "cmdCancelar_nappe"
        Me.cmdCancelar_nappe.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_nappe.TabIndex = 2
        Me.cmdCancelar_nappe.Text = "&Cancelar"
        Me.cmdCancelar_nappe.UseVisualStyleBackColor = True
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
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.ProgressBar1, Me.cmdCancelar_nappe, Me.cmdCalcular_nappe})
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        '_SSTabNappe_TabPage0
        '
        Me._SSTabNappe_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabNappe_TabPage0.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.fraNappe1})
        Me._SSTabNappe_TabPage0.Name = "_SSTabNappe_TabPage0"
        Me._SSTabNappe_TabPage0.TabIndex = 0
        Me._SSTabNappe_TabPage0.Text = "Dados"
        '
        'lblNumero_degraus
        '
        Me.lblNumero_degraus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_degraus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_degraus.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_degraus.Location = New System.Drawing.Point(15, 40)
        Me.lblNumero_degraus.Name = "lblNumero_degraus"
        Me.lblNumero_degraus.Size = New System.Drawing.Size(245, 20)
        Me.lblNumero_degraus.TabIndex = 20
        Me.lblNumero_degraus.Text = "Número de degraus"
        '
        'lblNumero_degraus_resp
        '
        Me.lblNumero_degraus_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumero_degraus_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_degraus_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_degraus_resp.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_degraus_resp.Location = New System.Drawing.Point(266, 40)
        Me.lblNumero_degraus_resp.Name = "lblNumero_degraus_resp"
        Me.lblNumero_degraus_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblNumero_degraus_resp.TabIndex = 40
        Me.lblNumero_degraus_resp.Text = " "
        Me.lblNumero_degraus_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumero_quedas
        '
        Me.lblNumero_quedas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_quedas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_quedas.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_quedas.Location = New System.Drawing.Point(15, 61)
        Me.lblNumero_quedas.Name = "lblNumero_quedas"
        Me.lblNumero_quedas.Size = New System.Drawing.Size(245, 20)
        Me.lblNumero_quedas.TabIndex = 21
        Me.lblNumero_quedas.Text = "Número de Queda"
        '
        'lblNumero_de_quedas_resp
        '
        Me.lblNumero_de_quedas_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumero_de_quedas_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_de_quedas_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_de_quedas_resp.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_de_quedas_resp.Location = New System.Drawing.Point(266, 61)
        Me.lblNumero_de_quedas_resp.Name = "lblNumero_de_quedas_resp"
        Me.lblNumero_de_quedas_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblNumero_de_quedas_resp.TabIndex = 41
        Me.lblNumero_de_quedas_resp.Text = " "
        Me.lblNumero_de_quedas_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblComprimento_de_queda
        '
        Me.lblComprimento_de_queda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComprimento_de_queda.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_de_queda.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_de_queda.Location = New System.Drawing.Point(15, 82)
        Me.lblComprimento_de_queda.Name = "lblComprimento_de_queda"
        Me.lblComprimento_de_queda.Size = New System.Drawing.Size(245, 20)
        Me.lblComprimento_de_queda.TabIndex = 22
        Me.lblComprimento_de_queda.Text = "Comprimento de Queda (m)"
        '
        'lblComprimento_de_queda_resp
        '
        Me.lblComprimento_de_queda_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblComprimento_de_queda_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComprimento_de_queda_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_de_queda_resp.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_de_queda_resp.Location = New System.Drawing.Point(266, 82)
        Me.lblComprimento_de_queda_resp.Name = "lblComprimento_de_queda_resp"
        Me.lblComprimento_de_queda_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblComprimento_de_queda_resp.TabIndex = 42
        Me.lblComprimento_de_queda_resp.Text = " "
        Me.lblComprimento_de_queda_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_anterior
        '
        Me.lblProfundidade_anterior.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_anterior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_anterior.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_anterior.Location = New System.Drawing.Point(15, 103)
        Me.lblProfundidade_anterior.Name = "lblProfundidade_anterior"
        Me.lblProfundidade_anterior.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_anterior.TabIndex = 23
        Me.lblProfundidade_anterior.Text = "Prof. anterior à queda (m)"
        '
        'lblProfundidade_anterior_resp
        '
        Me.lblProfundidade_anterior_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_anterior_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_anterior_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_anterior_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_anterior_resp.Location = New System.Drawing.Point(266, 103)
        Me.lblProfundidade_anterior_resp.Name = "lblProfundidade_anterior_resp"
        Me.lblProfundidade_anterior_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_anterior_resp.TabIndex = 43
        Me.lblProfundidade_anterior_resp.Text = " "
        Me.lblProfundidade_anterior_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_posterior
        '
        Me.lblProfundidade_posterior.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_posterior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_posterior.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_posterior.Location = New System.Drawing.Point(15, 124)
        Me.lblProfundidade_posterior.Name = "lblProfundidade_posterior"
        Me.lblProfundidade_posterior.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_posterior.TabIndex = 24
        Me.lblProfundidade_posterior.Text = "Prof. posterior à queda (m)"
        '
        'lblProfundidade_posterior_resp
        '
        Me.lblProfundidade_posterior_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_posterior_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_posterior_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_posterior_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_posterior_resp.Location = New System.Drawing.Point(266, 124)
        Me.lblProfundidade_posterior_resp.Name = "lblProfundidade_posterior_resp"
        Me.lblProfundidade_posterior_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_posterior_resp.TabIndex = 44
        Me.lblProfundidade_posterior_resp.Text = " "
        Me.lblProfundidade_posterior_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_conjugada
        '
        Me.lblProfundidade_conjugada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_conjugada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_conjugada.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_conjugada.Location = New System.Drawing.Point(15, 145)
        Me.lblProfundidade_conjugada.Name = "lblProfundidade_conjugada"
        Me.lblProfundidade_conjugada.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_conjugada.TabIndex = 25
        Me.lblProfundidade_conjugada.Text = "Prof. a jusante do ressalto (m)"
        '
        'lblProfundidade_conjugada_resp
        '
        Me.lblProfundidade_conjugada_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_conjugada_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_conjugada_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_conjugada_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_conjugada_resp.Location = New System.Drawing.Point(266, 145)
        Me.lblProfundidade_conjugada_resp.Name = "lblProfundidade_conjugada_resp"
        Me.lblProfundidade_conjugada_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_conjugada_resp.TabIndex = 45
        Me.lblProfundidade_conjugada_resp.Text = " "
        Me.lblProfundidade_conjugada_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_critica
        '
        Me.lblProfundidade_critica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica.Location = New System.Drawing.Point(15, 166)
        Me.lblProfundidade_critica.Name = "lblProfundidade_critica"
        Me.lblProfundidade_critica.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_critica.TabIndex = 26
        Me.lblProfundidade_critica.Text = "Prof. crítica (m)"
        '
        'lblProfundidade_critica_resp
        '
        Me.lblProfundidade_critica_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_critica_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica_resp.Location = New System.Drawing.Point(266, 166)
        Me.lblProfundidade_critica_resp.Name = "lblProfundidade_critica_resp"
        Me.lblProfundidade_critica_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_critica_resp.TabIndex = 46
        Me.lblProfundidade_critica_resp.Text = " "
        Me.lblProfundidade_critica_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblComp_do_ressalto
        '
        Me.lblComp_do_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComp_do_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp_do_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblComp_do_ressalto.Location = New System.Drawing.Point(15, 187)
        Me.lblComp_do_ressalto.Name = "lblComp_do_ressalto"
        Me.lblComp_do_ressalto.Size = New System.Drawing.Size(245, 20)
        Me.lblComp_do_ressalto.TabIndex = 27
        Me.lblComp_do_ressalto.Text = "Comprimento do ressalto (m)"
        '
        'lblComp_do_ressalto_resp
        '
        Me.lblComp_do_ressalto_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblComp_do_ressalto_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComp_do_ressalto_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp_do_ressalto_resp.ForeColor = System.Drawing.Color.Black
        Me.lblComp_do_ressalto_resp.Location = New System.Drawing.Point(266, 187)
        Me.lblComp_do_ressalto_resp.Name = "lblComp_do_ressalto_resp"
        Me.lblComp_do_ressalto_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblComp_do_ressalto_resp.TabIndex = 47
        Me.lblComp_do_ressalto_resp.Text = " "
        Me.lblComp_do_ressalto_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraNappe3
        '
        Me.fraNappe3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblNumero_degraus, Me.lblNumero_degraus_resp, Me.lblNumero_quedas, Me.lblNumero_de_quedas_resp, Me.lblComprimento_de_queda, Me.lblComprimento_de_queda_resp, Me.lblProfundidade_anterior, Me.lblProfundidade_anterior_resp, Me.lblProfundidade_posterior, Me.lblProfundidade_posterior_resp, Me.lblProfundidade_conjugada, Me.lblProfundidade_conjugada_resp, Me.lblProfundidade_critica, Me.lblProfundidade_critica_resp, Me.lblComp_do_ressalto, Me.lblComp_do_ressalto_resp})
        Me.fraNappe3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNappe3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraNappe3.Location = New System.Drawing.Point(7, 3)
        Me.fraNappe3.Name = "fraNappe3"
        Me.fraNappe3.Size = New System.Drawing.Size(438, 320)
        Me.fraNappe3.TabIndex = 0
        Me.fraNappe3.TabStop = False
        Me.fraNappe3.Text = "Parâmetros Hidráulicos"
        '
        'cmdRelatorio_nappe
        '
        Me.cmdRelatorio_nappe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio_nappe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio_nappe.Location = New System.Drawing.Point(100, 35)
        Me.cmdRelatorio_nappe.Name = "cmdRelatorio_nappe"
        Me.cmdRelatorio_nappe.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio_nappe.TabIndex = 1
        Me.cmdRelatorio_nappe.Text = "&Relatório"
        Me.cmdRelatorio_nappe.UseVisualStyleBackColor = True
        '
        'cmdTerminar1_nappe
        '
        Me.cmdTerminar1_nappe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_nappe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_nappe.Location = New System.Drawing.Point(224, 35)
        Me.cmdTerminar1_nappe.Name = "cmdTerminar1_nappe"
        Me.cmdTerminar1_nappe.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_nappe.TabIndex = 2
        Me.cmdTerminar1_nappe.Text = "&Terminar"
        Me.cmdTerminar1_nappe.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdTerminar1_nappe, Me.cmdRelatorio_nappe})
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        '_SSTabNappe_TabPage1
        '
        Me._SSTabNappe_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabNappe_TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2, Me.fraNappe3})
        Me._SSTabNappe_TabPage1.Name = "_SSTabNappe_TabPage1"
        Me._SSTabNappe_TabPage1.TabIndex = 1
        Me._SSTabNappe_TabPage1.Text = "Resultados"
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
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Regime Nappe Flow"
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
        'fraNappe7
        '
        Me.fraNappe7.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblEntradaDados, Me.GridRelatorioDados})
        Me.fraNappe7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNappe7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraNappe7.Location = New System.Drawing.Point(7, 3)
        Me.fraNappe7.Name = "fraNappe7"
        Me.fraNappe7.Size = New System.Drawing.Size(438, 320)
        Me.fraNappe7.TabIndex = 0
        Me.fraNappe7.TabStop = False
        Me.fraNappe7.Text = "Relatório:"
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
        'cmdTerminar3_nappe
        '
        Me.cmdTerminar3_nappe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_nappe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_nappe.Location = New System.Drawing.Point(224, 36)
        Me.cmdTerminar3_nappe.Name = "cmdTerminar3_nappe"
        Me.cmdTerminar3_nappe.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_nappe.TabIndex = 3
        Me.cmdTerminar3_nappe.Text = "&Terminar"
        Me.cmdTerminar3_nappe.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.cmdTerminar3_nappe})
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        '_SSTabNappe_TabPage2
        '
        Me._SSTabNappe_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabNappe_TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox4, Me.fraNappe7})
        Me._SSTabNappe_TabPage2.Name = "_SSTabNappe_TabPage2"
        Me._SSTabNappe_TabPage2.TabIndex = 2
        Me._SSTabNappe_TabPage2.Text = "Relatório"
        '
        'SSTabNappe
        '
        Me.SSTabNappe.Controls.AddRange(New System.Windows.Forms.Control() {Me._SSTabNappe_TabPage0, Me._SSTabNappe_TabPage1, Me._SSTabNappe_TabPage2})
        Me.SSTabNappe.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabNappe.Location = New System.Drawing.Point(1, 1)
        Me.SSTabNappe.Name = "SSTabNappe"
        Me.SSTabNappe.SelectedIndex = 0
        Me.SSTabNappe.Size = New System.Drawing.Size(462, 461)
        Me.SSTabNappe.TabIndex = 0
        '
        'frmNappeFlow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(462, 460)
        Me.Controls.Add(Me.SSTabNappe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmNappeFlow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regime Nappe Flow"
        Me.ResumeLayout(False)

    End Sub
End Class
