<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSingularidades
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
        Me.frameSing = New System.Windows.Forms.GroupBox()
        Me.optConfluencias = New System.Windows.Forms.RadioButton()
        Me.optCurvas = New System.Windows.Forms.RadioButton()
        Me.optTransicoes = New System.Windows.Forms.RadioButton()
        Me.frameFinal = New System.Windows.Forms.GroupBox()
        Me.cmdSair = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.frameSing.SuspendLayout()
        Me.frameFinal.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameSing
        '
        Me.frameSing.Controls.Add(Me.optConfluencias)
        Me.frameSing.Controls.Add(Me.optCurvas)
        Me.frameSing.Controls.Add(Me.optTransicoes)
        Me.frameSing.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSing.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSing.Location = New System.Drawing.Point(12, 12)
        Me.frameSing.Name = "frameSing"
        Me.frameSing.Size = New System.Drawing.Size(507, 114)
        Me.frameSing.TabIndex = 1
        Me.frameSing.TabStop = False
        Me.frameSing.Text = "Singularidades"
        '
        'optConfluencias
        '
        Me.optConfluencias.AutoSize = True
        Me.optConfluencias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optConfluencias.ForeColor = System.Drawing.Color.Black
        Me.optConfluencias.Location = New System.Drawing.Point(24, 32)
        Me.optConfluencias.Name = "optConfluencias"
        Me.optConfluencias.Size = New System.Drawing.Size(186, 23)
        Me.optConfluencias.TabIndex = 1
        Me.optConfluencias.TabStop = True
        Me.optConfluencias.Text = "Confluência de Canais"
        Me.optConfluencias.UseVisualStyleBackColor = True
        '
        'optCurvas
        '
        Me.optCurvas.AutoSize = True
        Me.optCurvas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCurvas.ForeColor = System.Drawing.Color.Black
        Me.optCurvas.Location = New System.Drawing.Point(24, 71)
        Me.optCurvas.Name = "optCurvas"
        Me.optCurvas.Size = New System.Drawing.Size(160, 23)
        Me.optCurvas.TabIndex = 2
        Me.optCurvas.TabStop = True
        Me.optCurvas.Text = "Curvas em Canais"
        Me.optCurvas.UseVisualStyleBackColor = True
        '
        'optTransicoes
        '
        Me.optTransicoes.AutoSize = True
        Me.optTransicoes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTransicoes.ForeColor = System.Drawing.Color.Black
        Me.optTransicoes.Location = New System.Drawing.Point(254, 32)
        Me.optTransicoes.Name = "optTransicoes"
        Me.optTransicoes.Size = New System.Drawing.Size(186, 23)
        Me.optTransicoes.TabIndex = 3
        Me.optTransicoes.TabStop = True
        Me.optTransicoes.Text = "Transições em Canais"
        Me.optTransicoes.UseVisualStyleBackColor = True
        '
        'frameFinal
        '
        Me.frameFinal.Controls.Add(Me.cmdSair)
        Me.frameFinal.Controls.Add(Me.cmdOk)
        Me.frameFinal.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameFinal.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameFinal.Location = New System.Drawing.Point(12, 132)
        Me.frameFinal.Name = "frameFinal"
        Me.frameFinal.Size = New System.Drawing.Size(507, 67)
        Me.frameFinal.TabIndex = 0
        Me.frameFinal.TabStop = False
        Me.frameFinal.Text = "Comando"
        '
        'cmdSair
        '
        Me.cmdSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.ForeColor = System.Drawing.Color.Black
        Me.cmdSair.Location = New System.Drawing.Point(255, 24)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(112, 30)
        Me.cmdSair.TabIndex = 2
        Me.cmdSair.Text = "Sair"
        Me.cmdSair.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(137, 24)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frmSingularidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(531, 211)
        Me.Controls.Add(Me.frameFinal)
        Me.Controls.Add(Me.frameSing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSingularidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Singularidades"
        Me.frameSing.ResumeLayout(False)
        Me.frameSing.PerformLayout()
        Me.frameFinal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameSing As System.Windows.Forms.GroupBox
    Friend WithEvents optConfluencias As System.Windows.Forms.RadioButton
    Friend WithEvents optCurvas As System.Windows.Forms.RadioButton
    Friend WithEvents optTransicoes As System.Windows.Forms.RadioButton
    Friend WithEvents frameFinal As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdSair As System.Windows.Forms.Button
End Class
