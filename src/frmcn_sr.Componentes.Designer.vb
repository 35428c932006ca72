Partial Class frmcn_sr
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmcn_sr))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SSTabcn_sr = New System.Windows.Forms.TabControl
        Me._SSTabcn_sr_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdsr_cancelar = New System.Windows.Forms.Button
        Me.cmdsr_calcular = New System.Windows.Forms.Button
        Me.frasr_2 = New System.Windows.Forms.GroupBox
        Me.optsr_Profundidade = New System.Windows.Forms.RadioButton
        Me.optsr_Vazao = New System.Windows.Forms.RadioButton
        Me.optsr_CManning = New System.Windows.Forms.RadioButton
        Me.optsr_declividade = New System.Windows.Forms.RadioButton
        Me.frasr_3 = New System.Windows.Forms.GroupBox
        Me.chksr_relYD = New System.Windows.Forms.CheckBox
        Me.frasr_4 = New System.Windows.Forms.GroupBox
        Me.cmdsr_TabManning = New System.Windows.Forms.Button
        Me.txtsr_variável1 = New System.Windows.Forms.TextBox
        Me.txtsr_variável2 = New System.Windows.Forms.TextBox
        Me.txtsr_variável3 = New System.Windows.Forms.TextBox
        Me.txtsr_variável4 = New System.Windows.Forms.TextBox
        Me.txtsr_variável5 = New System.Windows.Forms.TextBox
        Me.lblsr_variável1 = New System.Windows.Forms.Label
        Me.lblsr_variável2 = New System.Windows.Forms.Label
        Me.lblsr_variável3 = New System.Windows.Forms.Label
        Me.lblsr_variável4 = New System.Windows.Forms.Label
        Me.lblsr_variável5 = New System.Windows.Forms.Label
        Me.frasr_1 = New System.Windows.Forms.GroupBox
        Me.optsr_retangular = New System.Windows.Forms.RadioButton
        Me.optsr_trapezoidal = New System.Windows.Forms.RadioButton
        Me.optsr_triangular = New System.Windows.Forms.RadioButton
        Me.optsr_circular = New System.Windows.Forms.RadioButton
        Me._SSTabcn_sr_TabPage1 = New System.Windows.Forms.TabPage
        Me.frasr_5 = New System.Windows.Forms.GroupBox
        Me.lblTipo = New System.Windows.Forms.Label
        Me.lblsr_resultados1 = New System.Windows.Forms.Label
        Me.lblsr_resultados2 = New System.Windows.Forms.Label
        Me.lblsr_resultados3 = New System.Windows.Forms.Label
        Me.lblsr_resultados4 = New System.Windows.Forms.Label
        Me.lblsr_resultados5 = New System.Windows.Forms.Label
        Me.lblsr_resultados6 = New System.Windows.Forms.Label
        Me.lblsr_resultados7 = New System.Windows.Forms.Label
        Me.lblsr_resultados8 = New System.Windows.Forms.Label
        Me.lblsr_resultados9 = New System.Windows.Forms.Label
        Me.lblsr_resultadosx1 = New System.Windows.Forms.Label
        Me.lblsr_resultados11 = New System.Windows.Forms.Label
        Me.lblsr_resultados22 = New System.Windows.Forms.Label
        Me.lblsr_resultados33 = New System.Windows.Forms.Label
        Me.lblsr_resultados44 = New System.Windows.Forms.Label
        Me.lblsr_resultados55 = New System.Windows.Forms.Label
        Me.lblsr_resultados66 = New System.Windows.Forms.Label
        Me.lblsr_resultados77 = New System.Windows.Forms.Label
        Me.lblsr_resultados88 = New System.Windows.Forms.Label
        Me.lblsr_resultados99 = New System.Windows.Forms.Label
        Me.lblsr_resultadosx11 = New System.Windows.Forms.Label
        Me.frasr_6 = New System.Windows.Forms.GroupBox
        Me.cmdsr_Relatório1 = New System.Windows.Forms.Button
        Me.cmdsr_terminar1 = New System.Windows.Forms.Button
        Me.cmdsr_Qp = New System.Windows.Forms.Button
        Me._SSTabcn_sr_TabPage2 = New System.Windows.Forms.TabPage
        Me.frase_10 = New System.Windows.Forms.GroupBox
        Me.txtsr_bordalivre = New System.Windows.Forms.TextBox
        Me.lblsr_BLivre = New System.Windows.Forms.Label
        Me.frasr_7 = New System.Windows.Forms.GroupBox
        Me.lblsr_profF_resultados = New System.Windows.Forms.Label
        Me.lblsr_Vcorte_resultados = New System.Windows.Forms.Label
        Me.lblsr_ARev_resultados = New System.Windows.Forms.Label
        Me.lblsr_ASup_resultados = New System.Windows.Forms.Label
        Me.lblsr_ProfFluxo = New System.Windows.Forms.Label
        Me.lblsr_VCorte = New System.Windows.Forms.Label
        Me.lblsr_ARevestimento = New System.Windows.Forms.Label
        Me.lblsr_ASuperficial = New System.Windows.Forms.Label
        Me.frasr_8 = New System.Windows.Forms.GroupBox
        Me.cmdsr_Relatório2 = New System.Windows.Forms.Button
        Me.cmdsr_terminar2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.frasr_9 = New System.Windows.Forms.GroupBox
        Me.cmdsr_calcular2 = New System.Windows.Forms.Button
        Me._SSTabcn_sr_TabPage3 = New System.Windows.Forms.TabPage
        Me.frasr_11 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.frasr_12 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdsr_terminar3 = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SSTabcn_sr.SuspendLayout()
        Me._SSTabcn_sr_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frasr_2.SuspendLayout()
        Me.frasr_3.SuspendLayout()
        Me.frasr_4.SuspendLayout()
        Me.frasr_1.SuspendLayout()
        Me._SSTabcn_sr_TabPage1.SuspendLayout()
        Me.frasr_5.SuspendLayout()
        Me.frasr_6.SuspendLayout()
        Me._SSTabcn_sr_TabPage2.SuspendLayout()
        Me.frase_10.SuspendLayout()
        Me.frasr_7.SuspendLayout()
        Me.frasr_8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.frasr_9.SuspendLayout()
        Me._SSTabcn_sr_TabPage3.SuspendLayout()
        Me.frasr_11.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frasr_12.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTabcn_sr
        '
        Me.SSTabcn_sr.Controls.Add(Me._SSTabcn_sr_TabPage0)
        Me.SSTabcn_sr.Controls.Add(Me._SSTabcn_sr_TabPage1)
        Me.SSTabcn_sr.Controls.Add(Me._SSTabcn_sr_TabPage2)
        Me.SSTabcn_sr.Controls.Add(Me._SSTabcn_sr_TabPage3)
        Me.SSTabcn_sr.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabcn_sr.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabcn_sr.Location = New System.Drawing.Point(0, -1)
        Me.SSTabcn_sr.Name = "SSTabcn_sr"
        Me.SSTabcn_sr.SelectedIndex = 0
        Me.SSTabcn_sr.Size = New System.Drawing.Size(483, 546)
        Me.SSTabcn_sr.TabIndex = 0
        '
        '_SSTabcn_sr_TabPage0
        '
        Me._SSTabcn_sr_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcn_sr_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabcn_sr_TabPage0.Controls.Add(Me.frasr_2)
        Me._SSTabcn_sr_TabPage0.Controls.Add(Me.frasr_3)
        Me._SSTabcn_sr_TabPage0.Controls.Add(Me.frasr_4)
        Me._SSTabcn_sr_TabPage0.Controls.Add(Me.frasr_1)
        Me._SSTabcn_sr_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcn_sr_TabPage0.Name = "_SSTabcn_sr_TabPage0"
        Me._SSTabcn_sr_TabPage0.Size = New System.Drawing.Size(475, 520)
        Me._SSTabcn_sr_TabPage0.TabIndex = 0
        Me._SSTabcn_sr_TabPage0.Text = "Dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.cmdsr_cancelar)
        Me.GroupBox1.Controls.Add(Me.cmdsr_calcular)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(104, 62)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(249, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 9
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(185, 91)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 8
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdsr_cancelar
        '
        Me.cmdsr_cancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_cancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_cancelar.Location = New System.Drawing.Point(241, 26)
        Me.cmdsr_cancelar.Name = "cmdsr_cancelar"
        Me.cmdsr_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_cancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_cancelar.TabIndex = 2
        Me.cmdsr_cancelar.Text = "&Cancelar"
        Me.cmdsr_cancelar.UseVisualStyleBackColor = True
        '
        'cmdsr_calcular
        '
        Me.cmdsr_calcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_calcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_calcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_calcular.Location = New System.Drawing.Point(104, 26)
        Me.cmdsr_calcular.Name = "cmdsr_calcular"
        Me.cmdsr_calcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_calcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_calcular.TabIndex = 1
        Me.cmdsr_calcular.Text = "C&alcular"
        Me.cmdsr_calcular.UseVisualStyleBackColor = True
        '
        'frasr_2
        '
        Me.frasr_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_2.Controls.Add(Me.optsr_Profundidade)
        Me.frasr_2.Controls.Add(Me.optsr_Vazao)
        Me.frasr_2.Controls.Add(Me.optsr_CManning)
        Me.frasr_2.Controls.Add(Me.optsr_declividade)
        Me.frasr_2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_2.Location = New System.Drawing.Point(224, 13)
        Me.frasr_2.Name = "frasr_2"
        Me.frasr_2.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_2.Size = New System.Drawing.Size(240, 100)
        Me.frasr_2.TabIndex = 0
        Me.frasr_2.TabStop = False
        Me.frasr_2.Text = "Variável a ser calculada :"
        '
        'optsr_Profundidade
        '
        Me.optsr_Profundidade.AutoSize = True
        Me.optsr_Profundidade.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_Profundidade.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_Profundidade.Enabled = False
        Me.optsr_Profundidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_Profundidade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_Profundidade.Location = New System.Drawing.Point(6, 30)
        Me.optsr_Profundidade.Name = "optsr_Profundidade"
        Me.optsr_Profundidade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_Profundidade.Size = New System.Drawing.Size(113, 23)
        Me.optsr_Profundidade.TabIndex = 0
        Me.optsr_Profundidade.TabStop = True
        Me.optsr_Profundidade.Text = "Profundidade"
        Me.optsr_Profundidade.UseVisualStyleBackColor = False
        '
        'optsr_Vazao
        '
        Me.optsr_Vazao.AutoSize = True
        Me.optsr_Vazao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_Vazao.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_Vazao.Enabled = False
        Me.optsr_Vazao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_Vazao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_Vazao.Location = New System.Drawing.Point(6, 68)
        Me.optsr_Vazao.Name = "optsr_Vazao"
        Me.optsr_Vazao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_Vazao.Size = New System.Drawing.Size(65, 23)
        Me.optsr_Vazao.TabIndex = 0
        Me.optsr_Vazao.TabStop = True
        Me.optsr_Vazao.Text = "Vazão"
        Me.optsr_Vazao.UseVisualStyleBackColor = False
        '
        'optsr_CManning
        '
        Me.optsr_CManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_CManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_CManning.Enabled = False
        Me.optsr_CManning.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_CManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_CManning.Location = New System.Drawing.Point(124, 22)
        Me.optsr_CManning.Name = "optsr_CManning"
        Me.optsr_CManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_CManning.Size = New System.Drawing.Size(113, 45)
        Me.optsr_CManning.TabIndex = 0
        Me.optsr_CManning.TabStop = True
        Me.optsr_CManning.Text = "Coeficiente de Manning"
        Me.optsr_CManning.UseVisualStyleBackColor = False
        '
        'optsr_declividade
        '
        Me.optsr_declividade.AutoSize = True
        Me.optsr_declividade.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_declividade.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_declividade.Enabled = False
        Me.optsr_declividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_declividade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_declividade.Location = New System.Drawing.Point(124, 68)
        Me.optsr_declividade.Name = "optsr_declividade"
        Me.optsr_declividade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_declividade.Size = New System.Drawing.Size(103, 23)
        Me.optsr_declividade.TabIndex = 0
        Me.optsr_declividade.TabStop = True
        Me.optsr_declividade.Text = "Declividade"
        Me.optsr_declividade.UseVisualStyleBackColor = False
        '
        'frasr_3
        '
        Me.frasr_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_3.Controls.Add(Me.chksr_relYD)
        Me.frasr_3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_3.Location = New System.Drawing.Point(8, 119)
        Me.frasr_3.Name = "frasr_3"
        Me.frasr_3.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_3.Size = New System.Drawing.Size(456, 65)
        Me.frasr_3.TabIndex = 0
        Me.frasr_3.TabStop = False
        Me.frasr_3.Text = "Parâmetro opcional  para seção circular :"
        '
        'chksr_relYD
        '
        Me.chksr_relYD.AutoSize = True
        Me.chksr_relYD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chksr_relYD.Cursor = System.Windows.Forms.Cursors.Default
        Me.chksr_relYD.Enabled = False
        Me.chksr_relYD.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksr_relYD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chksr_relYD.Location = New System.Drawing.Point(10, 30)
        Me.chksr_relYD.Name = "chksr_relYD"
        Me.chksr_relYD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chksr_relYD.Size = New System.Drawing.Size(163, 23)
        Me.chksr_relYD.TabIndex = 0
        Me.chksr_relYD.Text = "Relação Máxima Y/D"
        Me.chksr_relYD.UseVisualStyleBackColor = False
        '
        'frasr_4
        '
        Me.frasr_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_4.Controls.Add(Me.cmdsr_TabManning)
        Me.frasr_4.Controls.Add(Me.txtsr_variável1)
        Me.frasr_4.Controls.Add(Me.txtsr_variável2)
        Me.frasr_4.Controls.Add(Me.txtsr_variável3)
        Me.frasr_4.Controls.Add(Me.txtsr_variável4)
        Me.frasr_4.Controls.Add(Me.txtsr_variável5)
        Me.frasr_4.Controls.Add(Me.lblsr_variável1)
        Me.frasr_4.Controls.Add(Me.lblsr_variável2)
        Me.frasr_4.Controls.Add(Me.lblsr_variável3)
        Me.frasr_4.Controls.Add(Me.lblsr_variável4)
        Me.frasr_4.Controls.Add(Me.lblsr_variável5)
        Me.frasr_4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_4.Location = New System.Drawing.Point(8, 190)
        Me.frasr_4.Name = "frasr_4"
        Me.frasr_4.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_4.Size = New System.Drawing.Size(456, 188)
        Me.frasr_4.TabIndex = 1
        Me.frasr_4.TabStop = False
        Me.frasr_4.Text = "Dados necessários:"
        '
        'cmdsr_TabManning
        '
        Me.cmdsr_TabManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_TabManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_TabManning.Enabled = False
        Me.cmdsr_TabManning.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_TabManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_TabManning.Image = CType(resources.GetObject("cmdsr_TabManning.Image"), System.Drawing.Image)
        Me.cmdsr_TabManning.Location = New System.Drawing.Point(419, 57)
        Me.cmdsr_TabManning.Name = "cmdsr_TabManning"
        Me.cmdsr_TabManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_TabManning.Size = New System.Drawing.Size(24, 25)
        Me.cmdsr_TabManning.TabIndex = 3
        Me.cmdsr_TabManning.UseVisualStyleBackColor = False
        '
        'txtsr_variável1
        '
        Me.txtsr_variável1.AcceptsReturn = True
        Me.txtsr_variável1.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_variável1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_variável1.Enabled = False
        Me.txtsr_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_variável1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_variável1.Location = New System.Drawing.Point(252, 33)
        Me.txtsr_variável1.MaxLength = 0
        Me.txtsr_variável1.Multiline = True
        Me.txtsr_variável1.Name = "txtsr_variável1"
        Me.txtsr_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_variável1.Size = New System.Drawing.Size(161, 23)
        Me.txtsr_variável1.TabIndex = 1
        '
        'txtsr_variável2
        '
        Me.txtsr_variável2.AcceptsReturn = True
        Me.txtsr_variável2.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_variável2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_variável2.Enabled = False
        Me.txtsr_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_variável2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_variável2.Location = New System.Drawing.Point(252, 59)
        Me.txtsr_variável2.MaxLength = 0
        Me.txtsr_variável2.Multiline = True
        Me.txtsr_variável2.Name = "txtsr_variável2"
        Me.txtsr_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_variável2.Size = New System.Drawing.Size(161, 23)
        Me.txtsr_variável2.TabIndex = 2
        '
        'txtsr_variável3
        '
        Me.txtsr_variável3.AcceptsReturn = True
        Me.txtsr_variável3.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_variável3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_variável3.Enabled = False
        Me.txtsr_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_variável3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_variável3.Location = New System.Drawing.Point(252, 85)
        Me.txtsr_variável3.MaxLength = 0
        Me.txtsr_variável3.Multiline = True
        Me.txtsr_variável3.Name = "txtsr_variável3"
        Me.txtsr_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_variável3.Size = New System.Drawing.Size(161, 23)
        Me.txtsr_variável3.TabIndex = 4
        '
        'txtsr_variável4
        '
        Me.txtsr_variável4.AcceptsReturn = True
        Me.txtsr_variável4.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_variável4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_variável4.Enabled = False
        Me.txtsr_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_variável4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_variável4.Location = New System.Drawing.Point(252, 111)
        Me.txtsr_variável4.MaxLength = 0
        Me.txtsr_variável4.Multiline = True
        Me.txtsr_variável4.Name = "txtsr_variável4"
        Me.txtsr_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_variável4.Size = New System.Drawing.Size(161, 23)
        Me.txtsr_variável4.TabIndex = 5
        '
        'txtsr_variável5
        '
        Me.txtsr_variável5.AcceptsReturn = True
        Me.txtsr_variável5.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_variável5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_variável5.Enabled = False
        Me.txtsr_variável5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_variável5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_variável5.Location = New System.Drawing.Point(252, 137)
        Me.txtsr_variável5.MaxLength = 0
        Me.txtsr_variável5.Multiline = True
        Me.txtsr_variável5.Name = "txtsr_variável5"
        Me.txtsr_variável5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_variável5.Size = New System.Drawing.Size(161, 23)
        Me.txtsr_variável5.TabIndex = 6
        '
        'lblsr_variável1
        '
        Me.lblsr_variável1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_variável1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_variável1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_variável1.Location = New System.Drawing.Point(12, 33)
        Me.lblsr_variável1.Name = "lblsr_variável1"
        Me.lblsr_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_variável1.Size = New System.Drawing.Size(234, 26)
        Me.lblsr_variável1.TabIndex = 51
        Me.lblsr_variável1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsr_variável2
        '
        Me.lblsr_variável2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_variável2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_variável2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_variável2.Location = New System.Drawing.Point(12, 59)
        Me.lblsr_variável2.Name = "lblsr_variável2"
        Me.lblsr_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_variável2.Size = New System.Drawing.Size(234, 26)
        Me.lblsr_variável2.TabIndex = 50
        Me.lblsr_variável2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsr_variável3
        '
        Me.lblsr_variável3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_variável3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_variável3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_variável3.Location = New System.Drawing.Point(12, 85)
        Me.lblsr_variável3.Name = "lblsr_variável3"
        Me.lblsr_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_variável3.Size = New System.Drawing.Size(234, 26)
        Me.lblsr_variável3.TabIndex = 49
        Me.lblsr_variável3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsr_variável4
        '
        Me.lblsr_variável4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_variável4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_variável4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_variável4.Location = New System.Drawing.Point(12, 111)
        Me.lblsr_variável4.Name = "lblsr_variável4"
        Me.lblsr_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_variável4.Size = New System.Drawing.Size(234, 26)
        Me.lblsr_variável4.TabIndex = 48
        Me.lblsr_variável4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsr_variável5
        '
        Me.lblsr_variável5.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_variável5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_variável5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_variável5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_variável5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_variável5.Location = New System.Drawing.Point(12, 137)
        Me.lblsr_variável5.Name = "lblsr_variável5"
        Me.lblsr_variável5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_variável5.Size = New System.Drawing.Size(234, 26)
        Me.lblsr_variável5.TabIndex = 47
        Me.lblsr_variável5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frasr_1
        '
        Me.frasr_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_1.Controls.Add(Me.optsr_retangular)
        Me.frasr_1.Controls.Add(Me.optsr_trapezoidal)
        Me.frasr_1.Controls.Add(Me.optsr_triangular)
        Me.frasr_1.Controls.Add(Me.optsr_circular)
        Me.frasr_1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_1.Location = New System.Drawing.Point(8, 13)
        Me.frasr_1.Name = "frasr_1"
        Me.frasr_1.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_1.Size = New System.Drawing.Size(210, 100)
        Me.frasr_1.TabIndex = 0
        Me.frasr_1.TabStop = False
        Me.frasr_1.Text = "Tipo de seção :"
        '
        'optsr_retangular
        '
        Me.optsr_retangular.AutoSize = True
        Me.optsr_retangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_retangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_retangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_retangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_retangular.Location = New System.Drawing.Point(10, 30)
        Me.optsr_retangular.Name = "optsr_retangular"
        Me.optsr_retangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_retangular.Size = New System.Drawing.Size(98, 23)
        Me.optsr_retangular.TabIndex = 0
        Me.optsr_retangular.TabStop = True
        Me.optsr_retangular.Text = "Retangular"
        Me.optsr_retangular.UseVisualStyleBackColor = False
        '
        'optsr_trapezoidal
        '
        Me.optsr_trapezoidal.AutoSize = True
        Me.optsr_trapezoidal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_trapezoidal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_trapezoidal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_trapezoidal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_trapezoidal.Location = New System.Drawing.Point(10, 68)
        Me.optsr_trapezoidal.Name = "optsr_trapezoidal"
        Me.optsr_trapezoidal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_trapezoidal.Size = New System.Drawing.Size(101, 23)
        Me.optsr_trapezoidal.TabIndex = 0
        Me.optsr_trapezoidal.TabStop = True
        Me.optsr_trapezoidal.Text = "Trapezoidal"
        Me.optsr_trapezoidal.UseVisualStyleBackColor = False
        '
        'optsr_triangular
        '
        Me.optsr_triangular.AutoSize = True
        Me.optsr_triangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_triangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_triangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_triangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_triangular.Location = New System.Drawing.Point(113, 30)
        Me.optsr_triangular.Name = "optsr_triangular"
        Me.optsr_triangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_triangular.Size = New System.Drawing.Size(92, 23)
        Me.optsr_triangular.TabIndex = 0
        Me.optsr_triangular.TabStop = True
        Me.optsr_triangular.Text = "Triangular"
        Me.optsr_triangular.UseVisualStyleBackColor = False
        '
        'optsr_circular
        '
        Me.optsr_circular.AutoSize = True
        Me.optsr_circular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_circular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_circular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_circular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_circular.Location = New System.Drawing.Point(113, 68)
        Me.optsr_circular.Name = "optsr_circular"
        Me.optsr_circular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_circular.Size = New System.Drawing.Size(77, 23)
        Me.optsr_circular.TabIndex = 0
        Me.optsr_circular.TabStop = True
        Me.optsr_circular.Text = "Circular"
        Me.optsr_circular.UseVisualStyleBackColor = False
        '
        '_SSTabcn_sr_TabPage1
        '
        Me._SSTabcn_sr_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcn_sr_TabPage1.Controls.Add(Me.frasr_5)
        Me._SSTabcn_sr_TabPage1.Controls.Add(Me.frasr_6)
        Me._SSTabcn_sr_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcn_sr_TabPage1.Name = "_SSTabcn_sr_TabPage1"
        Me._SSTabcn_sr_TabPage1.Size = New System.Drawing.Size(475, 520)
        Me._SSTabcn_sr_TabPage1.TabIndex = 1
        Me._SSTabcn_sr_TabPage1.Text = "Resultados"
        '
        'frasr_5
        '
        Me.frasr_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_5.Controls.Add(Me.lblTipo)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados1)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados2)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados3)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados4)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados5)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados6)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados7)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados8)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados9)
        Me.frasr_5.Controls.Add(Me.lblsr_resultadosx1)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados11)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados22)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados33)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados44)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados55)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados66)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados77)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados88)
        Me.frasr_5.Controls.Add(Me.lblsr_resultados99)
        Me.frasr_5.Controls.Add(Me.lblsr_resultadosx11)
        Me.frasr_5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_5.Location = New System.Drawing.Point(8, 3)
        Me.frasr_5.Name = "frasr_5"
        Me.frasr_5.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_5.Size = New System.Drawing.Size(456, 402)
        Me.frasr_5.TabIndex = 0
        Me.frasr_5.TabStop = False
        Me.frasr_5.Text = "Parâmetros Hidráulicos : "
        '
        'lblTipo
        '
        Me.lblTipo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.ForeColor = System.Drawing.Color.Black
        Me.lblTipo.Location = New System.Drawing.Point(131, 49)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(205, 21)
        Me.lblTipo.TabIndex = 42
        Me.lblTipo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblsr_resultados1
        '
        Me.lblsr_resultados1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados1.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados1.Location = New System.Drawing.Point(24, 80)
        Me.lblsr_resultados1.Name = "lblsr_resultados1"
        Me.lblsr_resultados1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados1.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados1.TabIndex = 41
        Me.lblsr_resultados1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados2
        '
        Me.lblsr_resultados2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados2.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados2.Location = New System.Drawing.Point(24, 100)
        Me.lblsr_resultados2.Name = "lblsr_resultados2"
        Me.lblsr_resultados2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados2.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados2.TabIndex = 40
        Me.lblsr_resultados2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados3
        '
        Me.lblsr_resultados3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados3.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados3.Location = New System.Drawing.Point(24, 120)
        Me.lblsr_resultados3.Name = "lblsr_resultados3"
        Me.lblsr_resultados3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados3.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados3.TabIndex = 39
        Me.lblsr_resultados3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados4
        '
        Me.lblsr_resultados4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados4.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados4.Location = New System.Drawing.Point(24, 140)
        Me.lblsr_resultados4.Name = "lblsr_resultados4"
        Me.lblsr_resultados4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados4.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados4.TabIndex = 38
        Me.lblsr_resultados4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados5
        '
        Me.lblsr_resultados5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados5.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados5.Location = New System.Drawing.Point(24, 160)
        Me.lblsr_resultados5.Name = "lblsr_resultados5"
        Me.lblsr_resultados5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados5.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados5.TabIndex = 37
        Me.lblsr_resultados5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados6
        '
        Me.lblsr_resultados6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados6.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados6.Location = New System.Drawing.Point(24, 180)
        Me.lblsr_resultados6.Name = "lblsr_resultados6"
        Me.lblsr_resultados6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados6.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados6.TabIndex = 36
        Me.lblsr_resultados6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados7
        '
        Me.lblsr_resultados7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados7.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados7.Location = New System.Drawing.Point(24, 200)
        Me.lblsr_resultados7.Name = "lblsr_resultados7"
        Me.lblsr_resultados7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados7.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados7.TabIndex = 35
        Me.lblsr_resultados7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados8
        '
        Me.lblsr_resultados8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados8.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados8.Location = New System.Drawing.Point(24, 220)
        Me.lblsr_resultados8.Name = "lblsr_resultados8"
        Me.lblsr_resultados8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados8.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados8.TabIndex = 34
        Me.lblsr_resultados8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados9
        '
        Me.lblsr_resultados9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultados9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados9.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados9.Location = New System.Drawing.Point(24, 240)
        Me.lblsr_resultados9.Name = "lblsr_resultados9"
        Me.lblsr_resultados9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados9.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados9.TabIndex = 33
        Me.lblsr_resultados9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultadosx1
        '
        Me.lblsr_resultadosx1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_resultadosx1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultadosx1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultadosx1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultadosx1.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultadosx1.Location = New System.Drawing.Point(24, 260)
        Me.lblsr_resultadosx1.Name = "lblsr_resultadosx1"
        Me.lblsr_resultadosx1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultadosx1.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultadosx1.TabIndex = 32
        Me.lblsr_resultadosx1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblsr_resultados11
        '
        Me.lblsr_resultados11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados11.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados11.Location = New System.Drawing.Point(232, 80)
        Me.lblsr_resultados11.Name = "lblsr_resultados11"
        Me.lblsr_resultados11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados11.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados11.TabIndex = 31
        Me.lblsr_resultados11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados22
        '
        Me.lblsr_resultados22.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados22.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados22.Location = New System.Drawing.Point(232, 100)
        Me.lblsr_resultados22.Name = "lblsr_resultados22"
        Me.lblsr_resultados22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados22.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados22.TabIndex = 30
        Me.lblsr_resultados22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados33
        '
        Me.lblsr_resultados33.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados33.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados33.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados33.Location = New System.Drawing.Point(232, 120)
        Me.lblsr_resultados33.Name = "lblsr_resultados33"
        Me.lblsr_resultados33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados33.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados33.TabIndex = 29
        Me.lblsr_resultados33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados44
        '
        Me.lblsr_resultados44.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados44.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados44.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados44.Location = New System.Drawing.Point(232, 140)
        Me.lblsr_resultados44.Name = "lblsr_resultados44"
        Me.lblsr_resultados44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados44.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados44.TabIndex = 28
        Me.lblsr_resultados44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados55
        '
        Me.lblsr_resultados55.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados55.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados55.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados55.Location = New System.Drawing.Point(232, 160)
        Me.lblsr_resultados55.Name = "lblsr_resultados55"
        Me.lblsr_resultados55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados55.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados55.TabIndex = 27
        Me.lblsr_resultados55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados66
        '
        Me.lblsr_resultados66.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados66.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados66.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados66.Location = New System.Drawing.Point(232, 180)
        Me.lblsr_resultados66.Name = "lblsr_resultados66"
        Me.lblsr_resultados66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados66.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados66.TabIndex = 26
        Me.lblsr_resultados66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados77
        '
        Me.lblsr_resultados77.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados77.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados77.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados77.Location = New System.Drawing.Point(232, 200)
        Me.lblsr_resultados77.Name = "lblsr_resultados77"
        Me.lblsr_resultados77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados77.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados77.TabIndex = 25
        Me.lblsr_resultados77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados88
        '
        Me.lblsr_resultados88.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados88.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados88.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados88.Location = New System.Drawing.Point(232, 220)
        Me.lblsr_resultados88.Name = "lblsr_resultados88"
        Me.lblsr_resultados88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados88.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados88.TabIndex = 24
        Me.lblsr_resultados88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultados99
        '
        Me.lblsr_resultados99.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultados99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultados99.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultados99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultados99.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultados99.Location = New System.Drawing.Point(232, 240)
        Me.lblsr_resultados99.Name = "lblsr_resultados99"
        Me.lblsr_resultados99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultados99.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultados99.TabIndex = 23
        Me.lblsr_resultados99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_resultadosx11
        '
        Me.lblsr_resultadosx11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_resultadosx11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_resultadosx11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_resultadosx11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_resultadosx11.ForeColor = System.Drawing.Color.Black
        Me.lblsr_resultadosx11.Location = New System.Drawing.Point(232, 260)
        Me.lblsr_resultadosx11.Name = "lblsr_resultadosx11"
        Me.lblsr_resultadosx11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_resultadosx11.Size = New System.Drawing.Size(201, 20)
        Me.lblsr_resultadosx11.TabIndex = 22
        Me.lblsr_resultadosx11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frasr_6
        '
        Me.frasr_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_6.Controls.Add(Me.cmdsr_Relatório1)
        Me.frasr_6.Controls.Add(Me.cmdsr_terminar1)
        Me.frasr_6.Controls.Add(Me.cmdsr_Qp)
        Me.frasr_6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_6.Location = New System.Drawing.Point(8, 411)
        Me.frasr_6.Name = "frasr_6"
        Me.frasr_6.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_6.Size = New System.Drawing.Size(456, 101)
        Me.frasr_6.TabIndex = 1
        Me.frasr_6.TabStop = False
        Me.frasr_6.Text = "Comandos"
        '
        'cmdsr_Relatório1
        '
        Me.cmdsr_Relatório1.BackColor = System.Drawing.Color.Transparent
        Me.cmdsr_Relatório1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_Relatório1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_Relatório1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_Relatório1.Location = New System.Drawing.Point(191, 42)
        Me.cmdsr_Relatório1.Name = "cmdsr_Relatório1"
        Me.cmdsr_Relatório1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_Relatório1.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_Relatório1.TabIndex = 2
        Me.cmdsr_Relatório1.Text = "&Relatório"
        Me.cmdsr_Relatório1.UseVisualStyleBackColor = False
        '
        'cmdsr_terminar1
        '
        Me.cmdsr_terminar1.BackColor = System.Drawing.Color.Transparent
        Me.cmdsr_terminar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_terminar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_terminar1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_terminar1.Location = New System.Drawing.Point(309, 42)
        Me.cmdsr_terminar1.Name = "cmdsr_terminar1"
        Me.cmdsr_terminar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_terminar1.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_terminar1.TabIndex = 3
        Me.cmdsr_terminar1.Text = "&Terminar"
        Me.cmdsr_terminar1.UseVisualStyleBackColor = False
        '
        'cmdsr_Qp
        '
        Me.cmdsr_Qp.BackColor = System.Drawing.Color.Transparent
        Me.cmdsr_Qp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_Qp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_Qp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_Qp.Location = New System.Drawing.Point(35, 42)
        Me.cmdsr_Qp.Name = "cmdsr_Qp"
        Me.cmdsr_Qp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_Qp.Size = New System.Drawing.Size(150, 30)
        Me.cmdsr_Qp.TabIndex = 1
        Me.cmdsr_Qp.Text = "&Quantitativos de projeto"
        Me.cmdsr_Qp.UseVisualStyleBackColor = False
        '
        '_SSTabcn_sr_TabPage2
        '
        Me._SSTabcn_sr_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcn_sr_TabPage2.Controls.Add(Me.frase_10)
        Me._SSTabcn_sr_TabPage2.Controls.Add(Me.frasr_7)
        Me._SSTabcn_sr_TabPage2.Controls.Add(Me.frasr_8)
        Me._SSTabcn_sr_TabPage2.Controls.Add(Me.GroupBox2)
        Me._SSTabcn_sr_TabPage2.Controls.Add(Me.frasr_9)
        Me._SSTabcn_sr_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcn_sr_TabPage2.Name = "_SSTabcn_sr_TabPage2"
        Me._SSTabcn_sr_TabPage2.Size = New System.Drawing.Size(475, 520)
        Me._SSTabcn_sr_TabPage2.TabIndex = 2
        Me._SSTabcn_sr_TabPage2.Text = "Quantitativos"
        '
        'frase_10
        '
        Me.frase_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frase_10.Controls.Add(Me.txtsr_bordalivre)
        Me.frase_10.Controls.Add(Me.lblsr_BLivre)
        Me.frase_10.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frase_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.frase_10.Location = New System.Drawing.Point(8, 3)
        Me.frase_10.Name = "frase_10"
        Me.frase_10.Padding = New System.Windows.Forms.Padding(0)
        Me.frase_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frase_10.Size = New System.Drawing.Size(332, 82)
        Me.frase_10.TabIndex = 1
        Me.frase_10.TabStop = False
        Me.frase_10.Text = "Dado necessário:"
        '
        'txtsr_bordalivre
        '
        Me.txtsr_bordalivre.AcceptsReturn = True
        Me.txtsr_bordalivre.BackColor = System.Drawing.SystemColors.Window
        Me.txtsr_bordalivre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsr_bordalivre.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsr_bordalivre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsr_bordalivre.Location = New System.Drawing.Point(148, 34)
        Me.txtsr_bordalivre.MaxLength = 0
        Me.txtsr_bordalivre.Multiline = True
        Me.txtsr_bordalivre.Name = "txtsr_bordalivre"
        Me.txtsr_bordalivre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsr_bordalivre.Size = New System.Drawing.Size(111, 23)
        Me.txtsr_bordalivre.TabIndex = 1
        '
        'lblsr_BLivre
        '
        Me.lblsr_BLivre.AutoSize = True
        Me.lblsr_BLivre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_BLivre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_BLivre.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_BLivre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_BLivre.Location = New System.Drawing.Point(33, 37)
        Me.lblsr_BLivre.Name = "lblsr_BLivre"
        Me.lblsr_BLivre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_BLivre.Size = New System.Drawing.Size(109, 19)
        Me.lblsr_BLivre.TabIndex = 57
        Me.lblsr_BLivre.Text = " Borda livre (m)"
        '
        'frasr_7
        '
        Me.frasr_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_7.Controls.Add(Me.lblsr_profF_resultados)
        Me.frasr_7.Controls.Add(Me.lblsr_Vcorte_resultados)
        Me.frasr_7.Controls.Add(Me.lblsr_ARev_resultados)
        Me.frasr_7.Controls.Add(Me.lblsr_ASup_resultados)
        Me.frasr_7.Controls.Add(Me.lblsr_ProfFluxo)
        Me.frasr_7.Controls.Add(Me.lblsr_VCorte)
        Me.frasr_7.Controls.Add(Me.lblsr_ARevestimento)
        Me.frasr_7.Controls.Add(Me.lblsr_ASuperficial)
        Me.frasr_7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_7.Location = New System.Drawing.Point(8, 91)
        Me.frasr_7.Name = "frasr_7"
        Me.frasr_7.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_7.Size = New System.Drawing.Size(456, 278)
        Me.frasr_7.TabIndex = 3
        Me.frasr_7.TabStop = False
        Me.frasr_7.Text = "Quantitativos de Projeto por metro:"
        '
        'lblsr_profF_resultados
        '
        Me.lblsr_profF_resultados.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_profF_resultados.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_profF_resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_profF_resultados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_profF_resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_profF_resultados.Location = New System.Drawing.Point(259, 87)
        Me.lblsr_profF_resultados.Name = "lblsr_profF_resultados"
        Me.lblsr_profF_resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_profF_resultados.Size = New System.Drawing.Size(153, 21)
        Me.lblsr_profF_resultados.TabIndex = 70
        Me.lblsr_profF_resultados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_Vcorte_resultados
        '
        Me.lblsr_Vcorte_resultados.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_Vcorte_resultados.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_Vcorte_resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_Vcorte_resultados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_Vcorte_resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_Vcorte_resultados.Location = New System.Drawing.Point(259, 182)
        Me.lblsr_Vcorte_resultados.Name = "lblsr_Vcorte_resultados"
        Me.lblsr_Vcorte_resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_Vcorte_resultados.Size = New System.Drawing.Size(153, 21)
        Me.lblsr_Vcorte_resultados.TabIndex = 69
        Me.lblsr_Vcorte_resultados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_ARev_resultados
        '
        Me.lblsr_ARev_resultados.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_ARev_resultados.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_ARev_resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_ARev_resultados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_ARev_resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_ARev_resultados.Location = New System.Drawing.Point(259, 150)
        Me.lblsr_ARev_resultados.Name = "lblsr_ARev_resultados"
        Me.lblsr_ARev_resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_ARev_resultados.Size = New System.Drawing.Size(153, 21)
        Me.lblsr_ARev_resultados.TabIndex = 68
        Me.lblsr_ARev_resultados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_ASup_resultados
        '
        Me.lblsr_ASup_resultados.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_ASup_resultados.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_ASup_resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_ASup_resultados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_ASup_resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_ASup_resultados.Location = New System.Drawing.Point(259, 119)
        Me.lblsr_ASup_resultados.Name = "lblsr_ASup_resultados"
        Me.lblsr_ASup_resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_ASup_resultados.Size = New System.Drawing.Size(153, 21)
        Me.lblsr_ASup_resultados.TabIndex = 67
        Me.lblsr_ASup_resultados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsr_ProfFluxo
        '
        Me.lblsr_ProfFluxo.AutoSize = True
        Me.lblsr_ProfFluxo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_ProfFluxo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_ProfFluxo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_ProfFluxo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_ProfFluxo.Location = New System.Drawing.Point(33, 88)
        Me.lblsr_ProfFluxo.Name = "lblsr_ProfFluxo"
        Me.lblsr_ProfFluxo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_ProfFluxo.Size = New System.Drawing.Size(125, 19)
        Me.lblsr_ProfFluxo.TabIndex = 64
        Me.lblsr_ProfFluxo.Text = " Profundidade (m)"
        '
        'lblsr_VCorte
        '
        Me.lblsr_VCorte.AutoSize = True
        Me.lblsr_VCorte.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_VCorte.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_VCorte.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_VCorte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_VCorte.Location = New System.Drawing.Point(33, 184)
        Me.lblsr_VCorte.Name = "lblsr_VCorte"
        Me.lblsr_VCorte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_VCorte.Size = New System.Drawing.Size(167, 19)
        Me.lblsr_VCorte.TabIndex = 61
        Me.lblsr_VCorte.Text = " Volume de Corte (m³/m)"
        '
        'lblsr_ARevestimento
        '
        Me.lblsr_ARevestimento.AutoSize = True
        Me.lblsr_ARevestimento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_ARevestimento.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_ARevestimento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_ARevestimento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_ARevestimento.Location = New System.Drawing.Point(33, 152)
        Me.lblsr_ARevestimento.Name = "lblsr_ARevestimento"
        Me.lblsr_ARevestimento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_ARevestimento.Size = New System.Drawing.Size(207, 19)
        Me.lblsr_ARevestimento.TabIndex = 60
        Me.lblsr_ARevestimento.Text = " Área de Revestimento  (m²/m)"
        '
        'lblsr_ASuperficial
        '
        Me.lblsr_ASuperficial.AutoSize = True
        Me.lblsr_ASuperficial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_ASuperficial.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_ASuperficial.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_ASuperficial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_ASuperficial.Location = New System.Drawing.Point(33, 120)
        Me.lblsr_ASuperficial.Name = "lblsr_ASuperficial"
        Me.lblsr_ASuperficial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_ASuperficial.Size = New System.Drawing.Size(161, 19)
        Me.lblsr_ASuperficial.TabIndex = 59
        Me.lblsr_ASuperficial.Text = " Área Superficial (m²/m)"
        '
        'frasr_8
        '
        Me.frasr_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_8.Controls.Add(Me.cmdsr_Relatório2)
        Me.frasr_8.Controls.Add(Me.cmdsr_terminar2)
        Me.frasr_8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_8.Location = New System.Drawing.Point(8, 411)
        Me.frasr_8.Name = "frasr_8"
        Me.frasr_8.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_8.Size = New System.Drawing.Size(456, 101)
        Me.frasr_8.TabIndex = 4
        Me.frasr_8.TabStop = False
        Me.frasr_8.Text = "Comandos"
        '
        'cmdsr_Relatório2
        '
        Me.cmdsr_Relatório2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_Relatório2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_Relatório2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_Relatório2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_Relatório2.Location = New System.Drawing.Point(104, 40)
        Me.cmdsr_Relatório2.Name = "cmdsr_Relatório2"
        Me.cmdsr_Relatório2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_Relatório2.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_Relatório2.TabIndex = 1
        Me.cmdsr_Relatório2.Text = "&Relatório"
        Me.cmdsr_Relatório2.UseVisualStyleBackColor = True
        '
        'cmdsr_terminar2
        '
        Me.cmdsr_terminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_terminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_terminar2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdsr_terminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_terminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_terminar2.Location = New System.Drawing.Point(241, 40)
        Me.cmdsr_terminar2.Name = "cmdsr_terminar2"
        Me.cmdsr_terminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_terminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_terminar2.TabIndex = 2
        Me.cmdsr_terminar2.Text = "&Terminar"
        Me.cmdsr_terminar2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(346, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(118, 82)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(8, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Calcular"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frasr_9
        '
        Me.frasr_9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_9.Controls.Add(Me.cmdsr_calcular2)
        Me.frasr_9.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frasr_9.Location = New System.Drawing.Point(346, 3)
        Me.frasr_9.Name = "frasr_9"
        Me.frasr_9.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_9.Size = New System.Drawing.Size(118, 72)
        Me.frasr_9.TabIndex = 2
        Me.frasr_9.TabStop = False
        '
        'cmdsr_calcular2
        '
        Me.cmdsr_calcular2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_calcular2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_calcular2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_calcular2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_calcular2.Location = New System.Drawing.Point(8, 26)
        Me.cmdsr_calcular2.Name = "cmdsr_calcular2"
        Me.cmdsr_calcular2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_calcular2.Size = New System.Drawing.Size(100, 30)
        Me.cmdsr_calcular2.TabIndex = 1
        Me.cmdsr_calcular2.Text = "&Calcular"
        Me.cmdsr_calcular2.UseVisualStyleBackColor = False
        '
        '_SSTabcn_sr_TabPage3
        '
        Me._SSTabcn_sr_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcn_sr_TabPage3.Controls.Add(Me.frasr_11)
        Me._SSTabcn_sr_TabPage3.Controls.Add(Me.frasr_12)
        Me._SSTabcn_sr_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcn_sr_TabPage3.Name = "_SSTabcn_sr_TabPage3"
        Me._SSTabcn_sr_TabPage3.Size = New System.Drawing.Size(475, 520)
        Me._SSTabcn_sr_TabPage3.TabIndex = 3
        Me._SSTabcn_sr_TabPage3.Text = "Relatório"
        '
        'frasr_11
        '
        Me.frasr_11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_11.Controls.Add(Me.lblEntradaDados)
        Me.frasr_11.Controls.Add(Me.GridRelatorioDados)
        Me.frasr_11.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_11.Location = New System.Drawing.Point(8, 3)
        Me.frasr_11.Name = "frasr_11"
        Me.frasr_11.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_11.Size = New System.Drawing.Size(456, 402)
        Me.frasr_11.TabIndex = 0
        Me.frasr_11.TabStop = False
        Me.frasr_11.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(14, 30)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(426, 60)
        Me.lblEntradaDados.TabIndex = 67
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento Livre" & _
            " - Seções Regulares - Uniforme"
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(14, 89)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(426, 294)
        Me.GridRelatorioDados.TabIndex = 66
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 310
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'frasr_12
        '
        Me.frasr_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_12.Controls.Add(Me.cmdExcel)
        Me.frasr_12.Controls.Add(Me.cmdsr_terminar3)
        Me.frasr_12.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_12.Location = New System.Drawing.Point(8, 411)
        Me.frasr_12.Name = "frasr_12"
        Me.frasr_12.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_12.Size = New System.Drawing.Size(456, 101)
        Me.frasr_12.TabIndex = 1
        Me.frasr_12.TabStop = False
        Me.frasr_12.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(122, 42)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdsr_terminar3
        '
        Me.cmdsr_terminar3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsr_terminar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsr_terminar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsr_terminar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsr_terminar3.Location = New System.Drawing.Point(240, 42)
        Me.cmdsr_terminar3.Name = "cmdsr_terminar3"
        Me.cmdsr_terminar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsr_terminar3.Size = New System.Drawing.Size(112, 30)
        Me.cmdsr_terminar3.TabIndex = 3
        Me.cmdsr_terminar3.Text = "&Terminar"
        Me.cmdsr_terminar3.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'Timer1
        '
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 310
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'frmcn_sr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdsr_terminar2
        Me.ClientSize = New System.Drawing.Size(480, 545)
        Me.Controls.Add(Me.SSTabcn_sr)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 23)
        Me.MaximizeBox = False
        Me.Name = "frmcn_sr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamento Livre - Seções Regulares - Uniforme"
        Me.SSTabcn_sr.ResumeLayout(False)
        Me._SSTabcn_sr_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.frasr_2.ResumeLayout(False)
        Me.frasr_2.PerformLayout()
        Me.frasr_3.ResumeLayout(False)
        Me.frasr_3.PerformLayout()
        Me.frasr_4.ResumeLayout(False)
        Me.frasr_4.PerformLayout()
        Me.frasr_1.ResumeLayout(False)
        Me.frasr_1.PerformLayout()
        Me._SSTabcn_sr_TabPage1.ResumeLayout(False)
        Me.frasr_5.ResumeLayout(False)
        Me.frasr_6.ResumeLayout(False)
        Me._SSTabcn_sr_TabPage2.ResumeLayout(False)
        Me.frase_10.ResumeLayout(False)
        Me.frase_10.PerformLayout()
        Me.frasr_7.ResumeLayout(False)
        Me.frasr_7.PerformLayout()
        Me.frasr_8.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.frasr_9.ResumeLayout(False)
        Me._SSTabcn_sr_TabPage3.ResumeLayout(False)
        Me.frasr_11.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frasr_12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
