Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCoefManningBueiros
#Region "Código gerado pelo Windows Form Designer "
	Inherits System.Windows.Forms.Form
	
	'Esse formulário substitui Dispose para limpar a lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Requerido pelo Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdsr_TM_Inserir As System.Windows.Forms.Button
	Public WithEvents lblManning_bueiro_1 As System.Windows.Forms.Label
	Public WithEvents lblManning_bueiro_11 As System.Windows.Forms.Label
	Public WithEvents cboManning_bueiro As System.Windows.Forms.ComboBox
	Public WithEvents fraManning_bueiro_1 As System.Windows.Forms.GroupBox
	'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
	'Pode ser modificado usando o Windows Form Designer.
	'Não o modifique usando o editor de códigos.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCoefManningBueiros))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdsr_TM_Inserir = New System.Windows.Forms.Button
		Me.lblManning_bueiro_1 = New System.Windows.Forms.Label
		Me.lblManning_bueiro_11 = New System.Windows.Forms.Label
		Me.fraManning_bueiro_1 = New System.Windows.Forms.GroupBox
		Me.cboManning_bueiro = New System.Windows.Forms.ComboBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.fraManning_bueiro_1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdsr_TM_Inserir.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdsr_TM_Inserir.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdsr_TM_Inserir.Enabled = False
		Me.cmdsr_TM_Inserir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdsr_TM_Inserir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdsr_TM_Inserir.Location = New System.Drawing.Point(8, 22)
		Me.cmdsr_TM_Inserir.Name = "cmdsr_TM_Inserir"
		Me.cmdsr_TM_Inserir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdsr_TM_Inserir.Size = New System.Drawing.Size(112, 30)
		Me.cmdsr_TM_Inserir.TabIndex = 1
		Me.cmdsr_TM_Inserir.Text = "&Inserir"
		Me.cmdsr_TM_Inserir.UseVisualStyleBackColor = True
		Me.lblManning_bueiro_1.AutoSize = True
		Me.lblManning_bueiro_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblManning_bueiro_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblManning_bueiro_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblManning_bueiro_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblManning_bueiro_1.Location = New System.Drawing.Point(16, 30)
		Me.lblManning_bueiro_1.Name = "lblManning_bueiro_1"
		Me.lblManning_bueiro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblManning_bueiro_1.Size = New System.Drawing.Size(89, 19)
		Me.lblManning_bueiro_1.TabIndex = 4
		Me.lblManning_bueiro_1.Text = "Rugosidade:"
		Me.lblManning_bueiro_11.BackColor = System.Drawing.Color.Gainsboro
		Me.lblManning_bueiro_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblManning_bueiro_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblManning_bueiro_11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblManning_bueiro_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblManning_bueiro_11.Location = New System.Drawing.Point(114, 25)
		Me.lblManning_bueiro_11.Name = "lblManning_bueiro_11"
		Me.lblManning_bueiro_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblManning_bueiro_11.Size = New System.Drawing.Size(78, 25)
		Me.lblManning_bueiro_11.TabIndex = 2
		Me.fraManning_bueiro_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fraManning_bueiro_1.Controls.Add(Me.cboManning_bueiro)
		Me.fraManning_bueiro_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraManning_bueiro_1.ForeColor = System.Drawing.Color.MediumBlue
		Me.fraManning_bueiro_1.Location = New System.Drawing.Point(12, 12)
		Me.fraManning_bueiro_1.Name = "fraManning_bueiro_1"
		Me.fraManning_bueiro_1.Padding = New System.Windows.Forms.Padding(0)
		Me.fraManning_bueiro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraManning_bueiro_1.Size = New System.Drawing.Size(342, 65)
		Me.fraManning_bueiro_1.TabIndex = 0
		Me.fraManning_bueiro_1.TabStop = False
		Me.fraManning_bueiro_1.Text = "Revestimento:"
		Me.cboManning_bueiro.BackColor = System.Drawing.SystemColors.Window
		Me.cboManning_bueiro.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboManning_bueiro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboManning_bueiro.Enabled = False
		Me.cboManning_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboManning_bueiro.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboManning_bueiro.Location = New System.Drawing.Point(9, 26)
		Me.cboManning_bueiro.Name = "cboManning_bueiro"
		Me.cboManning_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboManning_bueiro.Size = New System.Drawing.Size(325, 21)
		Me.cboManning_bueiro.TabIndex = 3
		Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GroupBox1.Controls.Add(Me.lblManning_bueiro_1)
		Me.GroupBox1.Controls.Add(Me.lblManning_bueiro_11)
		Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox1.Location = New System.Drawing.Point(12, 83)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(208, 67)
		Me.GroupBox1.TabIndex = 6
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Valor"
		Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GroupBox2.Controls.Add(Me.cmdsr_TM_Inserir)
		Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox2.Location = New System.Drawing.Point(226, 83)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(128, 67)
		Me.GroupBox2.TabIndex = 7
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Comando"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ClientSize = New System.Drawing.Size(366, 162)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.fraManning_bueiro_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximizeBox = False
		Me.Name = "frmCoefManningBueiros"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Coeficiente de Manning - Bueiros"
		Me.fraManning_bueiro_1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
#End Region 
End Class
