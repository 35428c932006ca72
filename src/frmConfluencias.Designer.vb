<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfluencias
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SSTabConfluencias = New System.Windows.Forms.TabControl()
        Me._SSTabConfluencias_TabPage0 = New System.Windows.Forms.TabPage()
        Me._SSTabConfluencias_TabPage1 = New System.Windows.Forms.TabPage()
        Me._SSTabConfluencias_TabPage2 = New System.Windows.Forms.TabPage()
        Me.fraDados = New System.Windows.Forms.GroupBox()
        Me.lblVazaoPrincipal = New System.Windows.Forms.Label()
        Me.txtVazaoPrincipal = New System.Windows.Forms.TextBox()
        Me.lblVazaoLateral = New System.Windows.Forms.Label()
        Me.txtVazaoLateral = New System.Windows.Forms.TextBox()
        Me.lblLargura = New System.Windows.Forms.Label()
        Me.txtLargura = New System.Windows.Forms.TextBox()
        Me.lblDeclividade = New System.Windows.Forms.Label()
        Me.txtDeclividade = New System.Windows.Forms.TextBox()
        Me.lblCoefRugosidade = New System.Windows.Forms.Label()
        Me.txtCoefRugosidade = New System.Windows.Forms.TextBox()
        Me.lblAnguloJuncao = New System.Windows.Forms.Label()
        Me.txtAnguloJuncao = New System.Windows.Forms.TextBox()
        Me.cmdManning = New System.Windows.Forms.Button()
        Me.cmdImagem = New System.Windows.Forms.Button()
        Me.fraReferencias = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.fraComando = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.fraResultados = New System.Windows.Forms.GroupBox()
        Me.lblProfJusante = New System.Windows.Forms.Label()
        Me.lblProfJusanteResp = New System.Windows.Forms.Label()
        Me.lblVelocidade = New System.Windows.Forms.Label()
        Me.lblVelocidadeResp = New System.Windows.Forms.Label()
        Me.lblFroude = New System.Windows.Forms.Label()
        Me.lblFroudeResp = New System.Windows.Forms.Label()
        Me.lblProfCritica = New System.Windows.Forms.Label()
        Me.lblProfCriticaResp = New System.Windows.Forms.Label()
        Me.lblRelacao = New System.Windows.Forms.Label()
        Me.lblRelacaoResp = New System.Windows.Forms.Label()
        Me.lblProfMontante = New System.Windows.Forms.Label()
        Me.lblProfMontanteResp = New System.Windows.Forms.Label()
        Me.fraComando2 = New System.Windows.Forms.GroupBox()
        Me.cmdRelatorio1 = New System.Windows.Forms.Button()
        Me.cmdTerminar1 = New System.Windows.Forms.Button()
        Me.fraRelatorio = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.fraComando3 = New System.Windows.Forms.GroupBox()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdTerminar3 = New System.Windows.Forms.Button()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabConfluencias
        '
        Me.SSTabConfluencias.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabConfluencias.Location = New System.Drawing.Point(1, 1)
        Me.SSTabConfluencias.Size = New System.Drawing.Size(552, 468)
        Me.SSTabConfluencias.Name = "SSTabConfluencias"
        Me.SSTabConfluencias.TabIndex = 1
        '
        '_SSTabConfluencias_TabPage0
        '
        Me._SSTabConfluencias_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabConfluencias_TabPage0.Text = "Dados"
        Me._SSTabConfluencias_TabPage0.Name = "_SSTabConfluencias_TabPage0"
        '
        '_SSTabConfluencias_TabPage1
        '
        Me._SSTabConfluencias_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabConfluencias_TabPage1.Text = "Resultados"
        Me._SSTabConfluencias_TabPage1.Name = "_SSTabConfluencias_TabPage1"
        '
        '_SSTabConfluencias_TabPage2
        '
        Me._SSTabConfluencias_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabConfluencias_TabPage2.Text = "Relatório"
        Me._SSTabConfluencias_TabPage2.Name = "_SSTabConfluencias_TabPage2"
        '
        'fraDados
        '
        Me.fraDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraDados.Location = New System.Drawing.Point(8, 8)
        Me.fraDados.Size = New System.Drawing.Size(528, 214)
        Me.fraDados.TabStop = False
        Me.fraDados.Text = "Dados de Entrada"
        Me.fraDados.Name = "fraDados"
        Me.fraDados.TabIndex = 5
        '
        'lblVazaoPrincipal
        '
        Me.lblVazaoPrincipal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoPrincipal.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoPrincipal.Location = New System.Drawing.Point(16, 32)
        Me.lblVazaoPrincipal.Size = New System.Drawing.Size(350, 23)
        Me.lblVazaoPrincipal.Text = "Vazão do Canal Principal - Q1 (m³/s)"
        Me.lblVazaoPrincipal.Name = "lblVazaoPrincipal"
        Me.lblVazaoPrincipal.TabIndex = 6
        '
        'txtVazaoPrincipal
        '
        Me.txtVazaoPrincipal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoPrincipal.Location = New System.Drawing.Point(380, 30)
        Me.txtVazaoPrincipal.Size = New System.Drawing.Size(80, 27)
        Me.txtVazaoPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVazaoPrincipal.Name = "txtVazaoPrincipal"
        Me.txtVazaoPrincipal.TabIndex = 7
        '
        'lblVazaoLateral
        '
        Me.lblVazaoLateral.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoLateral.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoLateral.Location = New System.Drawing.Point(16, 62)
        Me.lblVazaoLateral.Size = New System.Drawing.Size(350, 23)
        Me.lblVazaoLateral.Text = "Vazão do Canal Lateral - Q2 (m³/s)"
        Me.lblVazaoLateral.Name = "lblVazaoLateral"
        Me.lblVazaoLateral.TabIndex = 8
        '
        'txtVazaoLateral
        '
        Me.txtVazaoLateral.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoLateral.Location = New System.Drawing.Point(380, 60)
        Me.txtVazaoLateral.Size = New System.Drawing.Size(80, 27)
        Me.txtVazaoLateral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVazaoLateral.Name = "txtVazaoLateral"
        Me.txtVazaoLateral.TabIndex = 9
        '
        'lblLargura
        '
        Me.lblLargura.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura.ForeColor = System.Drawing.Color.Black
        Me.lblLargura.Location = New System.Drawing.Point(16, 92)
        Me.lblLargura.Size = New System.Drawing.Size(350, 23)
        Me.lblLargura.Text = "Largura dos Canais - b (m)"
        Me.lblLargura.Name = "lblLargura"
        Me.lblLargura.TabIndex = 10
        '
        'txtLargura
        '
        Me.txtLargura.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura.Location = New System.Drawing.Point(380, 90)
        Me.txtLargura.Size = New System.Drawing.Size(80, 27)
        Me.txtLargura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLargura.Name = "txtLargura"
        Me.txtLargura.TabIndex = 11
        '
        'lblDeclividade
        '
        Me.lblDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclividade.ForeColor = System.Drawing.Color.Black
        Me.lblDeclividade.Location = New System.Drawing.Point(16, 122)
        Me.lblDeclividade.Size = New System.Drawing.Size(350, 23)
        Me.lblDeclividade.Text = "Declividade do Fundo - S0 (m/m)"
        Me.lblDeclividade.Name = "lblDeclividade"
        Me.lblDeclividade.TabIndex = 12
        '
        'txtDeclividade
        '
        Me.txtDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeclividade.Location = New System.Drawing.Point(380, 120)
        Me.txtDeclividade.Size = New System.Drawing.Size(80, 27)
        Me.txtDeclividade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDeclividade.Name = "txtDeclividade"
        Me.txtDeclividade.TabIndex = 13
        '
        'lblCoefRugosidade
        '
        Me.lblCoefRugosidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefRugosidade.ForeColor = System.Drawing.Color.Black
        Me.lblCoefRugosidade.Location = New System.Drawing.Point(16, 152)
        Me.lblCoefRugosidade.Size = New System.Drawing.Size(350, 23)
        Me.lblCoefRugosidade.Text = "Coeficiente de Rugosidade de Manning - n"
        Me.lblCoefRugosidade.Name = "lblCoefRugosidade"
        Me.lblCoefRugosidade.TabIndex = 14
        '
        'txtCoefRugosidade
        '
        Me.txtCoefRugosidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefRugosidade.Location = New System.Drawing.Point(380, 150)
        Me.txtCoefRugosidade.Size = New System.Drawing.Size(80, 27)
        Me.txtCoefRugosidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCoefRugosidade.Name = "txtCoefRugosidade"
        Me.txtCoefRugosidade.TabIndex = 15
        '
        'lblAnguloJuncao
        '
        Me.lblAnguloJuncao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloJuncao.ForeColor = System.Drawing.Color.Black
        Me.lblAnguloJuncao.Location = New System.Drawing.Point(16, 182)
        Me.lblAnguloJuncao.Size = New System.Drawing.Size(350, 23)
        Me.lblAnguloJuncao.Text = "Ângulo de Junção - δ (graus)"
        Me.lblAnguloJuncao.Name = "lblAnguloJuncao"
        Me.lblAnguloJuncao.TabIndex = 16
        '
        'txtAnguloJuncao
        '
        Me.txtAnguloJuncao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnguloJuncao.Location = New System.Drawing.Point(380, 180)
        Me.txtAnguloJuncao.Size = New System.Drawing.Size(80, 27)
        Me.txtAnguloJuncao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAnguloJuncao.Name = "txtAnguloJuncao"
        Me.txtAnguloJuncao.TabIndex = 17
        '
        'cmdManning
        '
        Me.cmdManning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdManning.ForeColor = System.Drawing.Color.Black
        Me.cmdManning.Location = New System.Drawing.Point(466, 150)
        Me.cmdManning.Size = New System.Drawing.Size(44, 26)
        Me.cmdManning.Text = "..."
        Me.cmdManning.UseVisualStyleBackColor = True
        Me.cmdManning.Name = "cmdManning"
        Me.cmdManning.TabIndex = 18
        '
        'cmdImagem
        '
        Me.cmdImagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImagem.ForeColor = System.Drawing.Color.Black
        Me.cmdImagem.Location = New System.Drawing.Point(466, 180)
        Me.cmdImagem.Size = New System.Drawing.Size(44, 26)
        Me.cmdImagem.Text = "?"
        Me.cmdImagem.UseVisualStyleBackColor = True
        Me.cmdImagem.Name = "cmdImagem"
        Me.cmdImagem.TabIndex = 19
        '
        'fraReferencias
        '
        Me.fraReferencias.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraReferencias.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraReferencias.Location = New System.Drawing.Point(8, 226)
        Me.fraReferencias.Size = New System.Drawing.Size(528, 76)
        Me.fraReferencias.TabStop = False
        Me.fraReferencias.Text = "Referências"
        Me.fraReferencias.Name = "fraReferencias"
        Me.fraReferencias.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Size = New System.Drawing.Size(440, 44)
        Me.Label1.Text = "A relação adotada para a confluência de canais retangulares de mesma largura foi preconizada por Taylor (1944)."
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 21
        '
        'cmdInfo
        '
        Me.cmdInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.Color.Black
        Me.cmdInfo.Location = New System.Drawing.Point(470, 24)
        Me.cmdInfo.Size = New System.Drawing.Size(44, 40)
        Me.cmdInfo.Text = "i"
        Me.cmdInfo.UseVisualStyleBackColor = True
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.TabIndex = 22
        '
        'fraComando
        '
        Me.fraComando.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComando.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraComando.Location = New System.Drawing.Point(8, 306)
        Me.fraComando.Size = New System.Drawing.Size(528, 118)
        Me.fraComando.TabStop = False
        Me.fraComando.Text = "Comando"
        Me.fraComando.Name = "fraComando"
        Me.fraComando.TabIndex = 23
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(133, 28)
        Me.ProgressBar1.Size = New System.Drawing.Size(261, 23)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.TabIndex = 24
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.Color.Black
        Me.cmdCalcular.Location = New System.Drawing.Point(80, 68)
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.Text = "Calcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.TabIndex = 25
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(208, 68)
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.TabIndex = 26
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.Color.Black
        Me.cmdCancelar.Location = New System.Drawing.Point(336, 68)
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.Text = "Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.TabIndex = 27
        '
        'fraResultados
        '
        Me.fraResultados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraResultados.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraResultados.Location = New System.Drawing.Point(8, 8)
        Me.fraResultados.Size = New System.Drawing.Size(528, 214)
        Me.fraResultados.TabStop = False
        Me.fraResultados.Text = "Resultados"
        Me.fraResultados.Name = "fraResultados"
        Me.fraResultados.TabIndex = 28
        '
        'lblProfJusante
        '
        Me.lblProfJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfJusante.ForeColor = System.Drawing.Color.Black
        Me.lblProfJusante.Location = New System.Drawing.Point(16, 32)
        Me.lblProfJusante.Size = New System.Drawing.Size(350, 23)
        Me.lblProfJusante.Text = "Profundidade Normal a Jusante - y3 (m)"
        Me.lblProfJusante.Name = "lblProfJusante"
        Me.lblProfJusante.TabIndex = 29
        '
        'lblProfJusanteResp
        '
        Me.lblProfJusanteResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfJusanteResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfJusanteResp.Location = New System.Drawing.Point(380, 30)
        Me.lblProfJusanteResp.Size = New System.Drawing.Size(110, 23)
        Me.lblProfJusanteResp.Text = ""
        Me.lblProfJusanteResp.BackColor = System.Drawing.Color.White
        Me.lblProfJusanteResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProfJusanteResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProfJusanteResp.Name = "lblProfJusanteResp"
        Me.lblProfJusanteResp.TabIndex = 30
        '
        'lblVelocidade
        '
        Me.lblVelocidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidade.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidade.Location = New System.Drawing.Point(16, 62)
        Me.lblVelocidade.Size = New System.Drawing.Size(350, 23)
        Me.lblVelocidade.Text = "Velocidade a Jusante - V3 (m/s)"
        Me.lblVelocidade.Name = "lblVelocidade"
        Me.lblVelocidade.TabIndex = 31
        '
        'lblVelocidadeResp
        '
        Me.lblVelocidadeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeResp.Location = New System.Drawing.Point(380, 60)
        Me.lblVelocidadeResp.Size = New System.Drawing.Size(110, 23)
        Me.lblVelocidadeResp.Text = ""
        Me.lblVelocidadeResp.BackColor = System.Drawing.Color.White
        Me.lblVelocidadeResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocidadeResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVelocidadeResp.Name = "lblVelocidadeResp"
        Me.lblVelocidadeResp.TabIndex = 32
        '
        'lblFroude
        '
        Me.lblFroude.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFroude.ForeColor = System.Drawing.Color.Black
        Me.lblFroude.Location = New System.Drawing.Point(16, 92)
        Me.lblFroude.Size = New System.Drawing.Size(350, 23)
        Me.lblFroude.Text = "Número de Froude a Jusante - Fr3"
        Me.lblFroude.Name = "lblFroude"
        Me.lblFroude.TabIndex = 33
        '
        'lblFroudeResp
        '
        Me.lblFroudeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFroudeResp.ForeColor = System.Drawing.Color.Black
        Me.lblFroudeResp.Location = New System.Drawing.Point(380, 90)
        Me.lblFroudeResp.Size = New System.Drawing.Size(110, 23)
        Me.lblFroudeResp.Text = ""
        Me.lblFroudeResp.BackColor = System.Drawing.Color.White
        Me.lblFroudeResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFroudeResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFroudeResp.Name = "lblFroudeResp"
        Me.lblFroudeResp.TabIndex = 34
        '
        'lblProfCritica
        '
        Me.lblProfCritica.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfCritica.ForeColor = System.Drawing.Color.Black
        Me.lblProfCritica.Location = New System.Drawing.Point(16, 122)
        Me.lblProfCritica.Size = New System.Drawing.Size(350, 23)
        Me.lblProfCritica.Text = "Profundidade Crítica a Jusante - yc (m)"
        Me.lblProfCritica.Name = "lblProfCritica"
        Me.lblProfCritica.TabIndex = 35
        '
        'lblProfCriticaResp
        '
        Me.lblProfCriticaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfCriticaResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfCriticaResp.Location = New System.Drawing.Point(380, 120)
        Me.lblProfCriticaResp.Size = New System.Drawing.Size(110, 23)
        Me.lblProfCriticaResp.Text = ""
        Me.lblProfCriticaResp.BackColor = System.Drawing.Color.White
        Me.lblProfCriticaResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProfCriticaResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProfCriticaResp.Name = "lblProfCriticaResp"
        Me.lblProfCriticaResp.TabIndex = 36
        '
        'lblRelacao
        '
        Me.lblRelacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelacao.ForeColor = System.Drawing.Color.Black
        Me.lblRelacao.Location = New System.Drawing.Point(16, 152)
        Me.lblRelacao.Size = New System.Drawing.Size(350, 23)
        Me.lblRelacao.Text = "Relação de Profundidades - Y = y1/y3"
        Me.lblRelacao.Name = "lblRelacao"
        Me.lblRelacao.TabIndex = 37
        '
        'lblRelacaoResp
        '
        Me.lblRelacaoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelacaoResp.ForeColor = System.Drawing.Color.Black
        Me.lblRelacaoResp.Location = New System.Drawing.Point(380, 150)
        Me.lblRelacaoResp.Size = New System.Drawing.Size(110, 23)
        Me.lblRelacaoResp.Text = ""
        Me.lblRelacaoResp.BackColor = System.Drawing.Color.White
        Me.lblRelacaoResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRelacaoResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRelacaoResp.Name = "lblRelacaoResp"
        Me.lblRelacaoResp.TabIndex = 38
        '
        'lblProfMontante
        '
        Me.lblProfMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfMontante.ForeColor = System.Drawing.Color.Black
        Me.lblProfMontante.Location = New System.Drawing.Point(16, 182)
        Me.lblProfMontante.Size = New System.Drawing.Size(350, 23)
        Me.lblProfMontante.Text = "Profundidade a Montante - y1 (m)"
        Me.lblProfMontante.Name = "lblProfMontante"
        Me.lblProfMontante.TabIndex = 39
        '
        'lblProfMontanteResp
        '
        Me.lblProfMontanteResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfMontanteResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfMontanteResp.Location = New System.Drawing.Point(380, 180)
        Me.lblProfMontanteResp.Size = New System.Drawing.Size(110, 23)
        Me.lblProfMontanteResp.Text = ""
        Me.lblProfMontanteResp.BackColor = System.Drawing.Color.White
        Me.lblProfMontanteResp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProfMontanteResp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProfMontanteResp.Name = "lblProfMontanteResp"
        Me.lblProfMontanteResp.TabIndex = 40
        '
        'fraComando2
        '
        Me.fraComando2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComando2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraComando2.Location = New System.Drawing.Point(8, 306)
        Me.fraComando2.Size = New System.Drawing.Size(528, 118)
        Me.fraComando2.TabStop = False
        Me.fraComando2.Text = "Comando"
        Me.fraComando2.Name = "fraComando2"
        Me.fraComando2.TabIndex = 41
        '
        'cmdRelatorio1
        '
        Me.cmdRelatorio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1.ForeColor = System.Drawing.Color.Black
        Me.cmdRelatorio1.Location = New System.Drawing.Point(144, 50)
        Me.cmdRelatorio1.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1.Text = "Relatório"
        Me.cmdRelatorio1.UseVisualStyleBackColor = True
        Me.cmdRelatorio1.Name = "cmdRelatorio1"
        Me.cmdRelatorio1.TabIndex = 42
        '
        'cmdTerminar1
        '
        Me.cmdTerminar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar1.Location = New System.Drawing.Point(272, 50)
        Me.cmdTerminar1.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1.Text = "Terminar"
        Me.cmdTerminar1.UseVisualStyleBackColor = True
        Me.cmdTerminar1.Name = "cmdTerminar1"
        Me.cmdTerminar1.TabIndex = 43
        '
        'fraRelatorio
        '
        Me.fraRelatorio.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRelatorio.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRelatorio.Location = New System.Drawing.Point(8, 8)
        Me.fraRelatorio.Size = New System.Drawing.Size(528, 330)
        Me.fraRelatorio.TabStop = False
        Me.fraRelatorio.Text = "Relatório"
        Me.fraRelatorio.Name = "fraRelatorio"
        Me.fraRelatorio.TabIndex = 44
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(13, 28)
        Me.lblEntradaDados.Size = New System.Drawing.Size(500, 60)
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Singularidades - Confluência de Canais"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.TabIndex = 45
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(13, 90)
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(500, 230)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        Me.GridRelatorioDados.TabIndex = 46
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        '
        'fraComando3
        '
        Me.fraComando3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComando3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraComando3.Location = New System.Drawing.Point(8, 344)
        Me.fraComando3.Size = New System.Drawing.Size(528, 80)
        Me.fraComando3.TabStop = False
        Me.fraComando3.Text = "Comando"
        Me.fraComando3.Name = "fraComando3"
        Me.fraComando3.TabIndex = 47
        '
        'cmdExcel
        '
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.Color.Black
        Me.cmdExcel.Location = New System.Drawing.Point(144, 30)
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.TabIndex = 48
        '
        'cmdTerminar3
        '
        Me.cmdTerminar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar3.Location = New System.Drawing.Point(272, 30)
        Me.cmdTerminar3.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3.Text = "Terminar"
        Me.cmdTerminar3.UseVisualStyleBackColor = True
        Me.cmdTerminar3.Name = "cmdTerminar3"
        Me.cmdTerminar3.TabIndex = 49
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 380
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'Controls
        '
        Me.SSTabConfluencias.Controls.Add(Me._SSTabConfluencias_TabPage0)
        Me.SSTabConfluencias.Controls.Add(Me._SSTabConfluencias_TabPage1)
        Me.SSTabConfluencias.Controls.Add(Me._SSTabConfluencias_TabPage2)
        Me._SSTabConfluencias_TabPage0.Controls.Add(Me.fraDados)
        Me._SSTabConfluencias_TabPage0.Controls.Add(Me.fraReferencias)
        Me._SSTabConfluencias_TabPage0.Controls.Add(Me.fraComando)
        Me.fraDados.Controls.Add(Me.lblVazaoPrincipal)
        Me.fraDados.Controls.Add(Me.txtVazaoPrincipal)
        Me.fraDados.Controls.Add(Me.lblVazaoLateral)
        Me.fraDados.Controls.Add(Me.txtVazaoLateral)
        Me.fraDados.Controls.Add(Me.lblLargura)
        Me.fraDados.Controls.Add(Me.txtLargura)
        Me.fraDados.Controls.Add(Me.lblDeclividade)
        Me.fraDados.Controls.Add(Me.txtDeclividade)
        Me.fraDados.Controls.Add(Me.lblCoefRugosidade)
        Me.fraDados.Controls.Add(Me.txtCoefRugosidade)
        Me.fraDados.Controls.Add(Me.lblAnguloJuncao)
        Me.fraDados.Controls.Add(Me.txtAnguloJuncao)
        Me.fraDados.Controls.Add(Me.cmdManning)
        Me.fraDados.Controls.Add(Me.cmdImagem)
        Me.fraReferencias.Controls.Add(Me.Label1)
        Me.fraReferencias.Controls.Add(Me.cmdInfo)
        Me.fraComando.Controls.Add(Me.ProgressBar1)
        Me.fraComando.Controls.Add(Me.cmdCalcular)
        Me.fraComando.Controls.Add(Me.cmdOk)
        Me.fraComando.Controls.Add(Me.cmdCancelar)
        Me._SSTabConfluencias_TabPage1.Controls.Add(Me.fraResultados)
        Me._SSTabConfluencias_TabPage1.Controls.Add(Me.fraComando2)
        Me.fraResultados.Controls.Add(Me.lblProfJusante)
        Me.fraResultados.Controls.Add(Me.lblProfJusanteResp)
        Me.fraResultados.Controls.Add(Me.lblVelocidade)
        Me.fraResultados.Controls.Add(Me.lblVelocidadeResp)
        Me.fraResultados.Controls.Add(Me.lblFroude)
        Me.fraResultados.Controls.Add(Me.lblFroudeResp)
        Me.fraResultados.Controls.Add(Me.lblProfCritica)
        Me.fraResultados.Controls.Add(Me.lblProfCriticaResp)
        Me.fraResultados.Controls.Add(Me.lblRelacao)
        Me.fraResultados.Controls.Add(Me.lblRelacaoResp)
        Me.fraResultados.Controls.Add(Me.lblProfMontante)
        Me.fraResultados.Controls.Add(Me.lblProfMontanteResp)
        Me.fraComando2.Controls.Add(Me.cmdRelatorio1)
        Me.fraComando2.Controls.Add(Me.cmdTerminar1)
        Me._SSTabConfluencias_TabPage2.Controls.Add(Me.fraRelatorio)
        Me._SSTabConfluencias_TabPage2.Controls.Add(Me.fraComando3)
        Me.fraRelatorio.Controls.Add(Me.lblEntradaDados)
        Me.fraRelatorio.Controls.Add(Me.GridRelatorioDados)
        Me.fraComando3.Controls.Add(Me.cmdExcel)
        Me.fraComando3.Controls.Add(Me.cmdTerminar3)
        '
        'frmConfluencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(554, 470)
        Me.Controls.Add(Me.SSTabConfluencias)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmConfluencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Singularidades - Confluência de Canais"
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SSTabConfluencias As System.Windows.Forms.TabControl
    Friend WithEvents _SSTabConfluencias_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents _SSTabConfluencias_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _SSTabConfluencias_TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents fraDados As System.Windows.Forms.GroupBox
    Friend WithEvents lblVazaoPrincipal As System.Windows.Forms.Label
    Friend WithEvents txtVazaoPrincipal As System.Windows.Forms.TextBox
    Friend WithEvents lblVazaoLateral As System.Windows.Forms.Label
    Friend WithEvents txtVazaoLateral As System.Windows.Forms.TextBox
    Friend WithEvents lblLargura As System.Windows.Forms.Label
    Friend WithEvents txtLargura As System.Windows.Forms.TextBox
    Friend WithEvents lblDeclividade As System.Windows.Forms.Label
    Friend WithEvents txtDeclividade As System.Windows.Forms.TextBox
    Friend WithEvents lblCoefRugosidade As System.Windows.Forms.Label
    Friend WithEvents txtCoefRugosidade As System.Windows.Forms.TextBox
    Friend WithEvents lblAnguloJuncao As System.Windows.Forms.Label
    Friend WithEvents txtAnguloJuncao As System.Windows.Forms.TextBox
    Friend WithEvents cmdManning As System.Windows.Forms.Button
    Friend WithEvents cmdImagem As System.Windows.Forms.Button
    Friend WithEvents fraReferencias As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents fraComando As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdCalcular As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents fraResultados As System.Windows.Forms.GroupBox
    Friend WithEvents lblProfJusante As System.Windows.Forms.Label
    Friend WithEvents lblProfJusanteResp As System.Windows.Forms.Label
    Friend WithEvents lblVelocidade As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeResp As System.Windows.Forms.Label
    Friend WithEvents lblFroude As System.Windows.Forms.Label
    Friend WithEvents lblFroudeResp As System.Windows.Forms.Label
    Friend WithEvents lblProfCritica As System.Windows.Forms.Label
    Friend WithEvents lblProfCriticaResp As System.Windows.Forms.Label
    Friend WithEvents lblRelacao As System.Windows.Forms.Label
    Friend WithEvents lblRelacaoResp As System.Windows.Forms.Label
    Friend WithEvents lblProfMontante As System.Windows.Forms.Label
    Friend WithEvents lblProfMontanteResp As System.Windows.Forms.Label
    Friend WithEvents fraComando2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRelatorio1 As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar1 As System.Windows.Forms.Button
    Friend WithEvents fraRelatorio As System.Windows.Forms.GroupBox
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents fraComando3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExcel As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar3 As System.Windows.Forms.Button
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
