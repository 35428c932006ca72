<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCanaisEnrocamentoNAOUTILIZADO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCanaisEnrocamentoNAOUTILIZADO))
        Me.frameEntradaDados = New System.Windows.Forms.GroupBox()
        Me.cmdCu = New System.Windows.Forms.Button()
        Me.lblCu = New System.Windows.Forms.Label()
        Me.txtCu = New System.Windows.Forms.TextBox()
        Me.frameIntensidadeTurbulencia = New System.Windows.Forms.GroupBox()
        Me.lblITAdotado = New System.Windows.Forms.Label()
        Me.txtIntensidadeTurbulencia = New System.Windows.Forms.TextBox()
        Me.lblIntensidadeTurbulenciaAdotada = New System.Windows.Forms.Label()
        Me.cboxIT = New System.Windows.Forms.ComboBox()
        Me.lblIntensidadeTurbulencia = New System.Windows.Forms.Label()
        Me.cmdDensidade = New System.Windows.Forms.Button()
        Me.cmdFatorCorrecao = New System.Windows.Forms.Button()
        Me.txtFatorCorrecao = New System.Windows.Forms.TextBox()
        Me.lblFatorCorrecao = New System.Windows.Forms.Label()
        Me.txtDensidadeMedia = New System.Windows.Forms.TextBox()
        Me.lblDensidadeMedia = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.txtBaseMenor = New System.Windows.Forms.TextBox()
        Me.txtInclinacaoLateral = New System.Windows.Forms.TextBox()
        Me.txtDeclividade = New System.Windows.Forms.TextBox()
        Me.txtVazaoProjeto = New System.Windows.Forms.TextBox()
        Me.lblVelocidadeMontante = New System.Windows.Forms.Label()
        Me.lblNivelAguaJusante = New System.Windows.Forms.Label()
        Me.lblBaseMenor = New System.Windows.Forms.Label()
        Me.lblVazaoProjeto = New System.Windows.Forms.Label()
        Me.frameEntradaDados.SuspendLayout()
        Me.frameIntensidadeTurbulencia.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameEntradaDados
        '
        Me.frameEntradaDados.Controls.Add(Me.cmdCu)
        Me.frameEntradaDados.Controls.Add(Me.lblCu)
        Me.frameEntradaDados.Controls.Add(Me.txtCu)
        Me.frameEntradaDados.Controls.Add(Me.frameIntensidadeTurbulencia)
        Me.frameEntradaDados.Controls.Add(Me.cmdDensidade)
        Me.frameEntradaDados.Controls.Add(Me.cmdFatorCorrecao)
        Me.frameEntradaDados.Controls.Add(Me.txtFatorCorrecao)
        Me.frameEntradaDados.Controls.Add(Me.lblFatorCorrecao)
        Me.frameEntradaDados.Controls.Add(Me.txtDensidadeMedia)
        Me.frameEntradaDados.Controls.Add(Me.lblDensidadeMedia)
        Me.frameEntradaDados.Controls.Add(Me.ProgressBar1)
        Me.frameEntradaDados.Controls.Add(Me.cmdOk)
        Me.frameEntradaDados.Controls.Add(Me.cmdCancelar)
        Me.frameEntradaDados.Controls.Add(Me.cmdCalcular)
        Me.frameEntradaDados.Controls.Add(Me.txtBaseMenor)
        Me.frameEntradaDados.Controls.Add(Me.txtInclinacaoLateral)
        Me.frameEntradaDados.Controls.Add(Me.txtDeclividade)
        Me.frameEntradaDados.Controls.Add(Me.txtVazaoProjeto)
        Me.frameEntradaDados.Controls.Add(Me.lblVelocidadeMontante)
        Me.frameEntradaDados.Controls.Add(Me.lblNivelAguaJusante)
        Me.frameEntradaDados.Controls.Add(Me.lblBaseMenor)
        Me.frameEntradaDados.Controls.Add(Me.lblVazaoProjeto)
        Me.frameEntradaDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEntradaDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEntradaDados.Location = New System.Drawing.Point(12, 12)
        Me.frameEntradaDados.Name = "frameEntradaDados"
        Me.frameEntradaDados.Size = New System.Drawing.Size(548, 426)
        Me.frameEntradaDados.TabIndex = 3
        Me.frameEntradaDados.TabStop = False
        Me.frameEntradaDados.Text = "Dados Necessários"
        '
        'cmdCu
        '
        Me.cmdCu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCu.Enabled = False
        Me.cmdCu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCu.Image = CType(resources.GetObject("cmdCu.Image"), System.Drawing.Image)
        Me.cmdCu.Location = New System.Drawing.Point(488, 144)
        Me.cmdCu.Name = "cmdCu"
        Me.cmdCu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCu.Size = New System.Drawing.Size(24, 25)
        Me.cmdCu.TabIndex = 29
        Me.cmdCu.UseVisualStyleBackColor = False
        '
        'lblCu
        '
        Me.lblCu.AutoSize = True
        Me.lblCu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCu.ForeColor = System.Drawing.Color.Black
        Me.lblCu.Location = New System.Drawing.Point(33, 150)
        Me.lblCu.Name = "lblCu"
        Me.lblCu.Size = New System.Drawing.Size(26, 19)
        Me.lblCu.TabIndex = 28
        Me.lblCu.Text = "Cu"
        '
        'txtCu
        '
        Me.txtCu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCu.Location = New System.Drawing.Point(353, 142)
        Me.txtCu.Name = "txtCu"
        Me.txtCu.Size = New System.Drawing.Size(129, 27)
        Me.txtCu.TabIndex = 5
        '
        'frameIntensidadeTurbulencia
        '
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblITAdotado)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.txtIntensidadeTurbulencia)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblIntensidadeTurbulenciaAdotada)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.cboxIT)
        Me.frameIntensidadeTurbulencia.Controls.Add(Me.lblIntensidadeTurbulencia)
        Me.frameIntensidadeTurbulencia.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameIntensidadeTurbulencia.Location = New System.Drawing.Point(6, 240)
        Me.frameIntensidadeTurbulencia.Name = "frameIntensidadeTurbulencia"
        Me.frameIntensidadeTurbulencia.Size = New System.Drawing.Size(536, 76)
        Me.frameIntensidadeTurbulencia.TabIndex = 26
        Me.frameIntensidadeTurbulencia.TabStop = False
        Me.frameIntensidadeTurbulencia.Text = "Intensidade de Turbulência"
        '
        'lblITAdotado
        '
        Me.lblITAdotado.AutoSize = True
        Me.lblITAdotado.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITAdotado.ForeColor = System.Drawing.Color.Black
        Me.lblITAdotado.Location = New System.Drawing.Point(421, 17)
        Me.lblITAdotado.Name = "lblITAdotado"
        Me.lblITAdotado.Size = New System.Drawing.Size(79, 19)
        Me.lblITAdotado.TabIndex = 55
        Me.lblITAdotado.Text = "IT Adotado"
        '
        'txtIntensidadeTurbulencia
        '
        Me.txtIntensidadeTurbulencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntensidadeTurbulencia.Location = New System.Drawing.Point(424, 36)
        Me.txtIntensidadeTurbulencia.Name = "txtIntensidadeTurbulencia"
        Me.txtIntensidadeTurbulencia.Size = New System.Drawing.Size(106, 27)
        Me.txtIntensidadeTurbulencia.TabIndex = 8
        '
        'lblIntensidadeTurbulenciaAdotada
        '
        Me.lblIntensidadeTurbulenciaAdotada.BackColor = System.Drawing.Color.Gainsboro
        Me.lblIntensidadeTurbulenciaAdotada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntensidadeTurbulenciaAdotada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensidadeTurbulenciaAdotada.ForeColor = System.Drawing.Color.Black
        Me.lblIntensidadeTurbulenciaAdotada.Location = New System.Drawing.Point(319, 37)
        Me.lblIntensidadeTurbulenciaAdotada.Name = "lblIntensidadeTurbulenciaAdotada"
        Me.lblIntensidadeTurbulenciaAdotada.Size = New System.Drawing.Size(99, 26)
        Me.lblIntensidadeTurbulenciaAdotada.TabIndex = 53
        Me.lblIntensidadeTurbulenciaAdotada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboxIT
        '
        Me.cboxIT.BackColor = System.Drawing.Color.White
        Me.cboxIT.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxIT.ForeColor = System.Drawing.Color.Black
        Me.cboxIT.FormattingEnabled = True
        Me.cboxIT.Location = New System.Drawing.Point(33, 37)
        Me.cboxIT.Name = "cboxIT"
        Me.cboxIT.Size = New System.Drawing.Size(280, 26)
        Me.cboxIT.TabIndex = 24
        '
        'lblIntensidadeTurbulencia
        '
        Me.lblIntensidadeTurbulencia.AutoSize = True
        Me.lblIntensidadeTurbulencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensidadeTurbulencia.ForeColor = System.Drawing.Color.Black
        Me.lblIntensidadeTurbulencia.Location = New System.Drawing.Point(6, 44)
        Me.lblIntensidadeTurbulencia.Name = "lblIntensidadeTurbulencia"
        Me.lblIntensidadeTurbulencia.Size = New System.Drawing.Size(21, 19)
        Me.lblIntensidadeTurbulencia.TabIndex = 25
        Me.lblIntensidadeTurbulencia.Text = "IT"
        '
        'cmdDensidade
        '
        Me.cmdDensidade.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdDensidade.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDensidade.Enabled = False
        Me.cmdDensidade.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDensidade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDensidade.Image = CType(resources.GetObject("cmdDensidade.Image"), System.Drawing.Image)
        Me.cmdDensidade.Location = New System.Drawing.Point(488, 175)
        Me.cmdDensidade.Name = "cmdDensidade"
        Me.cmdDensidade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDensidade.Size = New System.Drawing.Size(24, 25)
        Me.cmdDensidade.TabIndex = 23
        Me.cmdDensidade.UseVisualStyleBackColor = False
        '
        'cmdFatorCorrecao
        '
        Me.cmdFatorCorrecao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdFatorCorrecao.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFatorCorrecao.Enabled = False
        Me.cmdFatorCorrecao.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFatorCorrecao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFatorCorrecao.Image = CType(resources.GetObject("cmdFatorCorrecao.Image"), System.Drawing.Image)
        Me.cmdFatorCorrecao.Location = New System.Drawing.Point(488, 206)
        Me.cmdFatorCorrecao.Name = "cmdFatorCorrecao"
        Me.cmdFatorCorrecao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFatorCorrecao.Size = New System.Drawing.Size(24, 25)
        Me.cmdFatorCorrecao.TabIndex = 22
        Me.cmdFatorCorrecao.UseVisualStyleBackColor = False
        '
        'txtFatorCorrecao
        '
        Me.txtFatorCorrecao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFatorCorrecao.Location = New System.Drawing.Point(353, 204)
        Me.txtFatorCorrecao.Name = "txtFatorCorrecao"
        Me.txtFatorCorrecao.Size = New System.Drawing.Size(129, 27)
        Me.txtFatorCorrecao.TabIndex = 7
        '
        'lblFatorCorrecao
        '
        Me.lblFatorCorrecao.AutoSize = True
        Me.lblFatorCorrecao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFatorCorrecao.ForeColor = System.Drawing.Color.Black
        Me.lblFatorCorrecao.Location = New System.Drawing.Point(33, 212)
        Me.lblFatorCorrecao.Name = "lblFatorCorrecao"
        Me.lblFatorCorrecao.Size = New System.Drawing.Size(249, 19)
        Me.lblFatorCorrecao.TabIndex = 20
        Me.lblFatorCorrecao.Text = "Fator de Correção Granulométrica - K"
        '
        'txtDensidadeMedia
        '
        Me.txtDensidadeMedia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDensidadeMedia.Location = New System.Drawing.Point(353, 173)
        Me.txtDensidadeMedia.Name = "txtDensidadeMedia"
        Me.txtDensidadeMedia.Size = New System.Drawing.Size(129, 27)
        Me.txtDensidadeMedia.TabIndex = 6
        '
        'lblDensidadeMedia
        '
        Me.lblDensidadeMedia.AutoSize = True
        Me.lblDensidadeMedia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensidadeMedia.ForeColor = System.Drawing.Color.Black
        Me.lblDensidadeMedia.Location = New System.Drawing.Point(33, 181)
        Me.lblDensidadeMedia.Name = "lblDensidadeMedia"
        Me.lblDensidadeMedia.Size = New System.Drawing.Size(222, 19)
        Me.lblDensidadeMedia.TabIndex = 18
        Me.lblDensidadeMedia.Text = "Densidade Média das Pedras - S "
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(159, 363)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 17
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(234, 392)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 10
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'cmdCancelar
        '
        Me.cmdCancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Location = New System.Drawing.Point(277, 327)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.TabIndex = 11
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = False
        '
        'cmdCalcular
        '
        Me.cmdCalcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular.Location = New System.Drawing.Point(159, 327)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 9
        Me.cmdCalcular.Text = "C&alcular"
        Me.cmdCalcular.UseVisualStyleBackColor = False
        '
        'txtBaseMenor
        '
        Me.txtBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseMenor.Location = New System.Drawing.Point(353, 49)
        Me.txtBaseMenor.Name = "txtBaseMenor"
        Me.txtBaseMenor.Size = New System.Drawing.Size(129, 27)
        Me.txtBaseMenor.TabIndex = 2
        '
        'txtInclinacaoLateral
        '
        Me.txtInclinacaoLateral.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInclinacaoLateral.Location = New System.Drawing.Point(353, 80)
        Me.txtInclinacaoLateral.Name = "txtInclinacaoLateral"
        Me.txtInclinacaoLateral.Size = New System.Drawing.Size(129, 27)
        Me.txtInclinacaoLateral.TabIndex = 3
        '
        'txtDeclividade
        '
        Me.txtDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeclividade.Location = New System.Drawing.Point(353, 111)
        Me.txtDeclividade.Name = "txtDeclividade"
        Me.txtDeclividade.Size = New System.Drawing.Size(129, 27)
        Me.txtDeclividade.TabIndex = 4
        '
        'txtVazaoProjeto
        '
        Me.txtVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoProjeto.Location = New System.Drawing.Point(353, 18)
        Me.txtVazaoProjeto.Name = "txtVazaoProjeto"
        Me.txtVazaoProjeto.Size = New System.Drawing.Size(129, 27)
        Me.txtVazaoProjeto.TabIndex = 0
        '
        'lblVelocidadeMontante
        '
        Me.lblVelocidadeMontante.AutoSize = True
        Me.lblVelocidadeMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeMontante.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeMontante.Location = New System.Drawing.Point(33, 119)
        Me.lblVelocidadeMontante.Name = "lblVelocidadeMontante"
        Me.lblVelocidadeMontante.Size = New System.Drawing.Size(146, 19)
        Me.lblVelocidadeMontante.TabIndex = 4
        Me.lblVelocidadeMontante.Text = "Declividade - I (m/m)"
        '
        'lblNivelAguaJusante
        '
        Me.lblNivelAguaJusante.AutoSize = True
        Me.lblNivelAguaJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNivelAguaJusante.ForeColor = System.Drawing.Color.Black
        Me.lblNivelAguaJusante.Location = New System.Drawing.Point(33, 88)
        Me.lblNivelAguaJusante.Name = "lblNivelAguaJusante"
        Me.lblNivelAguaJusante.Size = New System.Drawing.Size(180, 19)
        Me.lblNivelAguaJusante.TabIndex = 3
        Me.lblNivelAguaJusante.Text = "Inclinação Lateral - Z (h/v)"
        '
        'lblBaseMenor
        '
        Me.lblBaseMenor.AutoSize = True
        Me.lblBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseMenor.ForeColor = System.Drawing.Color.Black
        Me.lblBaseMenor.Location = New System.Drawing.Point(33, 57)
        Me.lblBaseMenor.Name = "lblBaseMenor"
        Me.lblBaseMenor.Size = New System.Drawing.Size(134, 19)
        Me.lblBaseMenor.TabIndex = 2
        Me.lblBaseMenor.Text = "Base Menor - b (m)"
        '
        'lblVazaoProjeto
        '
        Me.lblVazaoProjeto.AutoSize = True
        Me.lblVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoProjeto.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoProjeto.Location = New System.Drawing.Point(33, 26)
        Me.lblVazaoProjeto.Name = "lblVazaoProjeto"
        Me.lblVazaoProjeto.Size = New System.Drawing.Size(194, 19)
        Me.lblVazaoProjeto.TabIndex = 0
        Me.lblVazaoProjeto.Text = "Vazão de Projeto - Qp (m³/s)"
        '
        'frmCanaisEnrocamentoNAOUTILIZADO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 455)
        Me.Controls.Add(Me.frameEntradaDados)
        Me.Name = "frmCanaisEnrocamentoNAOUTILIZADO"
        Me.Text = "frmCanaisEnrocamentoNAOUTILIZADO"
        Me.frameEntradaDados.ResumeLayout(False)
        Me.frameEntradaDados.PerformLayout()
        Me.frameIntensidadeTurbulencia.ResumeLayout(False)
        Me.frameIntensidadeTurbulencia.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameEntradaDados As System.Windows.Forms.GroupBox
    Public WithEvents cmdCu As System.Windows.Forms.Button
    Friend WithEvents lblCu As System.Windows.Forms.Label
    Friend WithEvents txtCu As System.Windows.Forms.TextBox
    Friend WithEvents frameIntensidadeTurbulencia As System.Windows.Forms.GroupBox
    Friend WithEvents lblITAdotado As System.Windows.Forms.Label
    Friend WithEvents txtIntensidadeTurbulencia As System.Windows.Forms.TextBox
    Friend WithEvents lblIntensidadeTurbulenciaAdotada As System.Windows.Forms.Label
    Friend WithEvents cboxIT As System.Windows.Forms.ComboBox
    Friend WithEvents lblIntensidadeTurbulencia As System.Windows.Forms.Label
    Public WithEvents cmdDensidade As System.Windows.Forms.Button
    Public WithEvents cmdFatorCorrecao As System.Windows.Forms.Button
    Friend WithEvents txtFatorCorrecao As System.Windows.Forms.TextBox
    Friend WithEvents lblFatorCorrecao As System.Windows.Forms.Label
    Friend WithEvents txtDensidadeMedia As System.Windows.Forms.TextBox
    Friend WithEvents lblDensidadeMedia As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cmdCancelar As System.Windows.Forms.Button
    Public WithEvents cmdCalcular As System.Windows.Forms.Button
    Friend WithEvents txtBaseMenor As System.Windows.Forms.TextBox
    Friend WithEvents txtInclinacaoLateral As System.Windows.Forms.TextBox
    Friend WithEvents txtDeclividade As System.Windows.Forms.TextBox
    Friend WithEvents txtVazaoProjeto As System.Windows.Forms.TextBox
    Friend WithEvents lblVelocidadeMontante As System.Windows.Forms.Label
    Friend WithEvents lblNivelAguaJusante As System.Windows.Forms.Label
    Friend WithEvents lblBaseMenor As System.Windows.Forms.Label
    Friend WithEvents lblVazaoProjeto As System.Windows.Forms.Label
End Class
