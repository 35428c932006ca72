<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscPermanenteTabAsp
	Inherits System.Windows.Forms.Form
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
	Public WithEvents cmdcs_AspR_inserir As System.Windows.Forms.Button
	Public WithEvents cmdcs_TabAspR_Cancelar As System.Windows.Forms.Button
	Public WithEvents optcs_AspR_10 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_9 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_8 As System.Windows.Forms.RadioButton
	Public WithEvents lblcs_AspR_Rug3 As System.Windows.Forms.Label
	Public WithEvents lblcs_AspR_Rug2 As System.Windows.Forms.Label
	Public WithEvents lblcs_AspR_Rug1 As System.Windows.Forms.Label
	Public WithEvents lblcs_AspR_Max As System.Windows.Forms.Label
	Public WithEvents lblcs_AspR_Med As System.Windows.Forms.Label
	Public WithEvents lblcs_AspR_Min As System.Windows.Forms.Label
	Public WithEvents fracs_AspR_3 As System.Windows.Forms.GroupBox
	Public WithEvents cbocs_AspR_1 As System.Windows.Forms.ComboBox
	Public WithEvents fracs_AspR_2 As System.Windows.Forms.GroupBox
	Public WithEvents optcs_AspR_7 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_6 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_5 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_4 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_3 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_2 As System.Windows.Forms.RadioButton
	Public WithEvents optcs_AspR_1 As System.Windows.Forms.RadioButton
	Public WithEvents fracs_AspR_1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscPermanenteTabAsp))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdcs_AspR_inserir = New System.Windows.Forms.Button
		Me.cmdcs_TabAspR_Cancelar = New System.Windows.Forms.Button
		Me.fracs_AspR_3 = New System.Windows.Forms.GroupBox
		Me.optcs_AspR_10 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_9 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_8 = New System.Windows.Forms.RadioButton
		Me.lblcs_AspR_Rug3 = New System.Windows.Forms.Label
		Me.lblcs_AspR_Rug2 = New System.Windows.Forms.Label
		Me.lblcs_AspR_Rug1 = New System.Windows.Forms.Label
		Me.lblcs_AspR_Max = New System.Windows.Forms.Label
		Me.lblcs_AspR_Med = New System.Windows.Forms.Label
		Me.lblcs_AspR_Min = New System.Windows.Forms.Label
		Me.fracs_AspR_2 = New System.Windows.Forms.GroupBox
		Me.cbocs_AspR_1 = New System.Windows.Forms.ComboBox
		Me.fracs_AspR_1 = New System.Windows.Forms.GroupBox
		Me.optcs_AspR_7 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_6 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_5 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_4 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_3 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_2 = New System.Windows.Forms.RadioButton
		Me.optcs_AspR_1 = New System.Windows.Forms.RadioButton
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.fracs_AspR_3.SuspendLayout()
		Me.fracs_AspR_2.SuspendLayout()
		Me.fracs_AspR_1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdcs_AspR_inserir.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcs_AspR_inserir.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcs_AspR_inserir.Enabled = False
		Me.cmdcs_AspR_inserir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcs_AspR_inserir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcs_AspR_inserir.Location = New System.Drawing.Point(9, 22)
		Me.cmdcs_AspR_inserir.Name = "cmdcs_AspR_inserir"
		Me.cmdcs_AspR_inserir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcs_AspR_inserir.Size = New System.Drawing.Size(112, 30)
		Me.cmdcs_AspR_inserir.TabIndex = 1
		Me.cmdcs_AspR_inserir.Text = "&Inserir"
		Me.cmdcs_AspR_inserir.UseVisualStyleBackColor = True
		Me.cmdcs_TabAspR_Cancelar.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cmdcs_TabAspR_Cancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdcs_TabAspR_Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdcs_TabAspR_Cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdcs_TabAspR_Cancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdcs_TabAspR_Cancelar.Location = New System.Drawing.Point(9, 64)
		Me.cmdcs_TabAspR_Cancelar.Name = "cmdcs_TabAspR_Cancelar"
		Me.cmdcs_TabAspR_Cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdcs_TabAspR_Cancelar.Size = New System.Drawing.Size(112, 30)
		Me.cmdcs_TabAspR_Cancelar.TabIndex = 2
		Me.cmdcs_TabAspR_Cancelar.Text = "&Cancelar"
		Me.cmdcs_TabAspR_Cancelar.UseVisualStyleBackColor = True
		Me.fracs_AspR_3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracs_AspR_3.Controls.Add(Me.optcs_AspR_10)
		Me.fracs_AspR_3.Controls.Add(Me.optcs_AspR_9)
		Me.fracs_AspR_3.Controls.Add(Me.optcs_AspR_8)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Rug3)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Rug2)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Rug1)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Max)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Med)
		Me.fracs_AspR_3.Controls.Add(Me.lblcs_AspR_Min)
		Me.fracs_AspR_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracs_AspR_3.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracs_AspR_3.Location = New System.Drawing.Point(12, 250)
		Me.fracs_AspR_3.Name = "fracs_AspR_3"
		Me.fracs_AspR_3.Padding = New System.Windows.Forms.Padding(0)
		Me.fracs_AspR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracs_AspR_3.Size = New System.Drawing.Size(144, 110)
		Me.fracs_AspR_3.TabIndex = 0
		Me.fracs_AspR_3.TabStop = False
		Me.fracs_AspR_3.Text = "Rugosidade  ""e""  (mm)"
		Me.optcs_AspR_10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_10.Enabled = False
		Me.optcs_AspR_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_10.Location = New System.Drawing.Point(116, 76)
		Me.optcs_AspR_10.Name = "optcs_AspR_10"
		Me.optcs_AspR_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_10.Size = New System.Drawing.Size(17, 17)
		Me.optcs_AspR_10.TabIndex = 22
		Me.optcs_AspR_10.TabStop = True
		Me.optcs_AspR_10.UseVisualStyleBackColor = False
		Me.optcs_AspR_9.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_9.Enabled = False
		Me.optcs_AspR_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_9.Location = New System.Drawing.Point(116, 52)
		Me.optcs_AspR_9.Name = "optcs_AspR_9"
		Me.optcs_AspR_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_9.Size = New System.Drawing.Size(17, 17)
		Me.optcs_AspR_9.TabIndex = 21
		Me.optcs_AspR_9.TabStop = True
		Me.optcs_AspR_9.UseVisualStyleBackColor = False
		Me.optcs_AspR_8.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_8.Enabled = False
		Me.optcs_AspR_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_8.Location = New System.Drawing.Point(116, 28)
		Me.optcs_AspR_8.Name = "optcs_AspR_8"
		Me.optcs_AspR_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_8.Size = New System.Drawing.Size(17, 17)
		Me.optcs_AspR_8.TabIndex = 20
		Me.optcs_AspR_8.TabStop = True
		Me.optcs_AspR_8.UseVisualStyleBackColor = False
		Me.lblcs_AspR_Rug3.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcs_AspR_Rug3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcs_AspR_Rug3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Rug3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Rug3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Rug3.Location = New System.Drawing.Point(64, 74)
		Me.lblcs_AspR_Rug3.Name = "lblcs_AspR_Rug3"
		Me.lblcs_AspR_Rug3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Rug3.Size = New System.Drawing.Size(46, 19)
		Me.lblcs_AspR_Rug3.TabIndex = 16
		Me.lblcs_AspR_Rug3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblcs_AspR_Rug2.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcs_AspR_Rug2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcs_AspR_Rug2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Rug2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Rug2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Rug2.Location = New System.Drawing.Point(64, 50)
		Me.lblcs_AspR_Rug2.Name = "lblcs_AspR_Rug2"
		Me.lblcs_AspR_Rug2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Rug2.Size = New System.Drawing.Size(46, 19)
		Me.lblcs_AspR_Rug2.TabIndex = 15
		Me.lblcs_AspR_Rug2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblcs_AspR_Rug1.BackColor = System.Drawing.Color.Gainsboro
		Me.lblcs_AspR_Rug1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblcs_AspR_Rug1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Rug1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Rug1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Rug1.Location = New System.Drawing.Point(64, 26)
		Me.lblcs_AspR_Rug1.Name = "lblcs_AspR_Rug1"
		Me.lblcs_AspR_Rug1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Rug1.Size = New System.Drawing.Size(46, 19)
		Me.lblcs_AspR_Rug1.TabIndex = 14
		Me.lblcs_AspR_Rug1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblcs_AspR_Max.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcs_AspR_Max.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Max.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Max.Location = New System.Drawing.Point(5, 77)
		Me.lblcs_AspR_Max.Name = "lblcs_AspR_Max"
		Me.lblcs_AspR_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Max.Size = New System.Drawing.Size(65, 17)
		Me.lblcs_AspR_Max.TabIndex = 13
		Me.lblcs_AspR_Max.Text = "Máximo :"
		Me.lblcs_AspR_Med.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcs_AspR_Med.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Med.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Med.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Med.Location = New System.Drawing.Point(5, 53)
		Me.lblcs_AspR_Med.Name = "lblcs_AspR_Med"
		Me.lblcs_AspR_Med.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Med.Size = New System.Drawing.Size(65, 17)
		Me.lblcs_AspR_Med.TabIndex = 12
		Me.lblcs_AspR_Med.Text = "Usual :"
		Me.lblcs_AspR_Min.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblcs_AspR_Min.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcs_AspR_Min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcs_AspR_Min.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcs_AspR_Min.Location = New System.Drawing.Point(5, 29)
		Me.lblcs_AspR_Min.Name = "lblcs_AspR_Min"
		Me.lblcs_AspR_Min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcs_AspR_Min.Size = New System.Drawing.Size(65, 17)
		Me.lblcs_AspR_Min.TabIndex = 11
		Me.lblcs_AspR_Min.Text = "Mínimo :"
		Me.fracs_AspR_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracs_AspR_2.Controls.Add(Me.cbocs_AspR_1)
		Me.fracs_AspR_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracs_AspR_2.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracs_AspR_2.Location = New System.Drawing.Point(12, 187)
		Me.fracs_AspR_2.Name = "fracs_AspR_2"
		Me.fracs_AspR_2.Padding = New System.Windows.Forms.Padding(0)
		Me.fracs_AspR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracs_AspR_2.Size = New System.Drawing.Size(279, 57)
		Me.fracs_AspR_2.TabIndex = 0
		Me.fracs_AspR_2.TabStop = False
		Me.fracs_AspR_2.Text = "Características intrínsecas"
		Me.cbocs_AspR_1.BackColor = System.Drawing.Color.White
		Me.cbocs_AspR_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocs_AspR_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocs_AspR_1.Enabled = False
		Me.cbocs_AspR_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocs_AspR_1.ForeColor = System.Drawing.Color.Black
		Me.cbocs_AspR_1.Location = New System.Drawing.Point(8, 22)
		Me.cbocs_AspR_1.Name = "cbocs_AspR_1"
		Me.cbocs_AspR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocs_AspR_1.Size = New System.Drawing.Size(263, 21)
		Me.cbocs_AspR_1.TabIndex = 9
		Me.fracs_AspR_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_7)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_6)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_5)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_4)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_3)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_2)
		Me.fracs_AspR_1.Controls.Add(Me.optcs_AspR_1)
		Me.fracs_AspR_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fracs_AspR_1.ForeColor = System.Drawing.Color.MediumBlue
		Me.fracs_AspR_1.Location = New System.Drawing.Point(12, 3)
		Me.fracs_AspR_1.Name = "fracs_AspR_1"
		Me.fracs_AspR_1.Padding = New System.Windows.Forms.Padding(0)
		Me.fracs_AspR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fracs_AspR_1.Size = New System.Drawing.Size(279, 178)
		Me.fracs_AspR_1.TabIndex = 0
		Me.fracs_AspR_1.TabStop = False
		Me.fracs_AspR_1.Text = "Características da tubulação"
		Me.optcs_AspR_7.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_7.Location = New System.Drawing.Point(6, 155)
		Me.optcs_AspR_7.Name = "optcs_AspR_7"
		Me.optcs_AspR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_7.Size = New System.Drawing.Size(251, 17)
		Me.optcs_AspR_7.TabIndex = 7
		Me.optcs_AspR_7.TabStop = True
		Me.optcs_AspR_7.Text = "Tubos de plástico - PVC"
		Me.optcs_AspR_7.UseVisualStyleBackColor = False
		Me.optcs_AspR_6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_6.Location = New System.Drawing.Point(6, 132)
		Me.optcs_AspR_6.Name = "optcs_AspR_6"
		Me.optcs_AspR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_6.Size = New System.Drawing.Size(251, 17)
		Me.optcs_AspR_6.TabIndex = 6
		Me.optcs_AspR_6.TabStop = True
		Me.optcs_AspR_6.Text = "Alumínio"
		Me.optcs_AspR_6.UseVisualStyleBackColor = False
		Me.optcs_AspR_5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_5.Location = New System.Drawing.Point(6, 109)
		Me.optcs_AspR_5.Name = "optcs_AspR_5"
		Me.optcs_AspR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_5.Size = New System.Drawing.Size(265, 17)
		Me.optcs_AspR_5.TabIndex = 5
		Me.optcs_AspR_5.TabStop = True
		Me.optcs_AspR_5.Text = "Latão, cobre, chumbo"
		Me.optcs_AspR_5.UseVisualStyleBackColor = False
		Me.optcs_AspR_4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_4.Location = New System.Drawing.Point(6, 86)
		Me.optcs_AspR_4.Name = "optcs_AspR_4"
		Me.optcs_AspR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_4.Size = New System.Drawing.Size(251, 17)
		Me.optcs_AspR_4.TabIndex = 4
		Me.optcs_AspR_4.TabStop = True
		Me.optcs_AspR_4.Text = "Tubos de ferro fundido"
		Me.optcs_AspR_4.UseVisualStyleBackColor = False
		Me.optcs_AspR_3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_3.Location = New System.Drawing.Point(6, 63)
		Me.optcs_AspR_3.Name = "optcs_AspR_3"
		Me.optcs_AspR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_3.Size = New System.Drawing.Size(251, 17)
		Me.optcs_AspR_3.TabIndex = 3
		Me.optcs_AspR_3.TabStop = True
		Me.optcs_AspR_3.Text = "Tubos de Cimento amianto"
		Me.optcs_AspR_3.UseVisualStyleBackColor = False
		Me.optcs_AspR_2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_2.Location = New System.Drawing.Point(6, 40)
		Me.optcs_AspR_2.Name = "optcs_AspR_2"
		Me.optcs_AspR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_2.Size = New System.Drawing.Size(265, 17)
		Me.optcs_AspR_2.TabIndex = 2
		Me.optcs_AspR_2.TabStop = True
		Me.optcs_AspR_2.Text = "Tubos de concreto"
		Me.optcs_AspR_2.UseVisualStyleBackColor = False
		Me.optcs_AspR_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.optcs_AspR_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optcs_AspR_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optcs_AspR_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optcs_AspR_1.Location = New System.Drawing.Point(6, 17)
		Me.optcs_AspR_1.Name = "optcs_AspR_1"
		Me.optcs_AspR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optcs_AspR_1.Size = New System.Drawing.Size(265, 17)
		Me.optcs_AspR_1.TabIndex = 1
		Me.optcs_AspR_1.TabStop = True
		Me.optcs_AspR_1.Text = "Tubos de aço, juntas soldadas, interior contínuo"
		Me.optcs_AspR_1.UseVisualStyleBackColor = False
		Me.GroupBox1.Controls.Add(Me.cmdcs_TabAspR_Cancelar)
		Me.GroupBox1.Controls.Add(Me.cmdcs_AspR_inserir)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox1.Location = New System.Drawing.Point(162, 250)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(129, 110)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Comandos"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.CancelButton = Me.cmdcs_TabAspR_Cancelar
		Me.ClientSize = New System.Drawing.Size(304, 373)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.fracs_AspR_3)
		Me.Controls.Add(Me.fracs_AspR_2)
		Me.Controls.Add(Me.fracs_AspR_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(486, 109)
		Me.MaximizeBox = False
		Me.Name = "frmEscPermanenteTabAsp"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Aspereza Relativa"
		Me.fracs_AspR_3.ResumeLayout(False)
		Me.fracs_AspR_2.ResumeLayout(False)
		Me.fracs_AspR_1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
#End Region 
End Class
