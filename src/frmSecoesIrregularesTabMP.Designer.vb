<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecoesIrregularesTabMP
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
	Public WithEvents cmdsr_TM_cancelar As System.Windows.Forms.Button
	Public WithEvents cmdsr_TM_Inserir As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents optsr_TM_3 As System.Windows.Forms.RadioButton
	Public WithEvents optsr_TM_2 As System.Windows.Forms.RadioButton
	Public WithEvents optsr_TM_1 As System.Windows.Forms.RadioButton
	Public WithEvents lblsr_TM_33 As System.Windows.Forms.Label
	Public WithEvents lblsr_TM_22 As System.Windows.Forms.Label
	Public WithEvents lblsr_TM_3 As System.Windows.Forms.Label
	Public WithEvents lblsr_TM_2 As System.Windows.Forms.Label
	Public WithEvents lblsr_TM_11 As System.Windows.Forms.Label
	Public WithEvents lblsr_TM_1 As System.Windows.Forms.Label
	Public WithEvents frasr_TM_4 As System.Windows.Forms.GroupBox
	Public WithEvents cbosr_TM_1 As System.Windows.Forms.ComboBox
	Public WithEvents frasr_TM_2 As System.Windows.Forms.GroupBox
	Public WithEvents optsr_TM_natural As System.Windows.Forms.RadioButton
	Public WithEvents optsr_TM_artificial As System.Windows.Forms.RadioButton
	Public WithEvents frasr_TM_1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSecoesIrregularesTabMP))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.cmdsr_TM_cancelar = New System.Windows.Forms.Button
		Me.cmdsr_TM_Inserir = New System.Windows.Forms.Button
		Me.frasr_TM_4 = New System.Windows.Forms.GroupBox
		Me.optsr_TM_3 = New System.Windows.Forms.RadioButton
		Me.optsr_TM_2 = New System.Windows.Forms.RadioButton
		Me.optsr_TM_1 = New System.Windows.Forms.RadioButton
		Me.lblsr_TM_33 = New System.Windows.Forms.Label
		Me.lblsr_TM_22 = New System.Windows.Forms.Label
		Me.lblsr_TM_3 = New System.Windows.Forms.Label
		Me.lblsr_TM_2 = New System.Windows.Forms.Label
		Me.lblsr_TM_11 = New System.Windows.Forms.Label
		Me.lblsr_TM_1 = New System.Windows.Forms.Label
		Me.frasr_TM_2 = New System.Windows.Forms.GroupBox
		Me.cbosr_TM_1 = New System.Windows.Forms.ComboBox
		Me.frasr_TM_1 = New System.Windows.Forms.GroupBox
		Me.optsr_TM_natural = New System.Windows.Forms.RadioButton
		Me.optsr_TM_artificial = New System.Windows.Forms.RadioButton
		Me.Frame1.SuspendLayout()
		Me.frasr_TM_4.SuspendLayout()
		Me.frasr_TM_2.SuspendLayout()
		Me.frasr_TM_1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Frame1.Controls.Add(Me.cmdsr_TM_cancelar)
		Me.Frame1.Controls.Add(Me.cmdsr_TM_Inserir)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(190, 129)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(113, 104)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		'
		'cmdsr_TM_cancelar
		'
		Me.cmdsr_TM_cancelar.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdsr_TM_cancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdsr_TM_cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdsr_TM_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdsr_TM_cancelar.Location = New System.Drawing.Point(16, 62)
		Me.cmdsr_TM_cancelar.Name = "cmdsr_TM_cancelar"
		Me.cmdsr_TM_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdsr_TM_cancelar.Size = New System.Drawing.Size(81, 25)
		Me.cmdsr_TM_cancelar.TabIndex = 2
		Me.cmdsr_TM_cancelar.Text = "&Cancelar"
		Me.cmdsr_TM_cancelar.UseVisualStyleBackColor = True
		'
		'cmdsr_TM_Inserir
		'
		Me.cmdsr_TM_Inserir.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdsr_TM_Inserir.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdsr_TM_Inserir.Enabled = False
		Me.cmdsr_TM_Inserir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdsr_TM_Inserir.Location = New System.Drawing.Point(16, 20)
		Me.cmdsr_TM_Inserir.Name = "cmdsr_TM_Inserir"
		Me.cmdsr_TM_Inserir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdsr_TM_Inserir.Size = New System.Drawing.Size(81, 25)
		Me.cmdsr_TM_Inserir.TabIndex = 1
		Me.cmdsr_TM_Inserir.Text = "&Inserir"
		Me.cmdsr_TM_Inserir.UseVisualStyleBackColor = True
		'
		'frasr_TM_4
		'
		Me.frasr_TM_4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.frasr_TM_4.Controls.Add(Me.optsr_TM_3)
		Me.frasr_TM_4.Controls.Add(Me.optsr_TM_2)
		Me.frasr_TM_4.Controls.Add(Me.optsr_TM_1)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_33)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_22)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_3)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_2)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_11)
		Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_1)
		Me.frasr_TM_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frasr_TM_4.ForeColor = System.Drawing.Color.MediumBlue
		Me.frasr_TM_4.Location = New System.Drawing.Point(6, 128)
		Me.frasr_TM_4.Name = "frasr_TM_4"
		Me.frasr_TM_4.Padding = New System.Windows.Forms.Padding(0)
		Me.frasr_TM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frasr_TM_4.Size = New System.Drawing.Size(177, 105)
		Me.frasr_TM_4.TabIndex = 0
		Me.frasr_TM_4.TabStop = False
		Me.frasr_TM_4.Text = "Rugosidade "
		'
		'optsr_TM_3
		'
		Me.optsr_TM_3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optsr_TM_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.optsr_TM_3.Enabled = False
		Me.optsr_TM_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optsr_TM_3.Location = New System.Drawing.Point(152, 73)
		Me.optsr_TM_3.Name = "optsr_TM_3"
		Me.optsr_TM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optsr_TM_3.Size = New System.Drawing.Size(17, 17)
		Me.optsr_TM_3.TabIndex = 14
		Me.optsr_TM_3.TabStop = True
		Me.optsr_TM_3.UseVisualStyleBackColor = False
		'
		'optsr_TM_2
		'
		Me.optsr_TM_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optsr_TM_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optsr_TM_2.Enabled = False
		Me.optsr_TM_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optsr_TM_2.Location = New System.Drawing.Point(152, 49)
		Me.optsr_TM_2.Name = "optsr_TM_2"
		Me.optsr_TM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optsr_TM_2.Size = New System.Drawing.Size(17, 17)
		Me.optsr_TM_2.TabIndex = 13
		Me.optsr_TM_2.TabStop = True
		Me.optsr_TM_2.UseVisualStyleBackColor = False
		'
		'optsr_TM_1
		'
		Me.optsr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optsr_TM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optsr_TM_1.Enabled = False
		Me.optsr_TM_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optsr_TM_1.Location = New System.Drawing.Point(152, 24)
		Me.optsr_TM_1.Name = "optsr_TM_1"
		Me.optsr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optsr_TM_1.Size = New System.Drawing.Size(17, 17)
		Me.optsr_TM_1.TabIndex = 8
		Me.optsr_TM_1.TabStop = True
		Me.optsr_TM_1.UseVisualStyleBackColor = False
		'
		'lblsr_TM_33
		'
		Me.lblsr_TM_33.BackColor = System.Drawing.Color.Gainsboro
		Me.lblsr_TM_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblsr_TM_33.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_33.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_33.Location = New System.Drawing.Point(80, 70)
		Me.lblsr_TM_33.Name = "lblsr_TM_33"
		Me.lblsr_TM_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_33.Size = New System.Drawing.Size(65, 19)
		Me.lblsr_TM_33.TabIndex = 12
		'
		'lblsr_TM_22
		'
		Me.lblsr_TM_22.BackColor = System.Drawing.Color.Gainsboro
		Me.lblsr_TM_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblsr_TM_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_22.Location = New System.Drawing.Point(80, 46)
		Me.lblsr_TM_22.Name = "lblsr_TM_22"
		Me.lblsr_TM_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_22.Size = New System.Drawing.Size(65, 19)
		Me.lblsr_TM_22.TabIndex = 11
		'
		'lblsr_TM_3
		'
		Me.lblsr_TM_3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblsr_TM_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_3.Location = New System.Drawing.Point(8, 72)
		Me.lblsr_TM_3.Name = "lblsr_TM_3"
		Me.lblsr_TM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_3.Size = New System.Drawing.Size(65, 17)
		Me.lblsr_TM_3.TabIndex = 10
		Me.lblsr_TM_3.Text = "Máxima :"
		'
		'lblsr_TM_2
		'
		Me.lblsr_TM_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblsr_TM_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_2.Location = New System.Drawing.Point(8, 48)
		Me.lblsr_TM_2.Name = "lblsr_TM_2"
		Me.lblsr_TM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_2.Size = New System.Drawing.Size(65, 17)
		Me.lblsr_TM_2.TabIndex = 9
		Me.lblsr_TM_2.Text = "Usual :"
		'
		'lblsr_TM_11
		'
		Me.lblsr_TM_11.BackColor = System.Drawing.Color.Gainsboro
		Me.lblsr_TM_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblsr_TM_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_11.Location = New System.Drawing.Point(80, 22)
		Me.lblsr_TM_11.Name = "lblsr_TM_11"
		Me.lblsr_TM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_11.Size = New System.Drawing.Size(65, 19)
		Me.lblsr_TM_11.TabIndex = 7
		'
		'lblsr_TM_1
		'
		Me.lblsr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblsr_TM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblsr_TM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblsr_TM_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblsr_TM_1.Location = New System.Drawing.Point(8, 24)
		Me.lblsr_TM_1.Name = "lblsr_TM_1"
		Me.lblsr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblsr_TM_1.Size = New System.Drawing.Size(65, 17)
		Me.lblsr_TM_1.TabIndex = 6
		Me.lblsr_TM_1.Text = "Mínima :"
		'
		'frasr_TM_2
		'
		Me.frasr_TM_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.frasr_TM_2.Controls.Add(Me.cbosr_TM_1)
		Me.frasr_TM_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frasr_TM_2.ForeColor = System.Drawing.Color.MediumBlue
		Me.frasr_TM_2.Location = New System.Drawing.Point(6, 70)
		Me.frasr_TM_2.Name = "frasr_TM_2"
		Me.frasr_TM_2.Padding = New System.Windows.Forms.Padding(0)
		Me.frasr_TM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frasr_TM_2.Size = New System.Drawing.Size(297, 49)
		Me.frasr_TM_2.TabIndex = 0
		Me.frasr_TM_2.TabStop = False
		Me.frasr_TM_2.Text = "Revestimento"
		'
		'cbosr_TM_1
		'
		Me.cbosr_TM_1.BackColor = System.Drawing.Color.White
		Me.cbosr_TM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbosr_TM_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbosr_TM_1.Enabled = False
		Me.cbosr_TM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbosr_TM_1.ForeColor = System.Drawing.Color.Black
		Me.cbosr_TM_1.Location = New System.Drawing.Point(4, 19)
		Me.cbosr_TM_1.Name = "cbosr_TM_1"
		Me.cbosr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbosr_TM_1.Size = New System.Drawing.Size(289, 21)
		Me.cbosr_TM_1.TabIndex = 4
		'
		'frasr_TM_1
		'
		Me.frasr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.frasr_TM_1.Controls.Add(Me.optsr_TM_natural)
		Me.frasr_TM_1.Controls.Add(Me.optsr_TM_artificial)
		Me.frasr_TM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frasr_TM_1.ForeColor = System.Drawing.Color.MediumBlue
		Me.frasr_TM_1.Location = New System.Drawing.Point(6, 12)
		Me.frasr_TM_1.Name = "frasr_TM_1"
		Me.frasr_TM_1.Padding = New System.Windows.Forms.Padding(0)
		Me.frasr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frasr_TM_1.Size = New System.Drawing.Size(297, 49)
		Me.frasr_TM_1.TabIndex = 0
		Me.frasr_TM_1.TabStop = False
		Me.frasr_TM_1.Text = "Natureza do canal "
		'
		'optsr_TM_natural
		'
		Me.optsr_TM_natural.AutoSize = True
		Me.optsr_TM_natural.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optsr_TM_natural.Cursor = System.Windows.Forms.Cursors.Default
		Me.optsr_TM_natural.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optsr_TM_natural.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optsr_TM_natural.Location = New System.Drawing.Point(200, 20)
		Me.optsr_TM_natural.Name = "optsr_TM_natural"
		Me.optsr_TM_natural.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optsr_TM_natural.Size = New System.Drawing.Size(75, 23)
		Me.optsr_TM_natural.TabIndex = 2
		Me.optsr_TM_natural.TabStop = True
		Me.optsr_TM_natural.Text = "Natural"
		Me.optsr_TM_natural.UseVisualStyleBackColor = False
		'
		'optsr_TM_artificial
		'
		Me.optsr_TM_artificial.AutoSize = True
		Me.optsr_TM_artificial.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optsr_TM_artificial.Cursor = System.Windows.Forms.Cursors.Default
		Me.optsr_TM_artificial.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optsr_TM_artificial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optsr_TM_artificial.Location = New System.Drawing.Point(11, 20)
		Me.optsr_TM_artificial.Name = "optsr_TM_artificial"
		Me.optsr_TM_artificial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optsr_TM_artificial.Size = New System.Drawing.Size(81, 23)
		Me.optsr_TM_artificial.TabIndex = 1
		Me.optsr_TM_artificial.TabStop = True
		Me.optsr_TM_artificial.Text = "Artificial"
		Me.optsr_TM_artificial.UseVisualStyleBackColor = False
		'
		'frmSecoesIrregularesTabM
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.CancelButton = Me.cmdsr_TM_cancelar
		Me.ClientSize = New System.Drawing.Size(309, 242)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.frasr_TM_4)
		Me.Controls.Add(Me.frasr_TM_2)
		Me.Controls.Add(Me.frasr_TM_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.Black
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(488, 109)
		Me.MaximizeBox = False
		Me.Name = "frmSecoesIrregularesTabM"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Coeficiente de Manning"
		Me.Frame1.ResumeLayout(False)
		Me.frasr_TM_4.ResumeLayout(False)
		Me.frasr_TM_2.ResumeLayout(False)
		Me.frasr_TM_1.ResumeLayout(False)
		Me.frasr_TM_1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
