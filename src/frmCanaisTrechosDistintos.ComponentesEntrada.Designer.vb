Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblVazaoTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho09.Location = New System.Drawing.Point(100, 232)
        Me.lblVazaoTrecho09.Name = "lblVazaoTrecho09"
        Me.lblVazaoTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho09.TabIndex = 32
        Me.lblVazaoTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho08
        '
        Me.lblVazaoTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho08.Location = New System.Drawing.Point(100, 209)
        Me.lblVazaoTrecho08.Name = "lblVazaoTrecho08"
        Me.lblVazaoTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho08.TabIndex = 31
        Me.lblVazaoTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho05
        '
        Me.lblVazaoTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho05.Location = New System.Drawing.Point(100, 140)
        Me.lblVazaoTrecho05.Name = "lblVazaoTrecho05"
        Me.lblVazaoTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho05.TabIndex = 30
        Me.lblVazaoTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho04
        '
        Me.lblVazaoTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho04.Location = New System.Drawing.Point(100, 117)
        Me.lblVazaoTrecho04.Name = "lblVazaoTrecho04"
        Me.lblVazaoTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho04.TabIndex = 29
        Me.lblVazaoTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho03
        '
        Me.lblVazaoTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho03.Location = New System.Drawing.Point(100, 94)
        Me.lblVazaoTrecho03.Name = "lblVazaoTrecho03"
        Me.lblVazaoTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho03.TabIndex = 28
        Me.lblVazaoTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTabela
        '
        Me.lblEnergiaResidualTabela.BackColor = System.Drawing.Color.Gray
        Me.lblEnergiaResidualTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergiaResidualTabela.Location = New System.Drawing.Point(337, 25)
        Me.lblEnergiaResidualTabela.Name = "lblEnergiaResidualTabela"
        Me.lblEnergiaResidualTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTabela.TabIndex = 27
        Me.lblEnergiaResidualTabela.Text = "Eres. (m)"
        Me.lblEnergiaResidualTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTabela
        '
        Me.lblProfFinalTabela.BackColor = System.Drawing.Color.Gray
        Me.lblProfFinalTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfFinalTabela.Location = New System.Drawing.Point(416, 25)
        Me.lblProfFinalTabela.Name = "lblProfFinalTabela"
        Me.lblProfFinalTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTabela.TabIndex = 26
        Me.lblProfFinalTabela.Text = "yF (m)"
        Me.lblProfFinalTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrechoTabela
        '
        Me.lblAlturaTrechoTabela.BackColor = System.Drawing.Color.Gray
        Me.lblAlturaTrechoTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrechoTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrechoTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblAlturaTrechoTabela.Location = New System.Drawing.Point(258, 25)
        Me.lblAlturaTrechoTabela.Name = "lblAlturaTrechoTabela"
        Me.lblAlturaTrechoTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrechoTabela.TabIndex = 25
        Me.lblAlturaTrechoTabela.Text = "H (m)"
        Me.lblAlturaTrechoTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTabela
        '
        Me.lblLarguraInicialTabela.BackColor = System.Drawing.Color.Gray
        Me.lblLarguraInicialTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblLarguraInicialTabela.Location = New System.Drawing.Point(179, 25)
        Me.lblLarguraInicialTabela.Name = "lblLarguraInicialTabela"
        Me.lblLarguraInicialTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTabela.TabIndex = 24
        Me.lblLarguraInicialTabela.Text = "B (m)"
        Me.lblLarguraInicialTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTabela
        '
        Me.lblVazaoTabela.BackColor = System.Drawing.Color.Gray
        Me.lblVazaoTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblVazaoTabela.Location = New System.Drawing.Point(100, 25)
        Me.lblVazaoTabela.Name = "lblVazaoTabela"
        Me.lblVazaoTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTabela.TabIndex = 23
        Me.lblVazaoTabela.Text = "Q (m)"
        Me.lblVazaoTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeroTrechosTabela
        '
        Me.lblNumeroTrechosTabela.BackColor = System.Drawing.Color.Gray
        Me.lblNumeroTrechosTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroTrechosTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechosTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTrechosTabela.Location = New System.Drawing.Point(16, 25)
        Me.lblNumeroTrechosTabela.Name = "lblNumeroTrechosTabela"
        Me.lblNumeroTrechosTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblNumeroTrechosTabela.TabIndex = 22
        Me.lblNumeroTrechosTabela.Text = "Trechos"
        Me.lblNumeroTrechosTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho07
        '
        Me.lblVazaoTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho07.Location = New System.Drawing.Point(100, 186)
        Me.lblVazaoTrecho07.Name = "lblVazaoTrecho07"
        Me.lblVazaoTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho07.TabIndex = 18
        Me.lblVazaoTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho06
        '
        Me.lblVazaoTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho06.Location = New System.Drawing.Point(100, 163)
        Me.lblVazaoTrecho06.Name = "lblVazaoTrecho06"
        Me.lblVazaoTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho06.TabIndex = 17
        Me.lblVazaoTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho02
        '
        Me.lblTrecho02.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho02.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho02.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho02.Location = New System.Drawing.Point(16, 71)
        Me.lblTrecho02.Name = "lblTrecho02"
        Me.lblTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho02.TabIndex = 16
        Me.lblTrecho02.Text = "Trecho 02"
        Me.lblTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho02
        '
        Me.lblVazaoTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho02.Location = New System.Drawing.Point(100, 71)
        Me.lblVazaoTrecho02.Name = "lblVazaoTrecho02"
        Me.lblVazaoTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho02.TabIndex = 15
        Me.lblVazaoTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho01
        '
        Me.lblVazaoTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho01.Location = New System.Drawing.Point(100, 48)
        Me.lblVazaoTrecho01.Name = "lblVazaoTrecho01"
        Me.lblVazaoTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho01.TabIndex = 14
        Me.lblVazaoTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho01
        '
        Me.lblTrecho01.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho01.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho01.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho01.Location = New System.Drawing.Point(16, 48)
        Me.lblTrecho01.Name = "lblTrecho01"
        Me.lblTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho01.TabIndex = 13
        Me.lblTrecho01.Text = "Trecho 01"
        Me.lblTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frameDadosEntrada
        '
        Me.frameDadosEntrada.Controls.Add(Me.cmboxTrecho)
        Me.frameDadosEntrada.Controls.Add(Me.Label6)
        Me.frameDadosEntrada.Controls.Add(Me.cmdConfirmar)
        Me.frameDadosEntrada.Controls.Add(Me.txtEnergiaResidualEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtProfFinalEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblProfFinalEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblEnergiaResidualEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtLarguraInicialEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtAlturaTrechoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtVazaoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblAlturaTrechoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblLarguraInicialEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblVazaoEntrada)
        Me.frameDadosEntrada.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDadosEntrada.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameDadosEntrada.Location = New System.Drawing.Point(8, 279)
        Me.frameDadosEntrada.Name = "frameDadosEntrada"
        Me.frameDadosEntrada.Size = New System.Drawing.Size(423, 276)
        Me.frameDadosEntrada.TabIndex = 2
        Me.frameDadosEntrada.TabStop = False
        Me.frameDadosEntrada.Text = "Dados de Entrada"
        '
        'cmboxTrecho
        '
        Me.cmboxTrecho.BackColor = System.Drawing.Color.White
        Me.cmboxTrecho.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboxTrecho.ForeColor = System.Drawing.Color.Black
        Me.cmboxTrecho.FormattingEnabled = True
        Me.cmboxTrecho.Location = New System.Drawing.Point(272, 28)
        Me.cmboxTrecho.Name = "cmboxTrecho"
        Me.cmboxTrecho.Size = New System.Drawing.Size(137, 27)
        Me.cmboxTrecho.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Número do Trecho"
        '
        'cmdConfirmar
        '
        Me.cmdConfirmar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfirmar.ForeColor = System.Drawing.Color.Black
        Me.cmdConfirmar.Location = New System.Drawing.Point(159, 237)
        Me.cmdConfirmar.Name = "cmdConfirmar"
        Me.cmdConfirmar.Size = New System.Drawing.Size(112, 30)
        Me.cmdConfirmar.TabIndex = 6
        Me.cmdConfirmar.Text = "Confirmar"
        Me.cmdConfirmar.UseVisualStyleBackColor = True
        '
        'txtEnergiaResidualEntrada
        '
        Me.txtEnergiaResidualEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnergiaResidualEntrada.Location = New System.Drawing.Point(272, 161)
        Me.txtEnergiaResidualEntrada.Name = "txtEnergiaResidualEntrada"
        Me.txtEnergiaResidualEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtEnergiaResidualEntrada.TabIndex = 4
        '
        'txtProfFinalEntrada
        '
        Me.txtProfFinalEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfFinalEntrada.Location = New System.Drawing.Point(272, 194)
        Me.txtProfFinalEntrada.Name = "txtProfFinalEntrada"
        Me.txtProfFinalEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtProfFinalEntrada.TabIndex = 5
        '
        'lblProfFinalEntrada
        '
        Me.lblProfFinalEntrada.AutoSize = True
        Me.lblProfFinalEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalEntrada.Location = New System.Drawing.Point(6, 203)
        Me.lblProfFinalEntrada.Name = "lblProfFinalEntrada"
        Me.lblProfFinalEntrada.Size = New System.Drawing.Size(250, 19)
        Me.lblProfFinalEntrada.TabIndex = 12
        Me.lblProfFinalEntrada.Text = "Profundidade Final do Trecho - yF (m)"
        '
        'lblEnergiaResidualEntrada
        '
        Me.lblEnergiaResidualEntrada.AutoSize = True
        Me.lblEnergiaResidualEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualEntrada.Location = New System.Drawing.Point(6, 170)
        Me.lblEnergiaResidualEntrada.Name = "lblEnergiaResidualEntrada"
        Me.lblEnergiaResidualEntrada.Size = New System.Drawing.Size(256, 19)
        Me.lblEnergiaResidualEntrada.TabIndex = 9
        Me.lblEnergiaResidualEntrada.Text = "Energia Residual do Trecho - Eres. (m)"
        '
        'txtLarguraInicialEntrada
        '
        Me.txtLarguraInicialEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraInicialEntrada.Location = New System.Drawing.Point(272, 95)
        Me.txtLarguraInicialEntrada.Name = "txtLarguraInicialEntrada"
        Me.txtLarguraInicialEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtLarguraInicialEntrada.TabIndex = 2
        '
        'txtAlturaTrechoEntrada
        '
        Me.txtAlturaTrechoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlturaTrechoEntrada.Location = New System.Drawing.Point(272, 128)
        Me.txtAlturaTrechoEntrada.Name = "txtAlturaTrechoEntrada"
        Me.txtAlturaTrechoEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtAlturaTrechoEntrada.TabIndex = 3
        '
        'txtVazaoEntrada
        '
        Me.txtVazaoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoEntrada.Location = New System.Drawing.Point(272, 62)
        Me.txtVazaoEntrada.Name = "txtVazaoEntrada"
        Me.txtVazaoEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtVazaoEntrada.TabIndex = 1
        '
        'lblAlturaTrechoEntrada
        '
        Me.lblAlturaTrechoEntrada.AutoSize = True
        Me.lblAlturaTrechoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrechoEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrechoEntrada.Location = New System.Drawing.Point(6, 137)
        Me.lblAlturaTrechoEntrada.Name = "lblAlturaTrechoEntrada"
        Me.lblAlturaTrechoEntrada.Size = New System.Drawing.Size(164, 19)
        Me.lblAlturaTrechoEntrada.TabIndex = 8
        Me.lblAlturaTrechoEntrada.Text = "Altura do Trecho - H (m)"
        '
        'lblLarguraInicialEntrada
        '
        Me.lblLarguraInicialEntrada.AutoSize = True
        Me.lblLarguraInicialEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialEntrada.Location = New System.Drawing.Point(6, 104)
        Me.lblLarguraInicialEntrada.Name = "lblLarguraInicialEntrada"
        Me.lblLarguraInicialEntrada.Size = New System.Drawing.Size(210, 19)
        Me.lblLarguraInicialEntrada.TabIndex = 5
        Me.lblLarguraInicialEntrada.Text = "Largura Inicial do Canal - B (m)"
        '
        'lblVazaoEntrada
        '
        Me.lblVazaoEntrada.AutoSize = True
        Me.lblVazaoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoEntrada.Location = New System.Drawing.Point(6, 71)
        Me.lblVazaoEntrada.Name = "lblVazaoEntrada"
        Me.lblVazaoEntrada.Size = New System.Drawing.Size(97, 19)
        Me.lblVazaoEntrada.TabIndex = 3
        Me.lblVazaoEntrada.Text = "Vazão - Q (m)"
        '
        'frameNumeroTrechos
        '
        Me.frameNumeroTrechos.Controls.Add(Me.Label3)
        Me.frameNumeroTrechos.Controls.Add(Me.Label2)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdTerminar)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdLimparTabela)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdMontar)
        Me.frameNumeroTrechos.Controls.Add(Me.txtProfInicialCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.txtLarguraFinalCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.txtNumeroTrechos)
        Me.frameNumeroTrechos.Controls.Add(Me.lblLarguraFinalCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.lblProfInicialCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.lblNumeroTrechos)
        Me.frameNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameNumeroTrechos.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameNumeroTrechos.Location = New System.Drawing.Point(8, 97)
        Me.frameNumeroTrechos.Name = "frameNumeroTrechos"
        Me.frameNumeroTrechos.Size = New System.Drawing.Size(423, 180)
        Me.frameNumeroTrechos.TabIndex = 0
        Me.frameNumeroTrechos.TabStop = False
        Me.frameNumeroTrechos.Text = "Número de Trechos"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(175, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "inicio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(177, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "final"
        '
        'cmdTerminar
        '
        Me.cmdTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar.Location = New System.Drawing.Point(272, 141)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 5
        Me.cmdTerminar.Text = "Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        '
        'cmdLimparTabela
        '
        Me.cmdLimparTabela.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimparTabela.ForeColor = System.Drawing.Color.Black
        Me.cmdLimparTabela.Location = New System.Drawing.Point(154, 141)
        Me.cmdLimparTabela.Name = "cmdLimparTabela"
        Me.cmdLimparTabela.Size = New System.Drawing.Size(112, 30)
        Me.cmdLimparTabela.TabIndex = 4
        Me.cmdLimparTabela.Text = "Limpar Tabela"
        Me.cmdLimparTabela.UseVisualStyleBackColor = True
        '
        'cmdMontar
        '
        Me.cmdMontar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMontar.ForeColor = System.Drawing.Color.Black
        Me.cmdMontar.Location = New System.Drawing.Point(36, 141)
        Me.cmdMontar.Name = "cmdMontar"
        Me.cmdMontar.Size = New System.Drawing.Size(112, 30)
        Me.cmdMontar.TabIndex = 3
        Me.cmdMontar.Text = "Montar Tabela"
        Me.cmdMontar.UseVisualStyleBackColor = True
        '
        'txtProfInicialCanal
        '
        Me.txtProfInicialCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfInicialCanal.Location = New System.Drawing.Point(272, 65)
        Me.txtProfInicialCanal.Name = "txtProfInicialCanal"
        Me.txtProfInicialCanal.Size = New System.Drawing.Size(137, 27)
        Me.txtProfInicialCanal.TabIndex = 1
        '
        'txtLarguraFinalCanal
        '
        Me.txtLarguraFinalCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraFinalCanal.Location = New System.Drawing.Point(272, 98)
        Me.txtLarguraFinalCanal.Name = "txtLarguraFinalCanal"
        Me.txtLarguraFinalCanal.Size = New System.Drawing.Size(137, 27)
        Me.txtLarguraFinalCanal.TabIndex = 2
        '
        'txtNumeroTrechos
        '
        Me.txtNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroTrechos.Location = New System.Drawing.Point(272, 32)
        Me.txtNumeroTrechos.Name = "txtNumeroTrechos"
        Me.txtNumeroTrechos.Size = New System.Drawing.Size(137, 27)
        Me.txtNumeroTrechos.TabIndex = 0
        '
        'lblLarguraFinalCanal
        '
        Me.lblLarguraFinalCanal.AutoSize = True
        Me.lblLarguraFinalCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraFinalCanal.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraFinalCanal.Location = New System.Drawing.Point(6, 107)
        Me.lblLarguraFinalCanal.Name = "lblLarguraFinalCanal"
        Me.lblLarguraFinalCanal.Size = New System.Drawing.Size(230, 19)
        Me.lblLarguraFinalCanal.TabIndex = 2
        Me.lblLarguraFinalCanal.Text = "Largura Final do Canal - B        (m)"
        '
        'lblProfInicialCanal
        '
        Me.lblProfInicialCanal.AutoSize = True
        Me.lblProfInicialCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfInicialCanal.ForeColor = System.Drawing.Color.Black
        Me.lblProfInicialCanal.Location = New System.Drawing.Point(6, 74)
        Me.lblProfInicialCanal.Name = "lblProfInicialCanal"
        Me.lblProfInicialCanal.Size = New System.Drawing.Size(231, 19)
        Me.lblProfInicialCanal.TabIndex = 1
        Me.lblProfInicialCanal.Text = "Prof. Entrada do Canal - y         (m)"
        '
        'lblNumeroTrechos
        '
        Me.lblNumeroTrechos.AutoSize = True
        Me.lblNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechos.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroTrechos.Location = New System.Drawing.Point(6, 41)
        Me.lblNumeroTrechos.Name = "lblNumeroTrechos"
        Me.lblNumeroTrechos.Size = New System.Drawing.Size(134, 19)
        Me.lblNumeroTrechos.TabIndex = 0
        Me.lblNumeroTrechos.Text = "Número de Trechos"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.frameResultados2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(969, 574)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Resultados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdTerminar2)
        Me.GroupBox2.Controls.Add(Me.cmdRelatorio)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(513, 449)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(439, 106)
        Me.GroupBox2.TabIndex = 272
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdTerminar2
        '
        Me.cmdTerminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar2.Location = New System.Drawing.Point(241, 45)
        Me.cmdTerminar2.Name = "cmdTerminar2"
        Me.cmdTerminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2.TabIndex = 271
        Me.cmdTerminar2.Text = "Terminar"
        Me.cmdTerminar2.UseVisualStyleBackColor = True
        '
        'cmdRelatorio
        '
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.Color.Black
        Me.cmdRelatorio.Location = New System.Drawing.Point(95, 45)
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdRelatorio.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio.TabIndex = 174
        Me.cmdRelatorio.Text = "Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        '
        'frameResultados2
        '
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga03)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga01)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho03)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal03)
        Me.frameResultados2.Controls.Add(Me.lblPerdaCargaTabela)
        Me.frameResultados2.Controls.Add(Me.lblEnergiaTotalTabela)
        Me.frameResultados2.Controls.Add(Me.lblNumeroTrechosTabela2)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal01)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho01)
        Me.frameResultados2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameResultados2.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameResultados2.Location = New System.Drawing.Point(8, 0)
        Me.frameResultados2.Name = "frameResultados2"
        Me.frameResultados2.Size = New System.Drawing.Size(499, 556)
        Me.frameResultados2.TabIndex = 2
        Me.frameResultados2.TabStop = False
        Me.frameResultados2.Text = "Resultados por Trecho"
        '
        'lblResultadoPerdaCarga20
        '
        Me.lblResultadoPerdaCarga20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga20.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga20.Location = New System.Drawing.Point(292, 502)
        Me.lblResultadoPerdaCarga20.Name = "lblResultadoPerdaCarga20"
        Me.lblResultadoPerdaCarga20.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga20.TabIndex = 270
        Me.lblResultadoPerdaCarga20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga19
        '
        Me.lblResultadoPerdaCarga19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga19.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga19.Location = New System.Drawing.Point(292, 479)
        Me.lblResultadoPerdaCarga19.Name = "lblResultadoPerdaCarga19"
        Me.lblResultadoPerdaCarga19.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga19.TabIndex = 269
        Me.lblResultadoPerdaCarga19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga18
        '
        Me.lblResultadoPerdaCarga18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga18.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga18.Location = New System.Drawing.Point(292, 456)
        Me.lblResultadoPerdaCarga18.Name = "lblResultadoPerdaCarga18"
        Me.lblResultadoPerdaCarga18.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga18.TabIndex = 268
        Me.lblResultadoPerdaCarga18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga15
        '
        Me.lblResultadoPerdaCarga15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga15.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga15.Location = New System.Drawing.Point(292, 387)
        Me.lblResultadoPerdaCarga15.Name = "lblResultadoPerdaCarga15"
        Me.lblResultadoPerdaCarga15.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga15.TabIndex = 267
        Me.lblResultadoPerdaCarga15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga14
        '
        Me.lblResultadoPerdaCarga14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga14.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga14.Location = New System.Drawing.Point(292, 364)
        Me.lblResultadoPerdaCarga14.Name = "lblResultadoPerdaCarga14"
        Me.lblResultadoPerdaCarga14.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga14.TabIndex = 266
        Me.lblResultadoPerdaCarga14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga13
        '
        Me.lblResultadoPerdaCarga13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga13.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga13.Location = New System.Drawing.Point(292, 341)
        Me.lblResultadoPerdaCarga13.Name = "lblResultadoPerdaCarga13"
        Me.lblResultadoPerdaCarga13.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga13.TabIndex = 265
        Me.lblResultadoPerdaCarga13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga17
        '
        Me.lblResultadoPerdaCarga17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga17.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga17.Location = New System.Drawing.Point(292, 433)
        Me.lblResultadoPerdaCarga17.Name = "lblResultadoPerdaCarga17"
        Me.lblResultadoPerdaCarga17.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga17.TabIndex = 264
        Me.lblResultadoPerdaCarga17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga16
        '
        Me.lblResultadoPerdaCarga16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga16.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga16.Location = New System.Drawing.Point(292, 410)
        Me.lblResultadoPerdaCarga16.Name = "lblResultadoPerdaCarga16"
        Me.lblResultadoPerdaCarga16.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga16.TabIndex = 263
        Me.lblResultadoPerdaCarga16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga12
        '
        Me.lblResultadoPerdaCarga12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga12.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga12.Location = New System.Drawing.Point(292, 318)
        Me.lblResultadoPerdaCarga12.Name = "lblResultadoPerdaCarga12"
        Me.lblResultadoPerdaCarga12.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga12.TabIndex = 262
        Me.lblResultadoPerdaCarga12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga11
        '
        Me.lblResultadoPerdaCarga11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga11.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga11.Location = New System.Drawing.Point(292, 295)
        Me.lblResultadoPerdaCarga11.Name = "lblResultadoPerdaCarga11"
        Me.lblResultadoPerdaCarga11.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga11.TabIndex = 261
        Me.lblResultadoPerdaCarga11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho20
        '
        Me.lblResultadoTrecho20.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho20.Location = New System.Drawing.Point(62, 502)
        Me.lblResultadoTrecho20.Name = "lblResultadoTrecho20"
        Me.lblResultadoTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho20.TabIndex = 260
        Me.lblResultadoTrecho20.Text = "Trecho 20"
        Me.lblResultadoTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho19
        '
        Me.lblResultadoTrecho19.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho19.Location = New System.Drawing.Point(62, 479)
        Me.lblResultadoTrecho19.Name = "lblResultadoTrecho19"
        Me.lblResultadoTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho19.TabIndex = 259
        Me.lblResultadoTrecho19.Text = "Trecho 19"
        Me.lblResultadoTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho18
        '
        Me.lblResultadoTrecho18.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho18.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho18.Location = New System.Drawing.Point(62, 456)
        Me.lblResultadoTrecho18.Name = "lblResultadoTrecho18"
        Me.lblResultadoTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho18.TabIndex = 258
        Me.lblResultadoTrecho18.Text = "Trecho 18"
        Me.lblResultadoTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho17
        '
        Me.lblResultadoTrecho17.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho17.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho17.Location = New System.Drawing.Point(62, 433)
        Me.lblResultadoTrecho17.Name = "lblResultadoTrecho17"
        Me.lblResultadoTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho17.TabIndex = 257
        Me.lblResultadoTrecho17.Text = "Trecho 17"
        Me.lblResultadoTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho16
        '
        Me.lblResultadoTrecho16.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho16.Location = New System.Drawing.Point(62, 410)
        Me.lblResultadoTrecho16.Name = "lblResultadoTrecho16"
        Me.lblResultadoTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho16.TabIndex = 256
        Me.lblResultadoTrecho16.Text = "Trecho 16"
        Me.lblResultadoTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho15
        '
        Me.lblResultadoTrecho15.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho15.Location = New System.Drawing.Point(62, 387)
        Me.lblResultadoTrecho15.Name = "lblResultadoTrecho15"
        Me.lblResultadoTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho15.TabIndex = 255
        Me.lblResultadoTrecho15.Text = "Trecho 15"
        Me.lblResultadoTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho14
        '
        Me.lblResultadoTrecho14.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho14.Location = New System.Drawing.Point(62, 364)
        Me.lblResultadoTrecho14.Name = "lblResultadoTrecho14"
        Me.lblResultadoTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho14.TabIndex = 254
        Me.lblResultadoTrecho14.Text = "Trecho 14"
        Me.lblResultadoTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho13
        '
        Me.lblResultadoTrecho13.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho13.Location = New System.Drawing.Point(62, 341)
        Me.lblResultadoTrecho13.Name = "lblResultadoTrecho13"
        Me.lblResultadoTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho13.TabIndex = 253
        Me.lblResultadoTrecho13.Text = "Trecho 13"
        Me.lblResultadoTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal20
        '
        Me.lblResultadoEnergiaTotal20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal20.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal20.Location = New System.Drawing.Point(146, 502)
        Me.lblResultadoEnergiaTotal20.Name = "lblResultadoEnergiaTotal20"
        Me.lblResultadoEnergiaTotal20.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal20.TabIndex = 252
        Me.lblResultadoEnergiaTotal20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal19
        '
        Me.lblResultadoEnergiaTotal19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal19.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal19.Location = New System.Drawing.Point(146, 479)
        Me.lblResultadoEnergiaTotal19.Name = "lblResultadoEnergiaTotal19"
        Me.lblResultadoEnergiaTotal19.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal19.TabIndex = 251
        Me.lblResultadoEnergiaTotal19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal18
        '
        Me.lblResultadoEnergiaTotal18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal18.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal18.Location = New System.Drawing.Point(146, 456)
        Me.lblResultadoEnergiaTotal18.Name = "lblResultadoEnergiaTotal18"
        Me.lblResultadoEnergiaTotal18.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal18.TabIndex = 250
        Me.lblResultadoEnergiaTotal18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal15
        '
        Me.lblResultadoEnergiaTotal15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal15.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal15.Location = New System.Drawing.Point(146, 387)
        Me.lblResultadoEnergiaTotal15.Name = "lblResultadoEnergiaTotal15"
        Me.lblResultadoEnergiaTotal15.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal15.TabIndex = 249
        Me.lblResultadoEnergiaTotal15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal14
        '
        Me.lblResultadoEnergiaTotal14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal14.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal14.Location = New System.Drawing.Point(146, 364)
        Me.lblResultadoEnergiaTotal14.Name = "lblResultadoEnergiaTotal14"
        Me.lblResultadoEnergiaTotal14.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal14.TabIndex = 248
        Me.lblResultadoEnergiaTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal13
        '
        Me.lblResultadoEnergiaTotal13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal13.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal13.Location = New System.Drawing.Point(146, 341)
        Me.lblResultadoEnergiaTotal13.Name = "lblResultadoEnergiaTotal13"
        Me.lblResultadoEnergiaTotal13.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal13.TabIndex = 247
        Me.lblResultadoEnergiaTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal17
        '
        Me.lblResultadoEnergiaTotal17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal17.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal17.Location = New System.Drawing.Point(146, 433)
        Me.lblResultadoEnergiaTotal17.Name = "lblResultadoEnergiaTotal17"
        Me.lblResultadoEnergiaTotal17.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal17.TabIndex = 246
        Me.lblResultadoEnergiaTotal17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal16
        '
        Me.lblResultadoEnergiaTotal16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal16.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal16.Location = New System.Drawing.Point(146, 410)
        Me.lblResultadoEnergiaTotal16.Name = "lblResultadoEnergiaTotal16"
        Me.lblResultadoEnergiaTotal16.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal16.TabIndex = 245
        Me.lblResultadoEnergiaTotal16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho12
        '
        Me.lblResultadoTrecho12.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho12.Location = New System.Drawing.Point(62, 318)
        Me.lblResultadoTrecho12.Name = "lblResultadoTrecho12"
    End Sub

End Class
