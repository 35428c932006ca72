Partial Class frmEscoamentoCritico
	Inherits System.Windows.Forms.Form
#Region "Código gerado pelo Windows Form Designer "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscoamentoCritico))
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Me.SSTabcr = New System.Windows.Forms.TabControl
		Me._SSTabcr_TabPage0 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
		Me.cmdOk = New System.Windows.Forms.Button
		Me.cmdcr_calcular = New System.Windows.Forms.Button
		Me.cmdcr_cancelar = New System.Windows.Forms.Button
		Me.fracr_1 = New System.Windows.Forms.GroupBox
		Me.optcr_circular = New System.Windows.Forms.RadioButton
		Me.optcr_triangular = New System.Windows.Forms.RadioButton
		Me.optcr_trapezoidal = New System.Windows.Forms.RadioButton
		Me.optcr_retangular = New System.Windows.Forms.RadioButton
		Me.fracr_2 = New System.Windows.Forms.GroupBox
		Me.optcr_vazão = New System.Windows.Forms.RadioButton
		Me.optcr_profundidade = New System.Windows.Forms.RadioButton
		Me.fracr_3 = New System.Windows.Forms.GroupBox
		Me.txtcr_variável3 = New System.Windows.Forms.TextBox
		Me.txtcr_variável2 = New System.Windows.Forms.TextBox
		Me.txtcr_variável1 = New System.Windows.Forms.TextBox
		Me.lblcr_variável3 = New System.Windows.Forms.Label
		Me.lblcr_variável2 = New System.Windows.Forms.Label
		Me.lblcr_variável1 = New System.Windows.Forms.Label
		Me._SSTabcr_TabPage1 = New System.Windows.Forms.TabPage
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.cmdcr_relatório = New System.Windows.Forms.Button
		Me.cmdcr_terminar = New System.Windows.Forms.Button
		Me.fracr_4 = New System.Windows.Forms.GroupBox
		Me.lblcr_resultados9 = New System.Windows.Forms.Label
		Me.lblcr_resultados99 = New System.Windows.Forms.Label
		Me.lblcr_resultados44 = New System.Windows.Forms.Label
		Me.lblcr_resultados55 = New System.Windows.Forms.Label
		Me.lblcr_resultados66 = New System.Windows.Forms.Label
		Me.lblcr_resultados88 = New System.Windows.Forms.Label
		Me.lblcr_resultados77 = New System.Windows.Forms.Label
		Me.lblcr_resultados8 = New System.Windows.Forms.Label
		Me.lblcr_resultados7 = New System.Windows.Forms.Label
		Me.lblcr_resultados6 = New System.Windows.Forms.Label
		Me.lblcr_resultados5 = New System.Windows.Forms.Label
		Me.lblcr_resultados4 = New System.Windows.Forms.Label
		Me.lblcr_resultados3 = New System.Windows.Forms.Label
		Me.lblcr_resultados2 = New System.Windows.Forms.Label
		Me.lblcr_resultados1 = New System.Windows.Forms.Label
		Me.lblcr_resultados33 = New System.Windows.Forms.Label
		Me.lblcr_resultados22 = New System.Windows.Forms.Label
		Me.lblcr_resultados11 = New System.Windows.Forms.Label
		Me._SSTabcr_TabPage2 = New System.Windows.Forms.TabPage
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.cmdExcel = New System.Windows.Forms.Button
		Me.cmdcr_terminar2 = New System.Windows.Forms.Button
		Me.fracr_11 = New System.Windows.Forms.GroupBox
		Me.lblEntradaDados = New System.Windows.Forms.Label
		Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
		Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.SSTabcr.SuspendLayout()
		Me._SSTabcr_TabPage0.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.fracr_1.SuspendLayout()
		Me.fracr_2.SuspendLayout()
		Me.fracr_3.SuspendLayout()
		Me._SSTabcr_TabPage1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.fracr_4.SuspendLayout()
		Me._SSTabcr_TabPage2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.fracr_11.SuspendLayout()
		CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'SSTabcr
		'
		Me.SSTabcr.Controls.Add(Me._SSTabcr_TabPage0)
		Me.SSTabcr.Controls.Add(Me._SSTabcr_TabPage1)
		Me.SSTabcr.Controls.Add(Me._SSTabcr_TabPage2)
		Me.SSTabcr.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTabcr.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTabcr.Location = New System.Drawing.Point(0, 1)
		Me.SSTabcr.Name = "SSTabcr"
		Me.SSTabcr.SelectedIndex = 2
		Me.SSTabcr.Size = New System.Drawing.Size(512, 482)
		Me.SSTabcr.TabIndex = 0
		'
		'_SSTabcr_TabPage0
		'
		Me._SSTabcr_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
		Me._SSTabcr_TabPage0.Controls.Add(Me.GroupBox1)
		Me._SSTabcr_TabPage0.Controls.Add(Me.fracr_1)
		Me._SSTabcr_TabPage0.Controls.Add(Me.fracr_2)
		Me._SSTabcr_TabPage0.Controls.Add(Me.fracr_3)
		Me._SSTabcr_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTabcr_TabPage0.Name = "_SSTabcr_TabPage0"
		Me._SSTabcr_TabPage0.Size = New System.Drawing.Size(504, 456)
		Me._SSTabcr_TabPage0.TabIndex = 0
		Me._SSTabcr_TabPage0.Text = "Dados"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.ProgressBar1)
		Me.GroupBox1.Controls.Add(Me.cmdOk)
		Me.GroupBox1.Controls.Add(Me.cmdcr_calcular)
		Me.GroupBox1.Controls.Add(Me.cmdcr_cancelar)
		Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox1.Location = New System.Drawing.Point(8, 312)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(484, 136)
		Me.GroupBox1.TabIndex = 3
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Comandos"
		'
		'ProgressBar1
		'
		Me.ProgressBar1.Location = New System.Drawing.Point(117, 65)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(251, 23)
		Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.ProgressBar1.TabIndex = 9
		'
		'cmdOk
		'
		Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Location = New System.Drawing.Point(202, 94)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOk.Size = New System.Drawing.Size(84, 23)
		Me.cmdOk.TabIndex = 8
		Me.cmdOk.Text = "&Ok"
		Me.cmdOk.UseVisualStyleBackColor = True
		'
		'cmdcr_calcular
		'
		Me.cmdcr_calcular.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcr_calcular.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcr_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcr_calcular.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcr_calcular.Location = New System.Drawing.Point(117, 29)
		Me.cmdcr_calcular.Name = "cmdcr_calcular"
		Me.cmdcr_calcular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcr_calcular.Size = New System.Drawing.Size(112, 30)
		Me.cmdcr_calcular.TabIndex = 1
		Me.cmdcr_calcular.Text = "C&alcular"
		Me.cmdcr_calcular.UseVisualStyleBackColor = True
		'
		'cmdcr_cancelar
		'
		Me.cmdcr_cancelar.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcr_cancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcr_cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdcr_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcr_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcr_cancelar.Location = New System.Drawing.Point(256, 29)
		Me.cmdcr_cancelar.Name = "cmdcr_cancelar"
		Me.cmdcr_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcr_cancelar.Size = New System.Drawing.Size(112, 30)
		Me.cmdcr_cancelar.TabIndex = 2
		Me.cmdcr_cancelar.Text = "&Cancelar"
		Me.cmdcr_cancelar.UseVisualStyleBackColor = True
		'
		'fracr_1
		'
		Me.fracr_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracr_1.Controls.Add(Me.optcr_circular)
		Me.fracr_1.Controls.Add(Me.optcr_triangular)
		Me.fracr_1.Controls.Add(Me.optcr_trapezoidal)
		Me.fracr_1.Controls.Add(Me.optcr_retangular)
		Me.fracr_1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracr_1.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracr_1.Location = New System.Drawing.Point(8, 3)
		Me.fracr_1.Name = "fracr_1"
		Me.fracr_1.Padding = New System.Windows.Forms.Padding(0)
		Me.fracr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracr_1.Size = New System.Drawing.Size(484, 91)
		Me.fracr_1.TabIndex = 0
		Me.fracr_1.TabStop = False
		Me.fracr_1.Text = "Tipo de seção:"
		'
		'optcr_circular
		'
		Me.optcr_circular.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_circular.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_circular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_circular.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_circular.Location = New System.Drawing.Point(289, 60)
		Me.optcr_circular.Name = "optcr_circular"
		Me.optcr_circular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_circular.Size = New System.Drawing.Size(111, 22)
		Me.optcr_circular.TabIndex = 0
		Me.optcr_circular.TabStop = True
		Me.optcr_circular.Text = "Circular"
		Me.optcr_circular.UseVisualStyleBackColor = False
		'
		'optcr_triangular
		'
		Me.optcr_triangular.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_triangular.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_triangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_triangular.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_triangular.Location = New System.Drawing.Point(289, 22)
		Me.optcr_triangular.Name = "optcr_triangular"
		Me.optcr_triangular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_triangular.Size = New System.Drawing.Size(111, 26)
		Me.optcr_triangular.TabIndex = 0
		Me.optcr_triangular.TabStop = True
		Me.optcr_triangular.Text = "Triangular"
		Me.optcr_triangular.UseVisualStyleBackColor = False
		'
		'optcr_trapezoidal
		'
		Me.optcr_trapezoidal.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_trapezoidal.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_trapezoidal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_trapezoidal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_trapezoidal.Location = New System.Drawing.Point(15, 60)
		Me.optcr_trapezoidal.Name = "optcr_trapezoidal"
		Me.optcr_trapezoidal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_trapezoidal.Size = New System.Drawing.Size(126, 22)
		Me.optcr_trapezoidal.TabIndex = 0
		Me.optcr_trapezoidal.TabStop = True
		Me.optcr_trapezoidal.Text = "Trapezoidal"
		Me.optcr_trapezoidal.UseVisualStyleBackColor = False
		'
		'optcr_retangular
		'
		Me.optcr_retangular.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_retangular.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_retangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_retangular.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_retangular.Location = New System.Drawing.Point(15, 22)
		Me.optcr_retangular.Name = "optcr_retangular"
		Me.optcr_retangular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_retangular.Size = New System.Drawing.Size(114, 24)
		Me.optcr_retangular.TabIndex = 0
		Me.optcr_retangular.TabStop = True
		Me.optcr_retangular.Text = "Retangular"
		Me.optcr_retangular.UseVisualStyleBackColor = False
		'
		'fracr_2
		'
		Me.fracr_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracr_2.Controls.Add(Me.optcr_vazão)
		Me.fracr_2.Controls.Add(Me.optcr_profundidade)
		Me.fracr_2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracr_2.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracr_2.Location = New System.Drawing.Point(8, 100)
		Me.fracr_2.Name = "fracr_2"
		Me.fracr_2.Padding = New System.Windows.Forms.Padding(0)
		Me.fracr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracr_2.Size = New System.Drawing.Size(484, 57)
		Me.fracr_2.TabIndex = 1
		Me.fracr_2.TabStop = False
		Me.fracr_2.Text = "Variável a ser calculada:"
		'
		'optcr_vazão
		'
		Me.optcr_vazão.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_vazão.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_vazão.Enabled = False
		Me.optcr_vazão.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_vazão.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_vazão.Location = New System.Drawing.Point(289, 22)
		Me.optcr_vazão.Name = "optcr_vazão"
		Me.optcr_vazão.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_vazão.Size = New System.Drawing.Size(102, 25)
		Me.optcr_vazão.TabIndex = 0
		Me.optcr_vazão.TabStop = True
		Me.optcr_vazão.Text = "Vazão"
		Me.optcr_vazão.UseVisualStyleBackColor = False
		'
		'optcr_profundidade
		'
		Me.optcr_profundidade.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcr_profundidade.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcr_profundidade.Enabled = False
		Me.optcr_profundidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcr_profundidade.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcr_profundidade.Location = New System.Drawing.Point(15, 22)
		Me.optcr_profundidade.Name = "optcr_profundidade"
		Me.optcr_profundidade.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcr_profundidade.Size = New System.Drawing.Size(148, 25)
		Me.optcr_profundidade.TabIndex = 0
		Me.optcr_profundidade.TabStop = True
		Me.optcr_profundidade.Text = "Profundidade"
		Me.optcr_profundidade.UseVisualStyleBackColor = False
		'
		'fracr_3
		'
		Me.fracr_3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracr_3.Controls.Add(Me.txtcr_variável3)
		Me.fracr_3.Controls.Add(Me.txtcr_variável2)
		Me.fracr_3.Controls.Add(Me.txtcr_variável1)
		Me.fracr_3.Controls.Add(Me.lblcr_variável3)
		Me.fracr_3.Controls.Add(Me.lblcr_variável2)
		Me.fracr_3.Controls.Add(Me.lblcr_variável1)
		Me.fracr_3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracr_3.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracr_3.Location = New System.Drawing.Point(8, 163)
		Me.fracr_3.Name = "fracr_3"
		Me.fracr_3.Padding = New System.Windows.Forms.Padding(0)
		Me.fracr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracr_3.Size = New System.Drawing.Size(484, 143)
		Me.fracr_3.TabIndex = 2
		Me.fracr_3.TabStop = False
		Me.fracr_3.Text = "Dados necessários:"
		'
		'txtcr_variável3
		'
		Me.txtcr_variável3.AcceptsReturn = True
		Me.txtcr_variável3.BackColor = System.Drawing.SystemColors.Window
		Me.txtcr_variável3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcr_variável3.Enabled = False
		Me.txtcr_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcr_variável3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcr_variável3.Location = New System.Drawing.Point(289, 103)
		Me.txtcr_variável3.MaxLength = 0
		Me.txtcr_variável3.Multiline = True
		Me.txtcr_variável3.Name = "txtcr_variável3"
		Me.txtcr_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcr_variável3.Size = New System.Drawing.Size(181, 23)
		Me.txtcr_variável3.TabIndex = 3
		'
		'txtcr_variável2
		'
		Me.txtcr_variável2.AcceptsReturn = True
		Me.txtcr_variável2.BackColor = System.Drawing.SystemColors.Window
		Me.txtcr_variável2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcr_variável2.Enabled = False
		Me.txtcr_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcr_variável2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcr_variável2.Location = New System.Drawing.Point(289, 68)
		Me.txtcr_variável2.MaxLength = 0
		Me.txtcr_variável2.Multiline = True
		Me.txtcr_variável2.Name = "txtcr_variável2"
		Me.txtcr_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcr_variável2.Size = New System.Drawing.Size(181, 23)
		Me.txtcr_variável2.TabIndex = 2
		'
		'txtcr_variável1
		'
		Me.txtcr_variável1.AcceptsReturn = True
		Me.txtcr_variável1.BackColor = System.Drawing.SystemColors.Window
		Me.txtcr_variável1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcr_variável1.Enabled = False
		Me.txtcr_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcr_variável1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcr_variável1.Location = New System.Drawing.Point(289, 33)
		Me.txtcr_variável1.MaxLength = 0
		Me.txtcr_variável1.Multiline = True
		Me.txtcr_variável1.Name = "txtcr_variável1"
		Me.txtcr_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcr_variável1.Size = New System.Drawing.Size(181, 23)
		Me.txtcr_variável1.TabIndex = 1
		'
		'lblcr_variável3
		'
		Me.lblcr_variável3.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_variável3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_variável3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcr_variável3.Location = New System.Drawing.Point(15, 102)
		Me.lblcr_variável3.Name = "lblcr_variável3"
		Me.lblcr_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_variável3.Size = New System.Drawing.Size(184, 26)
		Me.lblcr_variável3.TabIndex = 12
		Me.lblcr_variável3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblcr_variável2
		'
		Me.lblcr_variável2.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_variável2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_variável2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcr_variável2.Location = New System.Drawing.Point(15, 67)
		Me.lblcr_variável2.Name = "lblcr_variável2"
		Me.lblcr_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_variável2.Size = New System.Drawing.Size(184, 26)
		Me.lblcr_variável2.TabIndex = 11
		Me.lblcr_variável2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblcr_variável1
		'
		Me.lblcr_variável1.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_variável1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_variável1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcr_variável1.Location = New System.Drawing.Point(15, 32)
		Me.lblcr_variável1.Name = "lblcr_variável1"
		Me.lblcr_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_variável1.Size = New System.Drawing.Size(184, 26)
		Me.lblcr_variável1.TabIndex = 10
		Me.lblcr_variável1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_SSTabcr_TabPage1
		'
		Me._SSTabcr_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
		Me._SSTabcr_TabPage1.Controls.Add(Me.GroupBox2)
		Me._SSTabcr_TabPage1.Controls.Add(Me.fracr_4)
		Me._SSTabcr_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTabcr_TabPage1.Name = "_SSTabcr_TabPage1"
		Me._SSTabcr_TabPage1.Size = New System.Drawing.Size(504, 456)
		Me._SSTabcr_TabPage1.TabIndex = 1
		Me._SSTabcr_TabPage1.Text = "Resultados"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.cmdcr_relatório)
		Me.GroupBox2.Controls.Add(Me.cmdcr_terminar)
		Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox2.Location = New System.Drawing.Point(8, 355)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(484, 93)
		Me.GroupBox2.TabIndex = 1
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Comandos"
		'
		'cmdcr_relatório
		'
		Me.cmdcr_relatório.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcr_relatório.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcr_relatório.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcr_relatório.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcr_relatório.Location = New System.Drawing.Point(117, 34)
		Me.cmdcr_relatório.Name = "cmdcr_relatório"
		Me.cmdcr_relatório.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcr_relatório.Size = New System.Drawing.Size(112, 30)
		Me.cmdcr_relatório.TabIndex = 1
		Me.cmdcr_relatório.Text = "&Relatório"
		Me.cmdcr_relatório.UseVisualStyleBackColor = True
		'
		'cmdcr_terminar
		'
		Me.cmdcr_terminar.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcr_terminar.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcr_terminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcr_terminar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcr_terminar.Location = New System.Drawing.Point(256, 34)
		Me.cmdcr_terminar.Name = "cmdcr_terminar"
		Me.cmdcr_terminar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcr_terminar.Size = New System.Drawing.Size(112, 30)
		Me.cmdcr_terminar.TabIndex = 2
		Me.cmdcr_terminar.Text = "&Terminar"
		Me.cmdcr_terminar.UseVisualStyleBackColor = True
		'
		'fracr_4
		'
		Me.fracr_4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracr_4.Controls.Add(Me.lblcr_resultados9)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados99)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados44)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados55)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados66)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados88)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados77)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados8)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados7)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados6)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados5)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados4)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados3)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados2)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados1)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados33)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados22)
		Me.fracr_4.Controls.Add(Me.lblcr_resultados11)
		Me.fracr_4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracr_4.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracr_4.Location = New System.Drawing.Point(8, 3)
		Me.fracr_4.Name = "fracr_4"
		Me.fracr_4.Padding = New System.Windows.Forms.Padding(0)
		Me.fracr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracr_4.Size = New System.Drawing.Size(484, 346)
		Me.fracr_4.TabIndex = 0
		Me.fracr_4.TabStop = False
		Me.fracr_4.Text = "Parâmetros Hidráulicos :"
		'
		'lblcr_resultados9
		'
		Me.lblcr_resultados9.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados9.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados9.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados9.Location = New System.Drawing.Point(38, 222)
		Me.lblcr_resultados9.Name = "lblcr_resultados9"
		Me.lblcr_resultados9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados9.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados9.TabIndex = 36
		Me.lblcr_resultados9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados99
		'
		Me.lblcr_resultados99.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados99.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados99.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados99.Location = New System.Drawing.Point(319, 222)
		Me.lblcr_resultados99.Name = "lblcr_resultados99"
		Me.lblcr_resultados99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados99.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados99.TabIndex = 35
		Me.lblcr_resultados99.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados44
		'
		Me.lblcr_resultados44.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados44.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados44.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados44.Location = New System.Drawing.Point(319, 142)
		Me.lblcr_resultados44.Name = "lblcr_resultados44"
		Me.lblcr_resultados44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados44.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados44.TabIndex = 34
		Me.lblcr_resultados44.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados55
		'
		Me.lblcr_resultados55.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados55.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados55.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados55.Location = New System.Drawing.Point(319, 122)
		Me.lblcr_resultados55.Name = "lblcr_resultados55"
		Me.lblcr_resultados55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados55.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados55.TabIndex = 33
		Me.lblcr_resultados55.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados66
		'
		Me.lblcr_resultados66.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados66.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados66.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados66.Location = New System.Drawing.Point(319, 162)
		Me.lblcr_resultados66.Name = "lblcr_resultados66"
		Me.lblcr_resultados66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados66.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados66.TabIndex = 32
		Me.lblcr_resultados66.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados88
		'
		Me.lblcr_resultados88.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados88.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados88.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados88.Location = New System.Drawing.Point(319, 202)
		Me.lblcr_resultados88.Name = "lblcr_resultados88"
		Me.lblcr_resultados88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados88.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados88.TabIndex = 31
		Me.lblcr_resultados88.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados77
		'
		Me.lblcr_resultados77.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados77.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados77.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados77.Location = New System.Drawing.Point(319, 182)
		Me.lblcr_resultados77.Name = "lblcr_resultados77"
		Me.lblcr_resultados77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados77.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados77.TabIndex = 30
		Me.lblcr_resultados77.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados8
		'
		Me.lblcr_resultados8.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados8.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados8.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados8.Location = New System.Drawing.Point(38, 202)
		Me.lblcr_resultados8.Name = "lblcr_resultados8"
		Me.lblcr_resultados8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados8.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados8.TabIndex = 29
		Me.lblcr_resultados8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados7
		'
		Me.lblcr_resultados7.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados7.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados7.Location = New System.Drawing.Point(38, 182)
		Me.lblcr_resultados7.Name = "lblcr_resultados7"
		Me.lblcr_resultados7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados7.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados7.TabIndex = 28
		Me.lblcr_resultados7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados6
		'
		Me.lblcr_resultados6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados6.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados6.Location = New System.Drawing.Point(38, 162)
		Me.lblcr_resultados6.Name = "lblcr_resultados6"
		Me.lblcr_resultados6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados6.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados6.TabIndex = 27
		Me.lblcr_resultados6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados5
		'
		Me.lblcr_resultados5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados5.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados5.Location = New System.Drawing.Point(38, 142)
		Me.lblcr_resultados5.Name = "lblcr_resultados5"
		Me.lblcr_resultados5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados5.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados5.TabIndex = 26
		Me.lblcr_resultados5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados4
		'
		Me.lblcr_resultados4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados4.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados4.Location = New System.Drawing.Point(38, 122)
		Me.lblcr_resultados4.Name = "lblcr_resultados4"
		Me.lblcr_resultados4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados4.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados4.TabIndex = 25
		Me.lblcr_resultados4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados3
		'
		Me.lblcr_resultados3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados3.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados3.Location = New System.Drawing.Point(38, 102)
		Me.lblcr_resultados3.Name = "lblcr_resultados3"
		Me.lblcr_resultados3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados3.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados3.TabIndex = 24
		Me.lblcr_resultados3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados2
		'
		Me.lblcr_resultados2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados2.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados2.Location = New System.Drawing.Point(38, 82)
		Me.lblcr_resultados2.Name = "lblcr_resultados2"
		Me.lblcr_resultados2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados2.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados2.TabIndex = 23
		Me.lblcr_resultados2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados1
		'
		Me.lblcr_resultados1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcr_resultados1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados1.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados1.Location = New System.Drawing.Point(38, 62)
		Me.lblcr_resultados1.Name = "lblcr_resultados1"
		Me.lblcr_resultados1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados1.Size = New System.Drawing.Size(275, 20)
		Me.lblcr_resultados1.TabIndex = 22
		Me.lblcr_resultados1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lblcr_resultados33
		'
		Me.lblcr_resultados33.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados33.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados33.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados33.Location = New System.Drawing.Point(319, 102)
		Me.lblcr_resultados33.Name = "lblcr_resultados33"
		Me.lblcr_resultados33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados33.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados33.TabIndex = 21
		Me.lblcr_resultados33.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados22
		'
		Me.lblcr_resultados22.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados22.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados22.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados22.Location = New System.Drawing.Point(319, 82)
		Me.lblcr_resultados22.Name = "lblcr_resultados22"
		Me.lblcr_resultados22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados22.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados22.TabIndex = 20
		Me.lblcr_resultados22.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'lblcr_resultados11
		'
		Me.lblcr_resultados11.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcr_resultados11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcr_resultados11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcr_resultados11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcr_resultados11.ForeColor = System.Drawing.SystemColors.MenuText
		Me.lblcr_resultados11.Location = New System.Drawing.Point(319, 62)
		Me.lblcr_resultados11.Name = "lblcr_resultados11"
		Me.lblcr_resultados11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcr_resultados11.Size = New System.Drawing.Size(127, 20)
		Me.lblcr_resultados11.TabIndex = 19
		Me.lblcr_resultados11.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'_SSTabcr_TabPage2
		'
		Me._SSTabcr_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
		Me._SSTabcr_TabPage2.Controls.Add(Me.GroupBox3)
		Me._SSTabcr_TabPage2.Controls.Add(Me.fracr_11)
		Me._SSTabcr_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTabcr_TabPage2.Name = "_SSTabcr_TabPage2"
		Me._SSTabcr_TabPage2.Size = New System.Drawing.Size(504, 456)
		Me._SSTabcr_TabPage2.TabIndex = 2
		Me._SSTabcr_TabPage2.Text = "Relatório"
		'
		'GroupBox3
		'
		Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GroupBox3.Controls.Add(Me.cmdExcel)
		Me.GroupBox3.Controls.Add(Me.cmdcr_terminar2)
		Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox3.Location = New System.Drawing.Point(8, 355)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(484, 93)
		Me.GroupBox3.TabIndex = 1
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Comandos"
		'
		'cmdExcel
		'
		Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExcel.Location = New System.Drawing.Point(142, 35)
		Me.cmdExcel.Name = "cmdExcel"
		Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
		Me.cmdExcel.TabIndex = 2
		Me.cmdExcel.Text = "Exportar para Excel"
		Me.cmdExcel.UseVisualStyleBackColor = True
		'
		'cmdcr_terminar2
		'
		Me.cmdcr_terminar2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcr_terminar2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcr_terminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcr_terminar2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcr_terminar2.Location = New System.Drawing.Point(260, 35)
		Me.cmdcr_terminar2.Name = "cmdcr_terminar2"
		Me.cmdcr_terminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcr_terminar2.Size = New System.Drawing.Size(112, 30)
		Me.cmdcr_terminar2.TabIndex = 3
		Me.cmdcr_terminar2.Text = "&Terminar"
		Me.cmdcr_terminar2.UseVisualStyleBackColor = True
		'
		'fracr_11
		'
		Me.fracr_11.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracr_11.Controls.Add(Me.lblEntradaDados)
		Me.fracr_11.Controls.Add(Me.GridRelatorioDados)
		Me.fracr_11.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracr_11.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracr_11.Location = New System.Drawing.Point(8, 3)
		Me.fracr_11.Name = "fracr_11"
		Me.fracr_11.Padding = New System.Windows.Forms.Padding(0)
		Me.fracr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracr_11.Size = New System.Drawing.Size(484, 346)
		Me.fracr_11.TabIndex = 0
		Me.fracr_11.TabStop = False
		Me.fracr_11.Text = "Relatório:"
		'
		'lblEntradaDados
		'
		Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
		Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
		Me.lblEntradaDados.Location = New System.Drawing.Point(15, 30)
		Me.lblEntradaDados.Name = "lblEntradaDados"
		Me.lblEntradaDados.Size = New System.Drawing.Size(452, 60)
		Me.lblEntradaDados.TabIndex = 67
		Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamentos Livres - Regim" & _
			"e Crítico"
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
		Me.GridRelatorioDados.Location = New System.Drawing.Point(15, 88)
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
		Me.GridRelatorioDados.Size = New System.Drawing.Size(452, 242)
		Me.GridRelatorioDados.TabIndex = 66
		'
		'Coluna1
		'
		Me.Coluna1.HeaderText = "Coluna1"
		Me.Coluna1.Name = "Coluna1"
		Me.Coluna1.ReadOnly = True
		Me.Coluna1.Width = 330
		'
		'Coluna2
		'
		Me.Coluna2.HeaderText = "Coluna2"
		Me.Coluna2.Name = "Coluna2"
		Me.Coluna2.ReadOnly = True
		Me.Coluna2.Width = 120
		'
		'SaveFileDialog1
		'
		Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
		Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
		'
		'frmEscoamentoCritico
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.CancelButton = Me.cmdcr_cancelar
		Me.ClientSize = New System.Drawing.Size(508, 483)
		Me.Controls.Add(Me.SSTabcr)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.Name = "frmEscoamentoCritico"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Escoamentos Livres - Regime Crítico"
		Me.SSTabcr.ResumeLayout(False)
		Me._SSTabcr_TabPage0.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.fracr_1.ResumeLayout(False)
		Me.fracr_2.ResumeLayout(False)
		Me.fracr_3.ResumeLayout(False)
		Me.fracr_3.PerformLayout()
		Me._SSTabcr_TabPage1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.fracr_4.ResumeLayout(False)
		Me._SSTabcr_TabPage2.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.fracr_11.ResumeLayout(False)
		CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
