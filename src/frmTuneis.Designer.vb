<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTuneis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTuneis))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optCurvasDescarga = New System.Windows.Forms.RadioButton()
        Me.optGradVariado = New System.Windows.Forms.RadioButton()
        Me.optCritico = New System.Windows.Forms.RadioButton()
        Me.optUniforme = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optCurvasDescarga)
        Me.GroupBox1.Controls.Add(Me.optGradVariado)
        Me.GroupBox1.Controls.Add(Me.optCritico)
        Me.GroupBox1.Controls.Add(Me.optUniforme)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(414, 146)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Escoamentos Livres - Túneis"
        '
        'optCurvasDescarga
        '
        Me.optCurvasDescarga.AutoSize = True
        Me.optCurvasDescarga.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCurvasDescarga.ForeColor = System.Drawing.Color.Black
        Me.optCurvasDescarga.Location = New System.Drawing.Point(231, 97)
        Me.optCurvasDescarga.Name = "optCurvasDescarga"
        Me.optCurvasDescarga.Size = New System.Drawing.Size(156, 23)
        Me.optCurvasDescarga.TabIndex = 3
        Me.optCurvasDescarga.TabStop = True
        Me.optCurvasDescarga.Text = "Curvas de Descarga"
        Me.optCurvasDescarga.UseVisualStyleBackColor = True
        '
        'optGradVariado
        '
        Me.optGradVariado.AutoSize = True
        Me.optGradVariado.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGradVariado.ForeColor = System.Drawing.Color.Black
        Me.optGradVariado.Location = New System.Drawing.Point(231, 41)
        Me.optGradVariado.Name = "optGradVariado"
        Me.optGradVariado.Size = New System.Drawing.Size(172, 23)
        Me.optGradVariado.TabIndex = 2
        Me.optGradVariado.TabStop = True
        Me.optGradVariado.Text = "Gradualmente Variado"
        Me.optGradVariado.UseVisualStyleBackColor = True
        '
        'optCritico
        '
        Me.optCritico.AutoSize = True
        Me.optCritico.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCritico.ForeColor = System.Drawing.Color.Black
        Me.optCritico.Location = New System.Drawing.Point(17, 97)
        Me.optCritico.Name = "optCritico"
        Me.optCritico.Size = New System.Drawing.Size(69, 23)
        Me.optCritico.TabIndex = 1
        Me.optCritico.TabStop = True
        Me.optCritico.Text = "Crítico"
        Me.optCritico.UseVisualStyleBackColor = True
        '
        'optUniforme
        '
        Me.optUniforme.AutoSize = True
        Me.optUniforme.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUniforme.ForeColor = System.Drawing.Color.Black
        Me.optUniforme.Location = New System.Drawing.Point(17, 41)
        Me.optUniforme.Name = "optUniforme"
        Me.optUniforme.Size = New System.Drawing.Size(87, 23)
        Me.optUniforme.TabIndex = 0
        Me.optUniforme.TabStop = True
        Me.optUniforme.Text = "Uniforme"
        Me.optUniforme.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOk)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 164)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(414, 72)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(152, 27)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 0
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frmTuneis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(439, 247)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTuneis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamentos Livres - Túneis"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents optCurvasDescarga As System.Windows.Forms.RadioButton
    Friend WithEvents optGradVariado As System.Windows.Forms.RadioButton
    Friend WithEvents optCritico As System.Windows.Forms.RadioButton
    Friend WithEvents optUniforme As System.Windows.Forms.RadioButton
End Class
