<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscPermanenteTabCoefC
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdcs_TabCoefC_Cancelar As System.Windows.Forms.Button
	Public WithEvents cmdcs_TabCoefC_inserir As System.Windows.Forms.Button
	Public WithEvents optcs_TabCoefC_1 As System.Windows.Forms.RadioButton
	Public WithEvents lblcs_TabCoefC_1 As System.Windows.Forms.Label
	Public WithEvents fracs_TabCoefC_2 As System.Windows.Forms.GroupBox
	Public WithEvents cbocs_TabCoefC_1 As System.Windows.Forms.ComboBox
	Public WithEvents fracs_TabCoefC_1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscPermanenteTabCoefC))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdcs_TabCoefC_Cancelar = New System.Windows.Forms.Button
		Me.cmdcs_TabCoefC_inserir = New System.Windows.Forms.Button
		Me.fracs_TabCoefC_2 = New System.Windows.Forms.GroupBox
		Me.optcs_TabCoefC_1 = New System.Windows.Forms.RadioButton
		Me.lblcs_TabCoefC_1 = New System.Windows.Forms.Label
		Me.fracs_TabCoefC_1 = New System.Windows.Forms.GroupBox
		Me.cbocs_TabCoefC_1 = New System.Windows.Forms.ComboBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.fracs_TabCoefC_2.SuspendLayout()
		Me.fracs_TabCoefC_1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdcs_TabCoefC_Cancelar.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcs_TabCoefC_Cancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcs_TabCoefC_Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdcs_TabCoefC_Cancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcs_TabCoefC_Cancelar.Location = New System.Drawing.Point(154, 24)
		Me.cmdcs_TabCoefC_Cancelar.Name = "cmdcs_TabCoefC_Cancelar"
		Me.cmdcs_TabCoefC_Cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcs_TabCoefC_Cancelar.Size = New System.Drawing.Size(112, 30)
		Me.cmdcs_TabCoefC_Cancelar.TabIndex = 2
		Me.cmdcs_TabCoefC_Cancelar.Text = "&Cancelar"
		Me.cmdcs_TabCoefC_Cancelar.UseVisualStyleBackColor = True
		Me.cmdcs_TabCoefC_inserir.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcs_TabCoefC_inserir.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcs_TabCoefC_inserir.Enabled = False
		Me.cmdcs_TabCoefC_inserir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcs_TabCoefC_inserir.Location = New System.Drawing.Point(22, 24)
		Me.cmdcs_TabCoefC_inserir.Name = "cmdcs_TabCoefC_inserir"
		Me.cmdcs_TabCoefC_inserir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcs_TabCoefC_inserir.Size = New System.Drawing.Size(112, 30)
		Me.cmdcs_TabCoefC_inserir.TabIndex = 1
		Me.cmdcs_TabCoefC_inserir.Text = "&Inserir"
		Me.cmdcs_TabCoefC_inserir.UseVisualStyleBackColor = True
		Me.fracs_TabCoefC_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracs_TabCoefC_2.Controls.Add(Me.optcs_TabCoefC_1)
		Me.fracs_TabCoefC_2.Controls.Add(Me.lblcs_TabCoefC_1)
		Me.fracs_TabCoefC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracs_TabCoefC_2.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracs_TabCoefC_2.Location = New System.Drawing.Point(214, 8)
		Me.fracs_TabCoefC_2.Name = "fracs_TabCoefC_2"
		Me.fracs_TabCoefC_2.Padding = New System.Windows.Forms.Padding(0)
		Me.fracs_TabCoefC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracs_TabCoefC_2.Size = New System.Drawing.Size(86, 52)
		Me.fracs_TabCoefC_2.TabIndex = 1
		Me.fracs_TabCoefC_2.TabStop = False
		Me.fracs_TabCoefC_2.Text = "Coeficiente C"
		Me.optcs_TabCoefC_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_TabCoefC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_TabCoefC_1.Enabled = False
		Me.optcs_TabCoefC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_TabCoefC_1.Location = New System.Drawing.Point(62, 21)
		Me.optcs_TabCoefC_1.Name = "optcs_TabCoefC_1"
		Me.optcs_TabCoefC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_TabCoefC_1.Size = New System.Drawing.Size(17, 17)
		Me.optcs_TabCoefC_1.TabIndex = 4
		Me.optcs_TabCoefC_1.TabStop = True
		Me.optcs_TabCoefC_1.UseVisualStyleBackColor = False
		Me.lblcs_TabCoefC_1.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcs_TabCoefC_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcs_TabCoefC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_TabCoefC_1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_TabCoefC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_TabCoefC_1.Location = New System.Drawing.Point(6, 20)
		Me.lblcs_TabCoefC_1.Name = "lblcs_TabCoefC_1"
		Me.lblcs_TabCoefC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_TabCoefC_1.Size = New System.Drawing.Size(50, 21)
		Me.lblcs_TabCoefC_1.TabIndex = 3
		Me.lblcs_TabCoefC_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.fracs_TabCoefC_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracs_TabCoefC_1.Controls.Add(Me.cbocs_TabCoefC_1)
		Me.fracs_TabCoefC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracs_TabCoefC_1.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracs_TabCoefC_1.Location = New System.Drawing.Point(12, 8)
		Me.fracs_TabCoefC_1.Name = "fracs_TabCoefC_1"
		Me.fracs_TabCoefC_1.Padding = New System.Windows.Forms.Padding(0)
		Me.fracs_TabCoefC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracs_TabCoefC_1.Size = New System.Drawing.Size(196, 52)
		Me.fracs_TabCoefC_1.TabIndex = 0
		Me.fracs_TabCoefC_1.TabStop = False
		Me.fracs_TabCoefC_1.Text = "Material"
		Me.cbocs_TabCoefC_1.BackColor = System.Drawing.Color.White
		Me.cbocs_TabCoefC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocs_TabCoefC_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocs_TabCoefC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocs_TabCoefC_1.ForeColor = System.Drawing.Color.Black
		Me.cbocs_TabCoefC_1.Location = New System.Drawing.Point(9, 19)
		Me.cbocs_TabCoefC_1.Name = "cbocs_TabCoefC_1"
		Me.cbocs_TabCoefC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocs_TabCoefC_1.Size = New System.Drawing.Size(178, 21)
		Me.cbocs_TabCoefC_1.TabIndex = 2
		Me.GroupBox1.Controls.Add(Me.cmdcs_TabCoefC_Cancelar)
		Me.GroupBox1.Controls.Add(Me.cmdcs_TabCoefC_inserir)
		Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox1.Location = New System.Drawing.Point(12, 66)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(288, 72)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Comandos"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.CancelButton = Me.cmdcs_TabCoefC_Cancelar
		Me.ClientSize = New System.Drawing.Size(312, 150)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.fracs_TabCoefC_2)
		Me.Controls.Add(Me.fracs_TabCoefC_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(488, 109)
		Me.MaximizeBox = False
		Me.Name = "frmEscPermanenteTabCoefC"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Coeficiente C"
		Me.fracs_TabCoefC_2.ResumeLayout(False)
		Me.fracs_TabCoefC_1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
#End Region 
End Class
