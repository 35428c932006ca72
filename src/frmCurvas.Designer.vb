Partial Class frmCurvas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCurvas))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SSTabCurvas = New System.Windows.Forms.TabControl()
        Me._SSTabCurvasTabPage0 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optTrapezoidal = New System.Windows.Forms.RadioButton()
        Me.optRetangular = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtBaseMenor = New System.Windows.Forms.TextBox()
        Me.lblBaseMenor = New System.Windows.Forms.Label()
        Me.txtYnormal = New System.Windows.Forms.TextBox()
        Me.lblYnormal = New System.Windows.Forms.Label()
        Me.txtInclinacao = New System.Windows.Forms.TextBox()
        Me.lblInclinacao = New System.Windows.Forms.Label()
        Me.txtLarguraCanal = New System.Windows.Forms.TextBox()
        Me.txtVelocidade = New System.Windows.Forms.TextBox()
        Me.txtNumeroFroude = New System.Windows.Forms.TextBox()
        Me.txtRaioEixo = New System.Windows.Forms.TextBox()
        Me.lblNumeroFroude = New System.Windows.Forms.Label()
        Me.lblRaioEixo = New System.Windows.Forms.Label()
        Me.lblLarguraCanal = New System.Windows.Forms.Label()
        Me.lblVelocidade = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._SSTabCurvasTabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdComprimentoSobrelevacao2 = New System.Windows.Forms.Button()
        Me.cmdPontosSobrelevacao = New System.Windows.Forms.Button()
        Me.cmdRelatorio1 = New System.Windows.Forms.Button()
        Me.cmdTerminar1 = New System.Windows.Forms.Button()
        Me.frameAlturaSobrelevacao = New System.Windows.Forms.GroupBox()
        Me.lblLarguraResp = New System.Windows.Forms.Label()
        Me.lblLarguraText = New System.Windows.Forms.Label()
        Me.PictureBoxTrapezoidal = New System.Windows.Forms.PictureBox()
        Me.lblYtotalResp = New System.Windows.Forms.Label()
        Me.lblYtotalText = New System.Windows.Forms.Label()
        Me.lbldeltaYResp = New System.Windows.Forms.Label()
        Me.lbldeltaYText = New System.Windows.Forms.Label()
        Me.lblYinicioResp = New System.Windows.Forms.Label()
        Me.lblYinicioText = New System.Windows.Forms.Label()
        Me.PictureBoxRetangular = New System.Windows.Forms.PictureBox()
        Me._SSTabCurvasTabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.cmdComprimentoSobrelevacao = New System.Windows.Forms.Button()
        Me.cmdRelatorio3 = New System.Windows.Forms.Button()
        Me.cmdTerminar3 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxPontos = New System.Windows.Forms.PictureBox()
        Me.lblDistanciaCDResp = New System.Windows.Forms.Label()
        Me.lblDistanciaCDText = New System.Windows.Forms.Label()
        Me.lblDistanciaFGText = New System.Windows.Forms.Label()
        Me.lblDistanciaFGResp = New System.Windows.Forms.Label()
        Me.lblAnguloPontoResp = New System.Windows.Forms.Label()
        Me.lblAnguloPontoText = New System.Windows.Forms.Label()
        Me.lblAnguloOnda2Text = New System.Windows.Forms.Label()
        Me.lblAnguloOnda2Resp = New System.Windows.Forms.Label()
        Me._SSTabCurvasTabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cmdRelatorio2 = New System.Windows.Forms.Button()
        Me.cmdTerminar2 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxComprimento = New System.Windows.Forms.PictureBox()
        Me.lbl3LResp = New System.Windows.Forms.Label()
        Me.lbl3LText = New System.Windows.Forms.Label()
        Me.lbl5LText = New System.Windows.Forms.Label()
        Me.lbl5LResp = New System.Windows.Forms.Label()
        Me.lblLResp = New System.Windows.Forms.Label()
        Me.lblLText = New System.Windows.Forms.Label()
        Me.lbl2LText = New System.Windows.Forms.Label()
        Me.lbl2LResp = New System.Windows.Forms.Label()
        Me.lbllarguraTopoResp = New System.Windows.Forms.Label()
        Me.lbllarguraTopoText = New System.Windows.Forms.Label()
        Me.lblAnguloOndaText = New System.Windows.Forms.Label()
        Me.lblAnguloOndaResp = New System.Windows.Forms.Label()
        Me._SSTabCurvasTabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdTerminar4 = New System.Windows.Forms.Button()
        Me.fraEscadas7 = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SSTabCurvas.SuspendLayout()
        Me._SSTabCurvasTabPage0.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me._SSTabCurvasTabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.frameAlturaSobrelevacao.SuspendLayout()
        CType(Me.PictureBoxTrapezoidal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRetangular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabCurvasTabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBoxPontos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabCurvasTabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBoxComprimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabCurvasTabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.fraEscadas7.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabCurvas
        '
        Me.SSTabCurvas.Controls.Add(Me._SSTabCurvasTabPage0)
        Me.SSTabCurvas.Controls.Add(Me._SSTabCurvasTabPage1)
        Me.SSTabCurvas.Controls.Add(Me._SSTabCurvasTabPage2)
        Me.SSTabCurvas.Controls.Add(Me._SSTabCurvasTabPage3)
        Me.SSTabCurvas.Controls.Add(Me._SSTabCurvasTabPage4)
        Me.SSTabCurvas.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabCurvas.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabCurvas.Location = New System.Drawing.Point(0, 0)
        Me.SSTabCurvas.Name = "SSTabCurvas"
        Me.SSTabCurvas.SelectedIndex = 0
        Me.SSTabCurvas.Size = New System.Drawing.Size(647, 571)
        Me.SSTabCurvas.TabIndex = 2
        '
        '_SSTabCurvasTabPage0
        '
        Me._SSTabCurvasTabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCurvasTabPage0.Controls.Add(Me.GroupBox4)
        Me._SSTabCurvasTabPage0.Controls.Add(Me.GroupBox6)
        Me._SSTabCurvasTabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTabCurvasTabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabCurvasTabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabCurvasTabPage0.Name = "_SSTabCurvasTabPage0"
        Me._SSTabCurvasTabPage0.Size = New System.Drawing.Size(639, 545)
        Me._SSTabCurvasTabPage0.TabIndex = 0
        Me._SSTabCurvasTabPage0.Text = "Dados"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.optTrapezoidal)
        Me.GroupBox4.Controls.Add(Me.optRetangular)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 93)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(622, 54)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tipo de Seção"
        '
        'optTrapezoidal
        '
        Me.optTrapezoidal.AutoSize = True
        Me.optTrapezoidal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTrapezoidal.ForeColor = System.Drawing.Color.Black
        Me.optTrapezoidal.Location = New System.Drawing.Point(432, 24)
        Me.optTrapezoidal.Name = "optTrapezoidal"
        Me.optTrapezoidal.Size = New System.Drawing.Size(101, 23)
        Me.optTrapezoidal.TabIndex = 1
        Me.optTrapezoidal.TabStop = True
        Me.optTrapezoidal.Text = "Trapezoidal"
        Me.optTrapezoidal.UseVisualStyleBackColor = True
        '
        'optRetangular
        '
        Me.optRetangular.AutoSize = True
        Me.optRetangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRetangular.ForeColor = System.Drawing.Color.Black
        Me.optRetangular.Location = New System.Drawing.Point(30, 24)
        Me.optRetangular.Name = "optRetangular"
        Me.optRetangular.Size = New System.Drawing.Size(98, 23)
        Me.optRetangular.TabIndex = 0
        Me.optRetangular.TabStop = True
        Me.optRetangular.Text = "Retangular"
        Me.optRetangular.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtBaseMenor)
        Me.GroupBox6.Controls.Add(Me.lblBaseMenor)
        Me.GroupBox6.Controls.Add(Me.txtYnormal)
        Me.GroupBox6.Controls.Add(Me.lblYnormal)
        Me.GroupBox6.Controls.Add(Me.txtInclinacao)
        Me.GroupBox6.Controls.Add(Me.lblInclinacao)
        Me.GroupBox6.Controls.Add(Me.txtLarguraCanal)
        Me.GroupBox6.Controls.Add(Me.txtVelocidade)
        Me.GroupBox6.Controls.Add(Me.txtNumeroFroude)
        Me.GroupBox6.Controls.Add(Me.txtRaioEixo)
        Me.GroupBox6.Controls.Add(Me.lblNumeroFroude)
        Me.GroupBox6.Controls.Add(Me.lblRaioEixo)
        Me.GroupBox6.Controls.Add(Me.lblLarguraCanal)
        Me.GroupBox6.Controls.Add(Me.lblVelocidade)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(7, 153)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(622, 256)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Dados Necessários"
        '
        'txtBaseMenor
        '
        Me.txtBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseMenor.Location = New System.Drawing.Point(432, 208)
        Me.txtBaseMenor.Name = "txtBaseMenor"
        Me.txtBaseMenor.Size = New System.Drawing.Size(152, 27)
        Me.txtBaseMenor.TabIndex = 9
        '
        'lblBaseMenor
        '
        Me.lblBaseMenor.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBaseMenor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseMenor.ForeColor = System.Drawing.Color.Black
        Me.lblBaseMenor.Location = New System.Drawing.Point(30, 207)
        Me.lblBaseMenor.Name = "lblBaseMenor"
        Me.lblBaseMenor.Size = New System.Drawing.Size(396, 27)
        Me.lblBaseMenor.TabIndex = 8
        Me.lblBaseMenor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYnormal
        '
        Me.txtYnormal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYnormal.Location = New System.Drawing.Point(432, 34)
        Me.txtYnormal.Name = "txtYnormal"
        Me.txtYnormal.Size = New System.Drawing.Size(152, 27)
        Me.txtYnormal.TabIndex = 0
        '
        'lblYnormal
        '
        Me.lblYnormal.BackColor = System.Drawing.Color.Gainsboro
        Me.lblYnormal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYnormal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYnormal.ForeColor = System.Drawing.Color.Black
        Me.lblYnormal.Location = New System.Drawing.Point(30, 33)
        Me.lblYnormal.Name = "lblYnormal"
        Me.lblYnormal.Size = New System.Drawing.Size(396, 27)
        Me.lblYnormal.TabIndex = 7
        Me.lblYnormal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInclinacao
        '
        Me.txtInclinacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInclinacao.Location = New System.Drawing.Point(432, 179)
        Me.txtInclinacao.Name = "txtInclinacao"
        Me.txtInclinacao.Size = New System.Drawing.Size(152, 27)
        Me.txtInclinacao.TabIndex = 5
        '
        'lblInclinacao
        '
        Me.lblInclinacao.BackColor = System.Drawing.Color.Gainsboro
        Me.lblInclinacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInclinacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInclinacao.ForeColor = System.Drawing.Color.Black
        Me.lblInclinacao.Location = New System.Drawing.Point(30, 178)
        Me.lblInclinacao.Name = "lblInclinacao"
        Me.lblInclinacao.Size = New System.Drawing.Size(396, 27)
        Me.lblInclinacao.TabIndex = 5
        Me.lblInclinacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLarguraCanal
        '
        Me.txtLarguraCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraCanal.Location = New System.Drawing.Point(432, 121)
        Me.txtLarguraCanal.Name = "txtLarguraCanal"
        Me.txtLarguraCanal.Size = New System.Drawing.Size(152, 27)
        Me.txtLarguraCanal.TabIndex = 3
        '
        'txtVelocidade
        '
        Me.txtVelocidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocidade.Location = New System.Drawing.Point(432, 63)
        Me.txtVelocidade.Name = "txtVelocidade"
        Me.txtVelocidade.Size = New System.Drawing.Size(152, 27)
        Me.txtVelocidade.TabIndex = 1
        '
        'txtNumeroFroude
        '
        Me.txtNumeroFroude.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroFroude.Location = New System.Drawing.Point(432, 92)
        Me.txtNumeroFroude.Name = "txtNumeroFroude"
        Me.txtNumeroFroude.Size = New System.Drawing.Size(152, 27)
        Me.txtNumeroFroude.TabIndex = 2
        '
        'txtRaioEixo
        '
        Me.txtRaioEixo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRaioEixo.Location = New System.Drawing.Point(432, 150)
        Me.txtRaioEixo.Name = "txtRaioEixo"
        Me.txtRaioEixo.Size = New System.Drawing.Size(152, 27)
        Me.txtRaioEixo.TabIndex = 4
        '
        'lblNumeroFroude
        '
        Me.lblNumeroFroude.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumeroFroude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroFroude.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroFroude.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroFroude.Location = New System.Drawing.Point(30, 91)
        Me.lblNumeroFroude.Name = "lblNumeroFroude"
        Me.lblNumeroFroude.Size = New System.Drawing.Size(396, 27)
        Me.lblNumeroFroude.TabIndex = 3
        Me.lblNumeroFroude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRaioEixo
        '
        Me.lblRaioEixo.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRaioEixo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRaioEixo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRaioEixo.ForeColor = System.Drawing.Color.Black
        Me.lblRaioEixo.Location = New System.Drawing.Point(30, 149)
        Me.lblRaioEixo.Name = "lblRaioEixo"
        Me.lblRaioEixo.Size = New System.Drawing.Size(396, 27)
        Me.lblRaioEixo.TabIndex = 2
        Me.lblRaioEixo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLarguraCanal
        '
        Me.lblLarguraCanal.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraCanal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraCanal.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraCanal.Location = New System.Drawing.Point(30, 120)
        Me.lblLarguraCanal.Name = "lblLarguraCanal"
        Me.lblLarguraCanal.Size = New System.Drawing.Size(396, 27)
        Me.lblLarguraCanal.TabIndex = 1
        Me.lblLarguraCanal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVelocidade
        '
        Me.lblVelocidade.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidade.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidade.Location = New System.Drawing.Point(30, 62)
        Me.lblVelocidade.Name = "lblVelocidade"
        Me.lblVelocidade.Size = New System.Drawing.Size(396, 27)
        Me.lblVelocidade.TabIndex = 0
        Me.lblVelocidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.cmdOk)
        Me.GroupBox2.Controls.Add(Me.cmdCancelar)
        Me.GroupBox2.Controls.Add(Me.cmdCalcular)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 415)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(622, 121)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(196, 63)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 7
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(271, 92)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Location = New System.Drawing.Point(314, 27)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.TabIndex = 2
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdCalcular
        '
        Me.cmdCalcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular.Location = New System.Drawing.Point(196, 27)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 1
        Me.cmdCalcular.Text = "C&alcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdInfo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(622, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referências"
        '
        'cmdInfo
        '
        Me.cmdInfo.Image = CType(resources.GetObject("cmdInfo.Image"), System.Drawing.Image)
        Me.cmdInfo.Location = New System.Drawing.Point(514, 24)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(44, 40)
        Me.cmdInfo.TabIndex = 2
        Me.cmdInfo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(26, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(441, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "As metodologias adotadas para a formulação dos cálculos foram preconizadas por Ch" &
    "ow (1959) e Design Manual Hydraulic (1982)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_SSTabCurvasTabPage1
        '
        Me._SSTabCurvasTabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCurvasTabPage1.Controls.Add(Me.GroupBox3)
        Me._SSTabCurvasTabPage1.Controls.Add(Me.frameAlturaSobrelevacao)
        Me._SSTabCurvasTabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabCurvasTabPage1.Name = "_SSTabCurvasTabPage1"
        Me._SSTabCurvasTabPage1.Size = New System.Drawing.Size(639, 545)
        Me._SSTabCurvasTabPage1.TabIndex = 1
        Me._SSTabCurvasTabPage1.Text = "Altura da Sobrelevação"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdComprimentoSobrelevacao2)
        Me.GroupBox3.Controls.Add(Me.cmdPontosSobrelevacao)
        Me.GroupBox3.Controls.Add(Me.cmdRelatorio1)
        Me.GroupBox3.Controls.Add(Me.cmdTerminar1)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(7, 460)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(622, 76)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdComprimentoSobrelevacao2
        '
        Me.cmdComprimentoSobrelevacao2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdComprimentoSobrelevacao2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComprimentoSobrelevacao2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComprimentoSobrelevacao2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComprimentoSobrelevacao2.Location = New System.Drawing.Point(106, 29)
        Me.cmdComprimentoSobrelevacao2.Name = "cmdComprimentoSobrelevacao2"
        Me.cmdComprimentoSobrelevacao2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComprimentoSobrelevacao2.Size = New System.Drawing.Size(166, 30)
        Me.cmdComprimentoSobrelevacao2.TabIndex = 6
        Me.cmdComprimentoSobrelevacao2.Text = "&Comprimento da Sobrelevação"
        Me.cmdComprimentoSobrelevacao2.UseVisualStyleBackColor = True
        '
        'cmdPontosSobrelevacao
        '
        Me.cmdPontosSobrelevacao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPontosSobrelevacao.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPontosSobrelevacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPontosSobrelevacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPontosSobrelevacao.Location = New System.Drawing.Point(125, 29)
        Me.cmdPontosSobrelevacao.Name = "cmdPontosSobrelevacao"
        Me.cmdPontosSobrelevacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPontosSobrelevacao.Size = New System.Drawing.Size(147, 30)
        Me.cmdPontosSobrelevacao.TabIndex = 5
        Me.cmdPontosSobrelevacao.Text = "&Pontos da Sobrelevação"
        Me.cmdPontosSobrelevacao.UseVisualStyleBackColor = True
        '
        'cmdRelatorio1
        '
        Me.cmdRelatorio1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio1.Location = New System.Drawing.Point(278, 29)
        Me.cmdRelatorio1.Name = "cmdRelatorio1"
        Me.cmdRelatorio1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio1.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1.TabIndex = 2
        Me.cmdRelatorio1.Text = "&Relatório"
        Me.cmdRelatorio1.UseVisualStyleBackColor = True
        '
        'cmdTerminar1
        '
        Me.cmdTerminar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1.Location = New System.Drawing.Point(396, 29)
        Me.cmdTerminar1.Name = "cmdTerminar1"
        Me.cmdTerminar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1.TabIndex = 3
        Me.cmdTerminar1.Text = "&Terminar"
        Me.cmdTerminar1.UseVisualStyleBackColor = True
        '
        'frameAlturaSobrelevacao
        '
        Me.frameAlturaSobrelevacao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblLarguraResp)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblLarguraText)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.PictureBoxTrapezoidal)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblYtotalResp)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblYtotalText)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lbldeltaYResp)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lbldeltaYText)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblYinicioResp)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.lblYinicioText)
        Me.frameAlturaSobrelevacao.Controls.Add(Me.PictureBoxRetangular)
        Me.frameAlturaSobrelevacao.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameAlturaSobrelevacao.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameAlturaSobrelevacao.Location = New System.Drawing.Point(7, 7)
        Me.frameAlturaSobrelevacao.Name = "frameAlturaSobrelevacao"
        Me.frameAlturaSobrelevacao.Padding = New System.Windows.Forms.Padding(0)
        Me.frameAlturaSobrelevacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameAlturaSobrelevacao.Size = New System.Drawing.Size(622, 451)
        Me.frameAlturaSobrelevacao.TabIndex = 0
        Me.frameAlturaSobrelevacao.TabStop = False
        '
        'lblLarguraResp
        '
        Me.lblLarguraResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraResp.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraResp.Location = New System.Drawing.Point(434, 94)
        Me.lblLarguraResp.Name = "lblLarguraResp"
        Me.lblLarguraResp.Size = New System.Drawing.Size(74, 20)
        Me.lblLarguraResp.TabIndex = 80
        Me.lblLarguraResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLarguraText
        '
        Me.lblLarguraText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraText.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraText.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraText.Location = New System.Drawing.Point(110, 94)
        Me.lblLarguraText.Name = "lblLarguraText"
        Me.lblLarguraText.Size = New System.Drawing.Size(318, 20)
        Me.lblLarguraText.TabIndex = 79
        Me.lblLarguraText.Text = "Largura da Superfície do Escoamento - T(m)"
        '
        'PictureBoxTrapezoidal
        '
        Me.PictureBoxTrapezoidal.Image = CType(resources.GetObject("PictureBoxTrapezoidal.Image"), System.Drawing.Image)
        Me.PictureBoxTrapezoidal.Location = New System.Drawing.Point(51, 187)
        Me.PictureBoxTrapezoidal.Name = "PictureBoxTrapezoidal"
        Me.PictureBoxTrapezoidal.Size = New System.Drawing.Size(521, 199)
        Me.PictureBoxTrapezoidal.TabIndex = 77
        Me.PictureBoxTrapezoidal.TabStop = False
        '
        'lblYtotalResp
        '
        Me.lblYtotalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblYtotalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYtotalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYtotalResp.ForeColor = System.Drawing.Color.Black
        Me.lblYtotalResp.Location = New System.Drawing.Point(434, 73)
        Me.lblYtotalResp.Name = "lblYtotalResp"
        Me.lblYtotalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblYtotalResp.TabIndex = 76
        Me.lblYtotalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYtotalText
        '
        Me.lblYtotalText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYtotalText.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYtotalText.ForeColor = System.Drawing.Color.Black
        Me.lblYtotalText.Location = New System.Drawing.Point(110, 73)
        Me.lblYtotalText.Name = "lblYtotalText"
        Me.lblYtotalText.Size = New System.Drawing.Size(318, 20)
        Me.lblYtotalText.TabIndex = 75
        Me.lblYtotalText.Text = "Profundidade Total - ytotal (m)"
        '
        'lbldeltaYResp
        '
        Me.lbldeltaYResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lbldeltaYResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldeltaYResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldeltaYResp.ForeColor = System.Drawing.Color.Black
        Me.lbldeltaYResp.Location = New System.Drawing.Point(434, 52)
        Me.lbldeltaYResp.Name = "lbldeltaYResp"
        Me.lbldeltaYResp.Size = New System.Drawing.Size(74, 20)
        Me.lbldeltaYResp.TabIndex = 74
        Me.lbldeltaYResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbldeltaYText
        '
        Me.lbldeltaYText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldeltaYText.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldeltaYText.ForeColor = System.Drawing.Color.Black
        Me.lbldeltaYText.Location = New System.Drawing.Point(110, 52)
        Me.lbldeltaYText.Name = "lbldeltaYText"
        Me.lbldeltaYText.Size = New System.Drawing.Size(318, 20)
        Me.lbldeltaYText.TabIndex = 73
        '
        'lblYinicioResp
        '
        Me.lblYinicioResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblYinicioResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYinicioResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYinicioResp.ForeColor = System.Drawing.Color.Black
        Me.lblYinicioResp.Location = New System.Drawing.Point(434, 31)
        Me.lblYinicioResp.Name = "lblYinicioResp"
        Me.lblYinicioResp.Size = New System.Drawing.Size(74, 20)
        Me.lblYinicioResp.TabIndex = 72
        Me.lblYinicioResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYinicioText
        '
        Me.lblYinicioText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYinicioText.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYinicioText.ForeColor = System.Drawing.Color.Black
        Me.lblYinicioText.Location = New System.Drawing.Point(110, 31)
        Me.lblYinicioText.Name = "lblYinicioText"
        Me.lblYinicioText.Size = New System.Drawing.Size(318, 20)
        Me.lblYinicioText.TabIndex = 71
        Me.lblYinicioText.Text = "Profundidade Normal - y (m)"
        '
        'PictureBoxRetangular
        '
        Me.PictureBoxRetangular.ErrorImage = CType(resources.GetObject("PictureBoxRetangular.ErrorImage"), System.Drawing.Image)
        Me.PictureBoxRetangular.Image = CType(resources.GetObject("PictureBoxRetangular.Image"), System.Drawing.Image)
        Me.PictureBoxRetangular.Location = New System.Drawing.Point(51, 132)
        Me.PictureBoxRetangular.Name = "PictureBoxRetangular"
        Me.PictureBoxRetangular.Size = New System.Drawing.Size(521, 291)
        Me.PictureBoxRetangular.TabIndex = 78
        Me.PictureBoxRetangular.TabStop = False
        '
        '_SSTabCurvasTabPage2
        '
        Me._SSTabCurvasTabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCurvasTabPage2.Controls.Add(Me.GroupBox8)
        Me._SSTabCurvasTabPage2.Controls.Add(Me.GroupBox10)
        Me._SSTabCurvasTabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabCurvasTabPage2.Name = "_SSTabCurvasTabPage2"
        Me._SSTabCurvasTabPage2.Size = New System.Drawing.Size(639, 545)
        Me._SSTabCurvasTabPage2.TabIndex = 4
        Me._SSTabCurvasTabPage2.Text = "Pontos da Sobrelevação"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.cmdComprimentoSobrelevacao)
        Me.GroupBox8.Controls.Add(Me.cmdRelatorio3)
        Me.GroupBox8.Controls.Add(Me.cmdTerminar3)
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(7, 460)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(622, 76)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Comandos"
        '
        'cmdComprimentoSobrelevacao
        '
        Me.cmdComprimentoSobrelevacao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdComprimentoSobrelevacao.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComprimentoSobrelevacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComprimentoSobrelevacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComprimentoSobrelevacao.Location = New System.Drawing.Point(101, 29)
        Me.cmdComprimentoSobrelevacao.Name = "cmdComprimentoSobrelevacao"
        Me.cmdComprimentoSobrelevacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComprimentoSobrelevacao.Size = New System.Drawing.Size(182, 30)
        Me.cmdComprimentoSobrelevacao.TabIndex = 3
        Me.cmdComprimentoSobrelevacao.Text = "&Comprimento da Sobrelevação"
        Me.cmdComprimentoSobrelevacao.UseVisualStyleBackColor = True
        '
        'cmdRelatorio3
        '
        Me.cmdRelatorio3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio3.Location = New System.Drawing.Point(289, 29)
        Me.cmdRelatorio3.Name = "cmdRelatorio3"
        Me.cmdRelatorio3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio3.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio3.TabIndex = 1
        Me.cmdRelatorio3.Text = "&Relatório"
        Me.cmdRelatorio3.UseVisualStyleBackColor = True
        '
        'cmdTerminar3
        '
        Me.cmdTerminar3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3.Location = New System.Drawing.Point(407, 29)
        Me.cmdTerminar3.Name = "cmdTerminar3"
        Me.cmdTerminar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3.TabIndex = 2
        Me.cmdTerminar3.Text = "&Terminar"
        Me.cmdTerminar3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox10.Controls.Add(Me.PictureBoxPontos)
        Me.GroupBox10.Controls.Add(Me.lblDistanciaCDResp)
        Me.GroupBox10.Controls.Add(Me.lblDistanciaCDText)
        Me.GroupBox10.Controls.Add(Me.lblDistanciaFGText)
        Me.GroupBox10.Controls.Add(Me.lblDistanciaFGResp)
        Me.GroupBox10.Controls.Add(Me.lblAnguloPontoResp)
        Me.GroupBox10.Controls.Add(Me.lblAnguloPontoText)
        Me.GroupBox10.Controls.Add(Me.lblAnguloOnda2Text)
        Me.GroupBox10.Controls.Add(Me.lblAnguloOnda2Resp)
        Me.GroupBox10.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox10.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(622, 451)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Pontos da Sobrelevação"
        '
        'PictureBoxPontos
        '
        Me.PictureBoxPontos.Image = CType(resources.GetObject("PictureBoxPontos.Image"), System.Drawing.Image)
        Me.PictureBoxPontos.Location = New System.Drawing.Point(65, 123)
        Me.PictureBoxPontos.Name = "PictureBoxPontos"
        Me.PictureBoxPontos.Size = New System.Drawing.Size(491, 314)
        Me.PictureBoxPontos.TabIndex = 101
        Me.PictureBoxPontos.TabStop = False
        '
        'lblDistanciaCDResp
        '
        Me.lblDistanciaCDResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDistanciaCDResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistanciaCDResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanciaCDResp.ForeColor = System.Drawing.Color.Black
        Me.lblDistanciaCDResp.Location = New System.Drawing.Point(512, 77)
        Me.lblDistanciaCDResp.Name = "lblDistanciaCDResp"
        Me.lblDistanciaCDResp.Size = New System.Drawing.Size(74, 20)
        Me.lblDistanciaCDResp.TabIndex = 96
        Me.lblDistanciaCDResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDistanciaCDText
        '
        Me.lblDistanciaCDText.BackColor = System.Drawing.Color.Transparent
        Me.lblDistanciaCDText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistanciaCDText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanciaCDText.ForeColor = System.Drawing.Color.Black
        Me.lblDistanciaCDText.Location = New System.Drawing.Point(34, 77)
        Me.lblDistanciaCDText.Name = "lblDistanciaCDText"
        Me.lblDistanciaCDText.Size = New System.Drawing.Size(472, 20)
        Me.lblDistanciaCDText.TabIndex = 95
        Me.lblDistanciaCDText.Text = "Distância AA' - CD (m)"
        '
        'lblDistanciaFGText
        '
        Me.lblDistanciaFGText.BackColor = System.Drawing.Color.Transparent
        Me.lblDistanciaFGText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistanciaFGText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistanciaFGText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanciaFGText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDistanciaFGText.Location = New System.Drawing.Point(34, 98)
        Me.lblDistanciaFGText.Name = "lblDistanciaFGText"
        Me.lblDistanciaFGText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistanciaFGText.Size = New System.Drawing.Size(472, 20)
        Me.lblDistanciaFGText.TabIndex = 94
        Me.lblDistanciaFGText.Text = "Distância AA' - FG (m)"
        '
        'lblDistanciaFGResp
        '
        Me.lblDistanciaFGResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDistanciaFGResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistanciaFGResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistanciaFGResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanciaFGResp.ForeColor = System.Drawing.Color.Black
        Me.lblDistanciaFGResp.Location = New System.Drawing.Point(512, 98)
        Me.lblDistanciaFGResp.Name = "lblDistanciaFGResp"
        Me.lblDistanciaFGResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistanciaFGResp.Size = New System.Drawing.Size(74, 20)
        Me.lblDistanciaFGResp.TabIndex = 93
        Me.lblDistanciaFGResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnguloPontoResp
        '
        Me.lblAnguloPontoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnguloPontoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloPontoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloPontoResp.ForeColor = System.Drawing.Color.Black
        Me.lblAnguloPontoResp.Location = New System.Drawing.Point(512, 35)
        Me.lblAnguloPontoResp.Name = "lblAnguloPontoResp"
        Me.lblAnguloPontoResp.Size = New System.Drawing.Size(74, 20)
        Me.lblAnguloPontoResp.TabIndex = 91
        Me.lblAnguloPontoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnguloPontoText
        '
        Me.lblAnguloPontoText.BackColor = System.Drawing.Color.Transparent
        Me.lblAnguloPontoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloPontoText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloPontoText.ForeColor = System.Drawing.Color.Black
        Me.lblAnguloPontoText.Location = New System.Drawing.Point(34, 35)
        Me.lblAnguloPontoText.Name = "lblAnguloPontoText"
        Me.lblAnguloPontoText.Size = New System.Drawing.Size(472, 20)
        Me.lblAnguloPontoText.TabIndex = 90
        Me.lblAnguloPontoText.Text = "Ângulo que marca os pontos de máximo e mínimo da onda - θ (graus)"
        Me.lblAnguloPontoText.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblAnguloOnda2Text
        '
        Me.lblAnguloOnda2Text.BackColor = System.Drawing.Color.Transparent
        Me.lblAnguloOnda2Text.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloOnda2Text.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnguloOnda2Text.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloOnda2Text.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnguloOnda2Text.Location = New System.Drawing.Point(34, 56)
        Me.lblAnguloOnda2Text.Name = "lblAnguloOnda2Text"
        Me.lblAnguloOnda2Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnguloOnda2Text.Size = New System.Drawing.Size(472, 20)
        Me.lblAnguloOnda2Text.TabIndex = 89
        Me.lblAnguloOnda2Text.Text = "Ângulo da Onda - β (graus)"
        '
        'lblAnguloOnda2Resp
        '
        Me.lblAnguloOnda2Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnguloOnda2Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloOnda2Resp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnguloOnda2Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloOnda2Resp.ForeColor = System.Drawing.Color.Black
        Me.lblAnguloOnda2Resp.Location = New System.Drawing.Point(512, 56)
        Me.lblAnguloOnda2Resp.Name = "lblAnguloOnda2Resp"
        Me.lblAnguloOnda2Resp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnguloOnda2Resp.Size = New System.Drawing.Size(74, 20)
        Me.lblAnguloOnda2Resp.TabIndex = 88
        Me.lblAnguloOnda2Resp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabCurvasTabPage3
        '
        Me._SSTabCurvasTabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCurvasTabPage3.Controls.Add(Me.GroupBox7)
        Me._SSTabCurvasTabPage3.Controls.Add(Me.GroupBox9)
        Me._SSTabCurvasTabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabCurvasTabPage3.Name = "_SSTabCurvasTabPage3"
        Me._SSTabCurvasTabPage3.Size = New System.Drawing.Size(639, 545)
        Me._SSTabCurvasTabPage3.TabIndex = 2
        Me._SSTabCurvasTabPage3.Text = "Comprimento da Sobrelevação"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmdRelatorio2)
        Me.GroupBox7.Controls.Add(Me.cmdTerminar2)
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox7.Location = New System.Drawing.Point(7, 460)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(622, 76)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Comandos"
        '
        'cmdRelatorio2
        '
        Me.cmdRelatorio2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio2.Location = New System.Drawing.Point(195, 29)
        Me.cmdRelatorio2.Name = "cmdRelatorio2"
        Me.cmdRelatorio2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2.TabIndex = 1
        Me.cmdRelatorio2.Text = "&Relatório"
        Me.cmdRelatorio2.UseVisualStyleBackColor = True
        '
        'cmdTerminar2
        '
        Me.cmdTerminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2.Location = New System.Drawing.Point(313, 29)
        Me.cmdTerminar2.Name = "cmdTerminar2"
        Me.cmdTerminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2.TabIndex = 2
        Me.cmdTerminar2.Text = "&Terminar"
        Me.cmdTerminar2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBoxComprimento)
        Me.GroupBox9.Controls.Add(Me.lbl3LResp)
        Me.GroupBox9.Controls.Add(Me.lbl3LText)
        Me.GroupBox9.Controls.Add(Me.lbl5LText)
        Me.GroupBox9.Controls.Add(Me.lbl5LResp)
        Me.GroupBox9.Controls.Add(Me.lblLResp)
        Me.GroupBox9.Controls.Add(Me.lblLText)
        Me.GroupBox9.Controls.Add(Me.lbl2LText)
        Me.GroupBox9.Controls.Add(Me.lbl2LResp)
        Me.GroupBox9.Controls.Add(Me.lbllarguraTopoResp)
        Me.GroupBox9.Controls.Add(Me.lbllarguraTopoText)
        Me.GroupBox9.Controls.Add(Me.lblAnguloOndaText)
        Me.GroupBox9.Controls.Add(Me.lblAnguloOndaResp)
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox9.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(622, 451)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Comprimento da Sobrelevação"
        '
        'PictureBoxComprimento
        '
        Me.PictureBoxComprimento.Image = CType(resources.GetObject("PictureBoxComprimento.Image"), System.Drawing.Image)
        Me.PictureBoxComprimento.Location = New System.Drawing.Point(93, 216)
        Me.PictureBoxComprimento.Name = "PictureBoxComprimento"
        Me.PictureBoxComprimento.Size = New System.Drawing.Size(432, 226)
        Me.PictureBoxComprimento.TabIndex = 101
        Me.PictureBoxComprimento.TabStop = False
        '
        'lbl3LResp
        '
        Me.lbl3LResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl3LResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3LResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3LResp.ForeColor = System.Drawing.Color.Black
        Me.lbl3LResp.Location = New System.Drawing.Point(529, 126)
        Me.lbl3LResp.Name = "lbl3LResp"
        Me.lbl3LResp.Size = New System.Drawing.Size(74, 41)
        Me.lbl3LResp.TabIndex = 100
        Me.lbl3LResp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3LText
        '
        Me.lbl3LText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3LText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3LText.ForeColor = System.Drawing.Color.Black
        Me.lbl3LText.Location = New System.Drawing.Point(18, 126)
        Me.lbl3LText.Name = "lbl3LText"
        Me.lbl3LText.Size = New System.Drawing.Size(505, 41)
        Me.lbl3LText.TabIndex = 99
        Me.lbl3LText.Text = "Comprimento para o Efeito da Sobrelevação Máxima a Jusante da Curva - 3L' (m)"
        '
        'lbl5LText
        '
        Me.lbl5LText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl5LText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5LText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5LText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5LText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl5LText.Location = New System.Drawing.Point(18, 170)
        Me.lbl5LText.Name = "lbl5LText"
        Me.lbl5LText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5LText.Size = New System.Drawing.Size(505, 41)
        Me.lbl5LText.TabIndex = 98
        Me.lbl5LText.Text = "Comprimento para Anulação do Efeito da Sobrelevação a Jusante da Curva - 5L'(m)"
        '
        'lbl5LResp
        '
        Me.lbl5LResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl5LResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5LResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5LResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5LResp.ForeColor = System.Drawing.Color.Black
        Me.lbl5LResp.Location = New System.Drawing.Point(529, 168)
        Me.lbl5LResp.Name = "lbl5LResp"
        Me.lbl5LResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5LResp.Size = New System.Drawing.Size(74, 41)
        Me.lbl5LResp.TabIndex = 97
        Me.lbl5LResp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLResp
        '
        Me.lblLResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLResp.ForeColor = System.Drawing.Color.Black
        Me.lblLResp.Location = New System.Drawing.Point(529, 84)
        Me.lblLResp.Name = "lblLResp"
        Me.lblLResp.Size = New System.Drawing.Size(74, 20)
        Me.lblLResp.TabIndex = 96
        Me.lblLResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLText
        '
        Me.lblLText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLText.ForeColor = System.Drawing.Color.Black
        Me.lblLText.Location = New System.Drawing.Point(18, 84)
        Me.lblLText.Name = "lblLText"
        Me.lblLText.Size = New System.Drawing.Size(505, 20)
        Me.lblLText.TabIndex = 95
        Me.lblLText.Text = "Comprimento da Perturbação do Efeito da Sobrelevação  – L' (m)"
        '
        'lbl2LText
        '
        Me.lbl2LText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl2LText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2LText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2LText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2LText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2LText.Location = New System.Drawing.Point(18, 105)
        Me.lbl2LText.Name = "lbl2LText"
        Me.lbl2LText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2LText.Size = New System.Drawing.Size(505, 20)
        Me.lbl2LText.TabIndex = 94
        Me.lbl2LText.Text = "Comprimento Total do Efeito da Sobrelevação a Montante da Curva - 2L' (m)"
        '
        'lbl2LResp
        '
        Me.lbl2LResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl2LResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2LResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2LResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2LResp.ForeColor = System.Drawing.Color.Black
        Me.lbl2LResp.Location = New System.Drawing.Point(529, 105)
        Me.lbl2LResp.Name = "lbl2LResp"
        Me.lbl2LResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2LResp.Size = New System.Drawing.Size(74, 20)
        Me.lbl2LResp.TabIndex = 93
        Me.lbl2LResp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbllarguraTopoResp
        '
        Me.lbllarguraTopoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lbllarguraTopoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbllarguraTopoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllarguraTopoResp.ForeColor = System.Drawing.Color.Black
        Me.lbllarguraTopoResp.Location = New System.Drawing.Point(529, 42)
        Me.lbllarguraTopoResp.Name = "lbllarguraTopoResp"
        Me.lbllarguraTopoResp.Size = New System.Drawing.Size(74, 20)
        Me.lbllarguraTopoResp.TabIndex = 91
        Me.lbllarguraTopoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbllarguraTopoText
        '
        Me.lbllarguraTopoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbllarguraTopoText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllarguraTopoText.ForeColor = System.Drawing.Color.Black
        Me.lbllarguraTopoText.Location = New System.Drawing.Point(18, 42)
        Me.lbllarguraTopoText.Name = "lbllarguraTopoText"
        Me.lbllarguraTopoText.Size = New System.Drawing.Size(505, 20)
        Me.lbllarguraTopoText.TabIndex = 90
        Me.lbllarguraTopoText.Text = "Largura do Topo do Canal - T (m)"
        Me.lbllarguraTopoText.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblAnguloOndaText
        '
        Me.lblAnguloOndaText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAnguloOndaText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloOndaText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnguloOndaText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloOndaText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnguloOndaText.Location = New System.Drawing.Point(18, 63)
        Me.lblAnguloOndaText.Name = "lblAnguloOndaText"
        Me.lblAnguloOndaText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnguloOndaText.Size = New System.Drawing.Size(505, 20)
        Me.lblAnguloOndaText.TabIndex = 89
        Me.lblAnguloOndaText.Text = "Ângulo da Onda - β (graus)"
        '
        'lblAnguloOndaResp
        '
        Me.lblAnguloOndaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnguloOndaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnguloOndaResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnguloOndaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloOndaResp.ForeColor = System.Drawing.Color.Black
        Me.lblAnguloOndaResp.Location = New System.Drawing.Point(529, 63)
        Me.lblAnguloOndaResp.Name = "lblAnguloOndaResp"
        Me.lblAnguloOndaResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnguloOndaResp.Size = New System.Drawing.Size(74, 20)
        Me.lblAnguloOndaResp.TabIndex = 88
        Me.lblAnguloOndaResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabCurvasTabPage4
        '
        Me._SSTabCurvasTabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCurvasTabPage4.Controls.Add(Me.GroupBox5)
        Me._SSTabCurvasTabPage4.Controls.Add(Me.fraEscadas7)
        Me._SSTabCurvasTabPage4.Location = New System.Drawing.Point(4, 22)
        Me._SSTabCurvasTabPage4.Name = "_SSTabCurvasTabPage4"
        Me._SSTabCurvasTabPage4.Size = New System.Drawing.Size(639, 545)
        Me._SSTabCurvasTabPage4.TabIndex = 3
        Me._SSTabCurvasTabPage4.Text = "Relatório"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.cmdExcel)
        Me.GroupBox5.Controls.Add(Me.cmdTerminar4)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(7, 460)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(622, 76)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(206, 29)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdTerminar4
        '
        Me.cmdTerminar4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar4.Location = New System.Drawing.Point(324, 29)
        Me.cmdTerminar4.Name = "cmdTerminar4"
        Me.cmdTerminar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar4.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar4.TabIndex = 3
        Me.cmdTerminar4.Text = "&Terminar"
        Me.cmdTerminar4.UseVisualStyleBackColor = True
        '
        'fraEscadas7
        '
        Me.fraEscadas7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas7.Controls.Add(Me.lblEntradaDados)
        Me.fraEscadas7.Controls.Add(Me.GridRelatorioDados)
        Me.fraEscadas7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas7.Location = New System.Drawing.Point(7, 7)
        Me.fraEscadas7.Name = "fraEscadas7"
        Me.fraEscadas7.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas7.Size = New System.Drawing.Size(622, 451)
        Me.fraEscadas7.TabIndex = 0
        Me.fraEscadas7.TabStop = False
        Me.fraEscadas7.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(17, 32)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(585, 60)
        Me.lblEntradaDados.TabIndex = 5
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Singularidades - " &
    "Curvas em Canais"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle7
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(17, 90)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(585, 346)
        Me.GridRelatorioDados.TabIndex = 4
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 410
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 170
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'frmCurvas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(644, 569)
        Me.Controls.Add(Me.SSTabCurvas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCurvas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Singularidades - Curvas em Canais"
        Me.SSTabCurvas.ResumeLayout(False)
        Me._SSTabCurvasTabPage0.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me._SSTabCurvasTabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.frameAlturaSobrelevacao.ResumeLayout(False)
        CType(Me.PictureBoxTrapezoidal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRetangular, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabCurvasTabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.PictureBoxPontos, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabCurvasTabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBoxComprimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabCurvasTabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.fraEscadas7.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
