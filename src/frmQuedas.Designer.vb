<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuedas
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
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents cmdCancelar_degrau As System.Windows.Forms.Button
    Public WithEvents cmdCalcular_degrau As System.Windows.Forms.Button
    Public WithEvents txtProf_Montante_degrau As System.Windows.Forms.TextBox
    Public WithEvents txtAltura_degrau As System.Windows.Forms.TextBox
    Public WithEvents txtLargura_degrau As System.Windows.Forms.TextBox
    Public WithEvents txtVazao_degrau As System.Windows.Forms.TextBox
    Public WithEvents lblPofundidade_montante_degrau As System.Windows.Forms.Label
    Public WithEvents lblAltura_degrau As System.Windows.Forms.Label
    Public WithEvents lblLargura_degrau As System.Windows.Forms.Label
    Public WithEvents lblVazao_degrau As System.Windows.Forms.Label
    Public WithEvents fraDegrau2 As System.Windows.Forms.GroupBox
    Public WithEvents fra_Degrau1 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabDegrau_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents lblProfundidade_posterior As System.Windows.Forms.Label
    Public WithEvents lblNumero_quedas As System.Windows.Forms.Label
    Public WithEvents lblComp_do_ressalto_degraus_resp As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_critica_degrau_resp As System.Windows.Forms.Label
    Public WithEvents lblComprimento_de_queda_resp As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_anterior_resp As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_posterior_resp As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_conjugada_resp As System.Windows.Forms.Label
    Public WithEvents lblNumero_de_quedas_resp As System.Windows.Forms.Label
    Public WithEvents lblComp_do_ressalto_degraus As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_critica_degrau As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_conjugada As System.Windows.Forms.Label
    Public WithEvents lblProfundidade_anterior As System.Windows.Forms.Label
    Public WithEvents lblComprimento_de_queda As System.Windows.Forms.Label
    Public WithEvents fraDegrau3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRelatorio_degrau As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_degrau As System.Windows.Forms.Button
    Public WithEvents cmdTerminar1_degrau As System.Windows.Forms.Button
    Public WithEvents _SSTabDegrau_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents lblProf_critica2_degrau As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lblYm_quedas As System.Windows.Forms.Label
    Public WithEvents fraDegrau5 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRelatorio2_degrau As System.Windows.Forms.Button
    Public WithEvents cmdTerminar2_degrau As System.Windows.Forms.Button
    Public WithEvents _SSTabDegrau_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar3_degrau As System.Windows.Forms.Button
    Public WithEvents fraDegrau7 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabDegrau_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabDegrau As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProf_Montante2_degrau As System.Windows.Forms.Label
    Friend WithEvents lblProf_Yo_degrau As System.Windows.Forms.Label
    Friend WithEvents lblAltura_critica_degrau As System.Windows.Forms.Label
    Friend WithEvents lblCompr_ressalto_degrau As System.Windows.Forms.Label
    Friend WithEvents lblCompr_queda As System.Windows.Forms.Label
    Friend WithEvents lblProf_conjugada_degrau As System.Windows.Forms.Label
    Friend WithEvents lblProf_posterior_degrau As System.Windows.Forms.Label
    Friend WithEvents lbProf_anterior_degrau As System.Windows.Forms.Label
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents img2_degrau As System.Windows.Forms.PictureBox
    Friend WithEvents img1_degrau As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuedas))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SSTabDegrau = New System.Windows.Forms.TabControl()
        Me._SSTabDegrau_TabPage0 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdCancelar_degrau = New System.Windows.Forms.Button()
        Me.cmdCalcular_degrau = New System.Windows.Forms.Button()
        Me.fra_Degrau1 = New System.Windows.Forms.GroupBox()
        Me.fraDegrau2 = New System.Windows.Forms.GroupBox()
        Me.txtProf_Montante_degrau = New System.Windows.Forms.TextBox()
        Me.txtAltura_degrau = New System.Windows.Forms.TextBox()
        Me.txtLargura_degrau = New System.Windows.Forms.TextBox()
        Me.txtVazao_degrau = New System.Windows.Forms.TextBox()
        Me.lblPofundidade_montante_degrau = New System.Windows.Forms.Label()
        Me.lblAltura_degrau = New System.Windows.Forms.Label()
        Me.lblLargura_degrau = New System.Windows.Forms.Label()
        Me.lblVazao_degrau = New System.Windows.Forms.Label()
        Me._SSTabDegrau_TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdTerminar1_degrau = New System.Windows.Forms.Button()
        Me.cmdRelatorio_degrau = New System.Windows.Forms.Button()
        Me.cmdVisualizar_degrau = New System.Windows.Forms.Button()
        Me.fraDegrau3 = New System.Windows.Forms.GroupBox()
        Me.lblProfundidade_posterior = New System.Windows.Forms.Label()
        Me.lblNumero_quedas = New System.Windows.Forms.Label()
        Me.lblComp_do_ressalto_degraus_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica_degrau_resp = New System.Windows.Forms.Label()
        Me.lblComprimento_de_queda_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_anterior_resp = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblProfundidade_posterior_resp = New System.Windows.Forms.Label()
        Me.lblProfundidade_conjugada_resp = New System.Windows.Forms.Label()
        Me.lblNumero_de_quedas_resp = New System.Windows.Forms.Label()
        Me.lblComp_do_ressalto_degraus = New System.Windows.Forms.Label()
        Me.lblProfundidade_critica_degrau = New System.Windows.Forms.Label()
        Me.lblProfundidade_conjugada = New System.Windows.Forms.Label()
        Me.lblProfundidade_anterior = New System.Windows.Forms.Label()
        Me.lblComprimento_de_queda = New System.Windows.Forms.Label()
        Me._SSTabDegrau_TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdTerminar2_degrau = New System.Windows.Forms.Button()
        Me.cmdRelatorio2_degrau = New System.Windows.Forms.Button()
        Me.fraDegrau5 = New System.Windows.Forms.GroupBox()
        Me.img1_degrau = New System.Windows.Forms.PictureBox()
        Me.img2_degrau = New System.Windows.Forms.PictureBox()
        Me.lblAltura_critica_degrau = New System.Windows.Forms.Label()
        Me.lblCompr_ressalto_degrau = New System.Windows.Forms.Label()
        Me.lblCompr_queda = New System.Windows.Forms.Label()
        Me.lblProf_conjugada_degrau = New System.Windows.Forms.Label()
        Me.lblProf_posterior_degrau = New System.Windows.Forms.Label()
        Me.lbProf_anterior_degrau = New System.Windows.Forms.Label()
        Me.lblProf_Yo_degrau = New System.Windows.Forms.Label()
        Me.lblProf_Montante2_degrau = New System.Windows.Forms.Label()
        Me.lblProf_critica2_degrau = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblYm_quedas = New System.Windows.Forms.Label()
        Me._SSTabDegrau_TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdTerminar3_degrau = New System.Windows.Forms.Button()
        Me.fraDegrau7 = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SSTabDegrau.SuspendLayout()
        Me._SSTabDegrau_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fra_Degrau1.SuspendLayout()
        Me.fraDegrau2.SuspendLayout()
        Me._SSTabDegrau_TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraDegrau3.SuspendLayout()
        Me._SSTabDegrau_TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.fraDegrau5.SuspendLayout()
        CType(Me.img1_degrau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img2_degrau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabDegrau_TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fraDegrau7.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabDegrau
        '
        Me.SSTabDegrau.Controls.Add(Me._SSTabDegrau_TabPage0)
        Me.SSTabDegrau.Controls.Add(Me._SSTabDegrau_TabPage1)
        Me.SSTabDegrau.Controls.Add(Me._SSTabDegrau_TabPage2)
        Me.SSTabDegrau.Controls.Add(Me._SSTabDegrau_TabPage3)
        Me.SSTabDegrau.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabDegrau.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabDegrau.Location = New System.Drawing.Point(1, 1)
        Me.SSTabDegrau.Name = "SSTabDegrau"
        Me.SSTabDegrau.SelectedIndex = 2
        Me.SSTabDegrau.Size = New System.Drawing.Size(462, 461)
        Me.SSTabDegrau.TabIndex = 13
        '
        '_SSTabDegrau_TabPage0
        '
        Me._SSTabDegrau_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabDegrau_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabDegrau_TabPage0.Controls.Add(Me.fra_Degrau1)
        Me._SSTabDegrau_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabDegrau_TabPage0.Name = "_SSTabDegrau_TabPage0"
        Me._SSTabDegrau_TabPage0.Size = New System.Drawing.Size(454, 435)
        Me._SSTabDegrau_TabPage0.TabIndex = 0
        Me._SSTabDegrau_TabPage0.Text = "Dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdCancelar_degrau)
        Me.GroupBox1.Controls.Add(Me.cmdCalcular_degrau)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(179, 94)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(91, 65)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(261, 23)
        Me.ProgressBar1.TabIndex = 3
        '
        'cmdCancelar_degrau
        '
        Me.cmdCancelar_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_degrau.Location = New System.Drawing.Point(240, 29)
        Me.cmdCancelar_degrau.Name = "cmdCancelar_degrau"
        Me.cmdCancelar_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_degrau.TabIndex = 2
        Me.cmdCancelar_degrau.Text = "&Cancelar"
        Me.cmdCancelar_degrau.UseVisualStyleBackColor = True
        '
        'cmdCalcular_degrau
        '
        Me.cmdCalcular_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_degrau.Location = New System.Drawing.Point(91, 29)
        Me.cmdCalcular_degrau.Name = "cmdCalcular_degrau"
        Me.cmdCalcular_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_degrau.TabIndex = 1
        Me.cmdCalcular_degrau.Text = "C&alcular"
        Me.cmdCalcular_degrau.UseVisualStyleBackColor = True
        '
        'fra_Degrau1
        '
        Me.fra_Degrau1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fra_Degrau1.Controls.Add(Me.fraDegrau2)
        Me.fra_Degrau1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_Degrau1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fra_Degrau1.Location = New System.Drawing.Point(7, 3)
        Me.fra_Degrau1.Name = "fra_Degrau1"
        Me.fra_Degrau1.Padding = New System.Windows.Forms.Padding(0)
        Me.fra_Degrau1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_Degrau1.Size = New System.Drawing.Size(438, 288)
        Me.fra_Degrau1.TabIndex = 0
        Me.fra_Degrau1.TabStop = False
        Me.fra_Degrau1.Text = "Seções retangulares"
        '
        'fraDegrau2
        '
        Me.fraDegrau2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraDegrau2.Controls.Add(Me.txtProf_Montante_degrau)
        Me.fraDegrau2.Controls.Add(Me.txtAltura_degrau)
        Me.fraDegrau2.Controls.Add(Me.txtLargura_degrau)
        Me.fraDegrau2.Controls.Add(Me.txtVazao_degrau)
        Me.fraDegrau2.Controls.Add(Me.lblPofundidade_montante_degrau)
        Me.fraDegrau2.Controls.Add(Me.lblAltura_degrau)
        Me.fraDegrau2.Controls.Add(Me.lblLargura_degrau)
        Me.fraDegrau2.Controls.Add(Me.lblVazao_degrau)
        Me.fraDegrau2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDegrau2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraDegrau2.Location = New System.Drawing.Point(13, 32)
        Me.fraDegrau2.Name = "fraDegrau2"
        Me.fraDegrau2.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDegrau2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDegrau2.Size = New System.Drawing.Size(411, 217)
        Me.fraDegrau2.TabIndex = 1
        Me.fraDegrau2.TabStop = False
        Me.fraDegrau2.Text = "Dados necessários"
        '
        'txtProf_Montante_degrau
        '
        Me.txtProf_Montante_degrau.AcceptsReturn = True
        Me.txtProf_Montante_degrau.BackColor = System.Drawing.SystemColors.Window
        Me.txtProf_Montante_degrau.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProf_Montante_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProf_Montante_degrau.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProf_Montante_degrau.Location = New System.Drawing.Point(252, 143)
        Me.txtProf_Montante_degrau.MaxLength = 0
        Me.txtProf_Montante_degrau.Multiline = True
        Me.txtProf_Montante_degrau.Name = "txtProf_Montante_degrau"
        Me.txtProf_Montante_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProf_Montante_degrau.Size = New System.Drawing.Size(145, 23)
        Me.txtProf_Montante_degrau.TabIndex = 4
        Me.txtProf_Montante_degrau.Text = " "
        '
        'txtAltura_degrau
        '
        Me.txtAltura_degrau.AcceptsReturn = True
        Me.txtAltura_degrau.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltura_degrau.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAltura_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_degrau.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltura_degrau.Location = New System.Drawing.Point(252, 113)
        Me.txtAltura_degrau.MaxLength = 0
        Me.txtAltura_degrau.Multiline = True
        Me.txtAltura_degrau.Name = "txtAltura_degrau"
        Me.txtAltura_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAltura_degrau.Size = New System.Drawing.Size(145, 23)
        Me.txtAltura_degrau.TabIndex = 3
        '
        'txtLargura_degrau
        '
        Me.txtLargura_degrau.AcceptsReturn = True
        Me.txtLargura_degrau.BackColor = System.Drawing.SystemColors.Window
        Me.txtLargura_degrau.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLargura_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura_degrau.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLargura_degrau.Location = New System.Drawing.Point(252, 83)
        Me.txtLargura_degrau.MaxLength = 0
        Me.txtLargura_degrau.Multiline = True
        Me.txtLargura_degrau.Name = "txtLargura_degrau"
        Me.txtLargura_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLargura_degrau.Size = New System.Drawing.Size(145, 23)
        Me.txtLargura_degrau.TabIndex = 2
        Me.txtLargura_degrau.Text = " "
        '
        'txtVazao_degrau
        '
        Me.txtVazao_degrau.AcceptsReturn = True
        Me.txtVazao_degrau.BackColor = System.Drawing.SystemColors.Window
        Me.txtVazao_degrau.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVazao_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao_degrau.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVazao_degrau.Location = New System.Drawing.Point(252, 53)
        Me.txtVazao_degrau.MaxLength = 0
        Me.txtVazao_degrau.Multiline = True
        Me.txtVazao_degrau.Name = "txtVazao_degrau"
        Me.txtVazao_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVazao_degrau.Size = New System.Drawing.Size(145, 23)
        Me.txtVazao_degrau.TabIndex = 1
        Me.txtVazao_degrau.Text = " "
        '
        'lblPofundidade_montante_degrau
        '
        Me.lblPofundidade_montante_degrau.AutoSize = True
        Me.lblPofundidade_montante_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPofundidade_montante_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPofundidade_montante_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPofundidade_montante_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPofundidade_montante_degrau.Location = New System.Drawing.Point(12, 147)
        Me.lblPofundidade_montante_degrau.Name = "lblPofundidade_montante_degrau"
        Me.lblPofundidade_montante_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPofundidade_montante_degrau.Size = New System.Drawing.Size(211, 19)
        Me.lblPofundidade_montante_degrau.TabIndex = 53
        Me.lblPofundidade_montante_degrau.Text = "Prof. a montante do degrau (m)"
        '
        'lblAltura_degrau
        '
        Me.lblAltura_degrau.AutoSize = True
        Me.lblAltura_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAltura_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltura_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAltura_degrau.Location = New System.Drawing.Point(12, 117)
        Me.lblAltura_degrau.Name = "lblAltura_degrau"
        Me.lblAltura_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltura_degrau.Size = New System.Drawing.Size(143, 19)
        Me.lblAltura_degrau.TabIndex = 18
        Me.lblAltura_degrau.Text = "Altura do degrau (m)"
        '
        'lblLargura_degrau
        '
        Me.lblLargura_degrau.AutoSize = True
        Me.lblLargura_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLargura_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLargura_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLargura_degrau.Location = New System.Drawing.Point(12, 87)
        Me.lblLargura_degrau.Name = "lblLargura_degrau"
        Me.lblLargura_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLargura_degrau.Size = New System.Drawing.Size(143, 19)
        Me.lblLargura_degrau.TabIndex = 17
        Me.lblLargura_degrau.Text = "Largura do canal (m)"
        '
        'lblVazao_degrau
        '
        Me.lblVazao_degrau.AutoSize = True
        Me.lblVazao_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVazao_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVazao_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVazao_degrau.Location = New System.Drawing.Point(12, 57)
        Me.lblVazao_degrau.Name = "lblVazao_degrau"
        Me.lblVazao_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVazao_degrau.Size = New System.Drawing.Size(89, 19)
        Me.lblVazao_degrau.TabIndex = 16
        Me.lblVazao_degrau.Text = "Vazão (m³/s)"
        '
        '_SSTabDegrau_TabPage1
        '
        Me._SSTabDegrau_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabDegrau_TabPage1.Controls.Add(Me.GroupBox2)
        Me._SSTabDegrau_TabPage1.Controls.Add(Me.fraDegrau3)
        Me._SSTabDegrau_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabDegrau_TabPage1.Name = "_SSTabDegrau_TabPage1"
        Me._SSTabDegrau_TabPage1.Size = New System.Drawing.Size(454, 435)
        Me._SSTabDegrau_TabPage1.TabIndex = 1
        Me._SSTabDegrau_TabPage1.Text = "Resultados"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.cmdTerminar1_degrau)
        Me.GroupBox2.Controls.Add(Me.cmdRelatorio_degrau)
        Me.GroupBox2.Controls.Add(Me.cmdVisualizar_degrau)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdTerminar1_degrau
        '
        Me.cmdTerminar1_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar1_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_degrau.Location = New System.Drawing.Point(288, 35)
        Me.cmdTerminar1_degrau.Name = "cmdTerminar1_degrau"
        Me.cmdTerminar1_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_degrau.TabIndex = 3
        Me.cmdTerminar1_degrau.Text = "&Terminar"
        Me.cmdTerminar1_degrau.UseVisualStyleBackColor = True
        '
        'cmdRelatorio_degrau
        '
        Me.cmdRelatorio_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio_degrau.Location = New System.Drawing.Point(164, 35)
        Me.cmdRelatorio_degrau.Name = "cmdRelatorio_degrau"
        Me.cmdRelatorio_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio_degrau.TabIndex = 2
        Me.cmdRelatorio_degrau.Text = "&Relatório"
        Me.cmdRelatorio_degrau.UseVisualStyleBackColor = True
        '
        'cmdVisualizar_degrau
        '
        Me.cmdVisualizar_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdVisualizar_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVisualizar_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisualizar_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVisualizar_degrau.Location = New System.Drawing.Point(41, 35)
        Me.cmdVisualizar_degrau.Name = "cmdVisualizar_degrau"
        Me.cmdVisualizar_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVisualizar_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdVisualizar_degrau.TabIndex = 1
        Me.cmdVisualizar_degrau.Text = "&Visualizar"
        Me.cmdVisualizar_degrau.UseVisualStyleBackColor = True
        '
        'fraDegrau3
        '
        Me.fraDegrau3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_posterior)
        Me.fraDegrau3.Controls.Add(Me.lblNumero_quedas)
        Me.fraDegrau3.Controls.Add(Me.lblComp_do_ressalto_degraus_resp)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_critica_degrau_resp)
        Me.fraDegrau3.Controls.Add(Me.lblComprimento_de_queda_resp)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_anterior_resp)
        Me.fraDegrau3.Controls.Add(Me.Label13)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_posterior_resp)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_conjugada_resp)
        Me.fraDegrau3.Controls.Add(Me.lblNumero_de_quedas_resp)
        Me.fraDegrau3.Controls.Add(Me.lblComp_do_ressalto_degraus)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_critica_degrau)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_conjugada)
        Me.fraDegrau3.Controls.Add(Me.lblProfundidade_anterior)
        Me.fraDegrau3.Controls.Add(Me.lblComprimento_de_queda)
        Me.fraDegrau3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDegrau3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraDegrau3.Location = New System.Drawing.Point(7, 3)
        Me.fraDegrau3.Name = "fraDegrau3"
        Me.fraDegrau3.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDegrau3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDegrau3.Size = New System.Drawing.Size(438, 320)
        Me.fraDegrau3.TabIndex = 0
        Me.fraDegrau3.TabStop = False
        Me.fraDegrau3.Text = "Parâmetros Hidráulicos"
        '
        'lblProfundidade_posterior
        '
        Me.lblProfundidade_posterior.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfundidade_posterior.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_posterior.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_posterior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_posterior.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_posterior.Location = New System.Drawing.Point(15, 135)
        Me.lblProfundidade_posterior.Name = "lblProfundidade_posterior"
        Me.lblProfundidade_posterior.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_posterior.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_posterior.TabIndex = 55
        Me.lblProfundidade_posterior.Text = "Prof. posterior à queda (m)"
        '
        'lblNumero_quedas
        '
        Me.lblNumero_quedas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumero_quedas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_quedas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumero_quedas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_quedas.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_quedas.Location = New System.Drawing.Point(15, 72)
        Me.lblNumero_quedas.Name = "lblNumero_quedas"
        Me.lblNumero_quedas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumero_quedas.Size = New System.Drawing.Size(245, 20)
        Me.lblNumero_quedas.TabIndex = 54
        Me.lblNumero_quedas.Text = "Número de Queda"
        '
        'lblComp_do_ressalto_degraus_resp
        '
        Me.lblComp_do_ressalto_degraus_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblComp_do_ressalto_degraus_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComp_do_ressalto_degraus_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComp_do_ressalto_degraus_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp_do_ressalto_degraus_resp.ForeColor = System.Drawing.Color.Black
        Me.lblComp_do_ressalto_degraus_resp.Location = New System.Drawing.Point(266, 198)
        Me.lblComp_do_ressalto_degraus_resp.Name = "lblComp_do_ressalto_degraus_resp"
        Me.lblComp_do_ressalto_degraus_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComp_do_ressalto_degraus_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblComp_do_ressalto_degraus_resp.TabIndex = 32
        Me.lblComp_do_ressalto_degraus_resp.Text = " "
        Me.lblComp_do_ressalto_degraus_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_critica_degrau_resp
        '
        Me.lblProfundidade_critica_degrau_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_critica_degrau_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica_degrau_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_critica_degrau_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica_degrau_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica_degrau_resp.Location = New System.Drawing.Point(266, 177)
        Me.lblProfundidade_critica_degrau_resp.Name = "lblProfundidade_critica_degrau_resp"
        Me.lblProfundidade_critica_degrau_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_critica_degrau_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_critica_degrau_resp.TabIndex = 31
        Me.lblProfundidade_critica_degrau_resp.Text = " "
        Me.lblProfundidade_critica_degrau_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblComprimento_de_queda_resp
        '
        Me.lblComprimento_de_queda_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblComprimento_de_queda_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComprimento_de_queda_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComprimento_de_queda_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_de_queda_resp.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_de_queda_resp.Location = New System.Drawing.Point(266, 93)
        Me.lblComprimento_de_queda_resp.Name = "lblComprimento_de_queda_resp"
        Me.lblComprimento_de_queda_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComprimento_de_queda_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblComprimento_de_queda_resp.TabIndex = 30
        Me.lblComprimento_de_queda_resp.Text = " "
        Me.lblComprimento_de_queda_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_anterior_resp
        '
        Me.lblProfundidade_anterior_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_anterior_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_anterior_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_anterior_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_anterior_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_anterior_resp.Location = New System.Drawing.Point(266, 114)
        Me.lblProfundidade_anterior_resp.Name = "lblProfundidade_anterior_resp"
        Me.lblProfundidade_anterior_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_anterior_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_anterior_resp.TabIndex = 29
        Me.lblProfundidade_anterior_resp.Text = " "
        Me.lblProfundidade_anterior_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(266, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(158, 20)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = " "
        '
        'lblProfundidade_posterior_resp
        '
        Me.lblProfundidade_posterior_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_posterior_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_posterior_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_posterior_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_posterior_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_posterior_resp.Location = New System.Drawing.Point(266, 135)
        Me.lblProfundidade_posterior_resp.Name = "lblProfundidade_posterior_resp"
        Me.lblProfundidade_posterior_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_posterior_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_posterior_resp.TabIndex = 27
        Me.lblProfundidade_posterior_resp.Text = " "
        Me.lblProfundidade_posterior_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfundidade_conjugada_resp
        '
        Me.lblProfundidade_conjugada_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfundidade_conjugada_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_conjugada_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_conjugada_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_conjugada_resp.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_conjugada_resp.Location = New System.Drawing.Point(266, 156)
        Me.lblProfundidade_conjugada_resp.Name = "lblProfundidade_conjugada_resp"
        Me.lblProfundidade_conjugada_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_conjugada_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblProfundidade_conjugada_resp.TabIndex = 26
        Me.lblProfundidade_conjugada_resp.Text = " "
        Me.lblProfundidade_conjugada_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumero_de_quedas_resp
        '
        Me.lblNumero_de_quedas_resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumero_de_quedas_resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumero_de_quedas_resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumero_de_quedas_resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero_de_quedas_resp.ForeColor = System.Drawing.Color.Black
        Me.lblNumero_de_quedas_resp.Location = New System.Drawing.Point(266, 72)
        Me.lblNumero_de_quedas_resp.Name = "lblNumero_de_quedas_resp"
        Me.lblNumero_de_quedas_resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumero_de_quedas_resp.Size = New System.Drawing.Size(158, 20)
        Me.lblNumero_de_quedas_resp.TabIndex = 25
        Me.lblNumero_de_quedas_resp.Text = " "
        Me.lblNumero_de_quedas_resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblComp_do_ressalto_degraus
        '
        Me.lblComp_do_ressalto_degraus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblComp_do_ressalto_degraus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComp_do_ressalto_degraus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComp_do_ressalto_degraus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp_do_ressalto_degraus.ForeColor = System.Drawing.Color.Black
        Me.lblComp_do_ressalto_degraus.Location = New System.Drawing.Point(15, 198)
        Me.lblComp_do_ressalto_degraus.Name = "lblComp_do_ressalto_degraus"
        Me.lblComp_do_ressalto_degraus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComp_do_ressalto_degraus.Size = New System.Drawing.Size(245, 20)
        Me.lblComp_do_ressalto_degraus.TabIndex = 24
        Me.lblComp_do_ressalto_degraus.Text = "Comprimento do ressalto (m)"
        '
        'lblProfundidade_critica_degrau
        '
        Me.lblProfundidade_critica_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfundidade_critica_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_critica_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_critica_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_critica_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_critica_degrau.Location = New System.Drawing.Point(15, 177)
        Me.lblProfundidade_critica_degrau.Name = "lblProfundidade_critica_degrau"
        Me.lblProfundidade_critica_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_critica_degrau.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_critica_degrau.TabIndex = 23
        Me.lblProfundidade_critica_degrau.Text = "Prof. crítica (m)"
        '
        'lblProfundidade_conjugada
        '
        Me.lblProfundidade_conjugada.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfundidade_conjugada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_conjugada.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_conjugada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_conjugada.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_conjugada.Location = New System.Drawing.Point(15, 157)
        Me.lblProfundidade_conjugada.Name = "lblProfundidade_conjugada"
        Me.lblProfundidade_conjugada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_conjugada.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_conjugada.TabIndex = 22
        Me.lblProfundidade_conjugada.Text = "Prof. a jusante do ressalto (m)"
        '
        'lblProfundidade_anterior
        '
        Me.lblProfundidade_anterior.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfundidade_anterior.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfundidade_anterior.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfundidade_anterior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfundidade_anterior.ForeColor = System.Drawing.Color.Black
        Me.lblProfundidade_anterior.Location = New System.Drawing.Point(15, 114)
        Me.lblProfundidade_anterior.Name = "lblProfundidade_anterior"
        Me.lblProfundidade_anterior.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfundidade_anterior.Size = New System.Drawing.Size(245, 20)
        Me.lblProfundidade_anterior.TabIndex = 21
        Me.lblProfundidade_anterior.Text = "Prof. anterior à queda (m)"
        '
        'lblComprimento_de_queda
        '
        Me.lblComprimento_de_queda.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblComprimento_de_queda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblComprimento_de_queda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComprimento_de_queda.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_de_queda.ForeColor = System.Drawing.Color.Black
        Me.lblComprimento_de_queda.Location = New System.Drawing.Point(15, 93)
        Me.lblComprimento_de_queda.Name = "lblComprimento_de_queda"
        Me.lblComprimento_de_queda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComprimento_de_queda.Size = New System.Drawing.Size(245, 20)
        Me.lblComprimento_de_queda.TabIndex = 20
        Me.lblComprimento_de_queda.Text = "Comprimento de Queda (m)"
        '
        '_SSTabDegrau_TabPage2
        '
        Me._SSTabDegrau_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabDegrau_TabPage2.Controls.Add(Me.GroupBox3)
        Me._SSTabDegrau_TabPage2.Controls.Add(Me.fraDegrau5)
        Me._SSTabDegrau_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabDegrau_TabPage2.Name = "_SSTabDegrau_TabPage2"
        Me._SSTabDegrau_TabPage2.Size = New System.Drawing.Size(454, 435)
        Me._SSTabDegrau_TabPage2.TabIndex = 2
        Me._SSTabDegrau_TabPage2.Text = "Visualização"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.cmdTerminar2_degrau)
        Me.GroupBox3.Controls.Add(Me.cmdRelatorio2_degrau)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdTerminar2_degrau
        '
        Me.cmdTerminar2_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2_degrau.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar2_degrau.Location = New System.Drawing.Point(240, 35)
        Me.cmdTerminar2_degrau.Name = "cmdTerminar2_degrau"
        Me.cmdTerminar2_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2_degrau.TabIndex = 2
        Me.cmdTerminar2_degrau.Text = "&Terminar"
        Me.cmdTerminar2_degrau.UseVisualStyleBackColor = True
        '
        'cmdRelatorio2_degrau
        '
        Me.cmdRelatorio2_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2_degrau.ForeColor = System.Drawing.Color.Black
        Me.cmdRelatorio2_degrau.Location = New System.Drawing.Point(91, 35)
        Me.cmdRelatorio2_degrau.Name = "cmdRelatorio2_degrau"
        Me.cmdRelatorio2_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2_degrau.TabIndex = 1
        Me.cmdRelatorio2_degrau.Text = "&Relatório"
        Me.cmdRelatorio2_degrau.UseVisualStyleBackColor = True
        '
        'fraDegrau5
        '
        Me.fraDegrau5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraDegrau5.Controls.Add(Me.img1_degrau)
        Me.fraDegrau5.Controls.Add(Me.img2_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblAltura_critica_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblCompr_ressalto_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblCompr_queda)
        Me.fraDegrau5.Controls.Add(Me.lblProf_conjugada_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblProf_posterior_degrau)
        Me.fraDegrau5.Controls.Add(Me.lbProf_anterior_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblProf_Yo_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblProf_Montante2_degrau)
        Me.fraDegrau5.Controls.Add(Me.lblProf_critica2_degrau)
        Me.fraDegrau5.Controls.Add(Me.Label23)
        Me.fraDegrau5.Controls.Add(Me.Label22)
        Me.fraDegrau5.Controls.Add(Me.Label21)
        Me.fraDegrau5.Controls.Add(Me.Label20)
        Me.fraDegrau5.Controls.Add(Me.Label19)
        Me.fraDegrau5.Controls.Add(Me.Label18)
        Me.fraDegrau5.Controls.Add(Me.lblYm_quedas)
        Me.fraDegrau5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDegrau5.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraDegrau5.Location = New System.Drawing.Point(7, 3)
        Me.fraDegrau5.Name = "fraDegrau5"
        Me.fraDegrau5.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDegrau5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDegrau5.Size = New System.Drawing.Size(438, 320)
        Me.fraDegrau5.TabIndex = 0
        Me.fraDegrau5.TabStop = False
        Me.fraDegrau5.Text = "Esquema das condições hidráulicas do degrau:"
        '
        'img1_degrau
        '
        Me.img1_degrau.Image = CType(resources.GetObject("img1_degrau.Image"), System.Drawing.Image)
        Me.img1_degrau.Location = New System.Drawing.Point(24, 133)
        Me.img1_degrau.Name = "img1_degrau"
        Me.img1_degrau.Size = New System.Drawing.Size(390, 145)
        Me.img1_degrau.TabIndex = 69
        Me.img1_degrau.TabStop = False
        '
        'img2_degrau
        '
        Me.img2_degrau.Image = CType(resources.GetObject("img2_degrau.Image"), System.Drawing.Image)
        Me.img2_degrau.Location = New System.Drawing.Point(24, 133)
        Me.img2_degrau.Name = "img2_degrau"
        Me.img2_degrau.Size = New System.Drawing.Size(390, 145)
        Me.img2_degrau.TabIndex = 68
        Me.img2_degrau.TabStop = False
        '
        'lblAltura_critica_degrau
        '
        Me.lblAltura_critica_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAltura_critica_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAltura_critica_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_critica_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblAltura_critica_degrau.Location = New System.Drawing.Point(365, 54)
        Me.lblAltura_critica_degrau.Name = "lblAltura_critica_degrau"
        Me.lblAltura_critica_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblAltura_critica_degrau.TabIndex = 67
        Me.lblAltura_critica_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompr_ressalto_degrau
        '
        Me.lblCompr_ressalto_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCompr_ressalto_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCompr_ressalto_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompr_ressalto_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblCompr_ressalto_degrau.Location = New System.Drawing.Point(365, 29)
        Me.lblCompr_ressalto_degrau.Name = "lblCompr_ressalto_degrau"
        Me.lblCompr_ressalto_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblCompr_ressalto_degrau.TabIndex = 66
        Me.lblCompr_ressalto_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompr_queda
        '
        Me.lblCompr_queda.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCompr_queda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCompr_queda.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompr_queda.ForeColor = System.Drawing.Color.Black
        Me.lblCompr_queda.Location = New System.Drawing.Point(263, 54)
        Me.lblCompr_queda.Name = "lblCompr_queda"
        Me.lblCompr_queda.Size = New System.Drawing.Size(49, 23)
        Me.lblCompr_queda.TabIndex = 65
        Me.lblCompr_queda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_conjugada_degrau
        '
        Me.lblProf_conjugada_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_conjugada_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_conjugada_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_conjugada_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblProf_conjugada_degrau.Location = New System.Drawing.Point(263, 29)
        Me.lblProf_conjugada_degrau.Name = "lblProf_conjugada_degrau"
        Me.lblProf_conjugada_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblProf_conjugada_degrau.TabIndex = 64
        Me.lblProf_conjugada_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_posterior_degrau
        '
        Me.lblProf_posterior_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_posterior_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_posterior_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_posterior_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblProf_posterior_degrau.Location = New System.Drawing.Point(164, 54)
        Me.lblProf_posterior_degrau.Name = "lblProf_posterior_degrau"
        Me.lblProf_posterior_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblProf_posterior_degrau.TabIndex = 63
        Me.lblProf_posterior_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProf_anterior_degrau
        '
        Me.lbProf_anterior_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lbProf_anterior_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbProf_anterior_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProf_anterior_degrau.ForeColor = System.Drawing.Color.Black
        Me.lbProf_anterior_degrau.Location = New System.Drawing.Point(164, 29)
        Me.lbProf_anterior_degrau.Name = "lbProf_anterior_degrau"
        Me.lbProf_anterior_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lbProf_anterior_degrau.TabIndex = 62
        Me.lbProf_anterior_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_Yo_degrau
        '
        Me.lblProf_Yo_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_Yo_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_Yo_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_Yo_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblProf_Yo_degrau.Location = New System.Drawing.Point(60, 54)
        Me.lblProf_Yo_degrau.Name = "lblProf_Yo_degrau"
        Me.lblProf_Yo_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblProf_Yo_degrau.TabIndex = 61
        Me.lblProf_Yo_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_Montante2_degrau
        '
        Me.lblProf_Montante2_degrau.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_Montante2_degrau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_Montante2_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_Montante2_degrau.ForeColor = System.Drawing.Color.Black
        Me.lblProf_Montante2_degrau.Location = New System.Drawing.Point(60, 29)
        Me.lblProf_Montante2_degrau.Name = "lblProf_Montante2_degrau"
        Me.lblProf_Montante2_degrau.Size = New System.Drawing.Size(49, 23)
        Me.lblProf_Montante2_degrau.TabIndex = 60
        Me.lblProf_Montante2_degrau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_critica2_degrau
        '
        Me.lblProf_critica2_degrau.AutoSize = True
        Me.lblProf_critica2_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProf_critica2_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProf_critica2_degrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_critica2_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProf_critica2_degrau.Location = New System.Drawing.Point(316, 57)
        Me.lblProf_critica2_degrau.Name = "lblProf_critica2_degrau"
        Me.lblProf_critica2_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProf_critica2_degrau.Size = New System.Drawing.Size(49, 19)
        Me.lblProf_critica2_degrau.TabIndex = 56
        Me.lblProf_critica2_degrau.Text = "Yc (m)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(316, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(42, 19)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "L (m)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(214, 57)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(50, 19)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Ld (m)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(214, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(51, 19)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Y2 (m)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(115, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(50, 19)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Yq (m)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(115, 34)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(50, 19)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Yp (m)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(12, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(50, 19)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Yo (m)"
        '
        'lblYm_quedas
        '
        Me.lblYm_quedas.AutoSize = True
        Me.lblYm_quedas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblYm_quedas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYm_quedas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYm_quedas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYm_quedas.Location = New System.Drawing.Point(9, 34)
        Me.lblYm_quedas.Name = "lblYm_quedas"
        Me.lblYm_quedas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYm_quedas.Size = New System.Drawing.Size(54, 19)
        Me.lblYm_quedas.TabIndex = 35
        Me.lblYm_quedas.Text = "Ym (m)"
        '
        '_SSTabDegrau_TabPage3
        '
        Me._SSTabDegrau_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabDegrau_TabPage3.Controls.Add(Me.GroupBox4)
        Me._SSTabDegrau_TabPage3.Controls.Add(Me.fraDegrau7)
        Me._SSTabDegrau_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabDegrau_TabPage3.Name = "_SSTabDegrau_TabPage3"
        Me._SSTabDegrau_TabPage3.Size = New System.Drawing.Size(454, 435)
        Me._SSTabDegrau_TabPage3.TabIndex = 3
        Me._SSTabDegrau_TabPage3.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar3_degrau)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(438, 96)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(100, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(112, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Exportar para Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdTerminar3_degrau
        '
        Me.cmdTerminar3_degrau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar3_degrau.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3_degrau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_degrau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_degrau.Location = New System.Drawing.Point(224, 36)
        Me.cmdTerminar3_degrau.Name = "cmdTerminar3_degrau"
        Me.cmdTerminar3_degrau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3_degrau.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_degrau.TabIndex = 3
        Me.cmdTerminar3_degrau.Text = "&Terminar"
        Me.cmdTerminar3_degrau.UseVisualStyleBackColor = True
        '
        'fraDegrau7
        '
        Me.fraDegrau7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraDegrau7.Controls.Add(Me.lblEntradaDados)
        Me.fraDegrau7.Controls.Add(Me.GridRelatorioDados)
        Me.fraDegrau7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDegrau7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraDegrau7.Location = New System.Drawing.Point(7, 3)
        Me.fraDegrau7.Name = "fraDegrau7"
        Me.fraDegrau7.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDegrau7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDegrau7.Size = New System.Drawing.Size(438, 320)
        Me.fraDegrau7.TabIndex = 0
        Me.fraDegrau7.TabStop = False
        Me.fraDegrau7.Text = "Relatório:"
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
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Quedas Singulares"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(13, 92)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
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
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'frmQuedas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(462, 460)
        Me.Controls.Add(Me.SSTabDegrau)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 24)
        Me.MaximizeBox = False
        Me.Name = "frmQuedas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quedas Singulares"
        Me.SSTabDegrau.ResumeLayout(False)
        Me._SSTabDegrau_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fra_Degrau1.ResumeLayout(False)
        Me.fraDegrau2.ResumeLayout(False)
        Me.fraDegrau2.PerformLayout()
        Me._SSTabDegrau_TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.fraDegrau3.ResumeLayout(False)
        Me._SSTabDegrau_TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.fraDegrau5.ResumeLayout(False)
        Me.fraDegrau5.PerformLayout()
        CType(Me.img1_degrau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img2_degrau, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabDegrau_TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.fraDegrau7.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
