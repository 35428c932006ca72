<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscPermanenteAjuda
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
	Public WithEvents cmdcs_Ajuda_OK As System.Windows.Forms.Button
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U17 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U16 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U15 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U14 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U13 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U12 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U11 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U10 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U9 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U8 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U7 As System.Windows.Forms.Label
	Public WithEvents lblcs_Aj_U6 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscPermanenteAjuda))
        Me.cmdcs_Ajuda_OK = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U17 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U16 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U15 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U14 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U13 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U12 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U11 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U10 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U9 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U8 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U7 = New System.Windows.Forms.Label()
        Me.lblcs_Aj_U6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdcs_Ajuda_OK
        '
        Me.cmdcs_Ajuda_OK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcs_Ajuda_OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_Ajuda_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_Ajuda_OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_Ajuda_OK.Location = New System.Drawing.Point(108, 19)
        Me.cmdcs_Ajuda_OK.Name = "cmdcs_Ajuda_OK"
        Me.cmdcs_Ajuda_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_Ajuda_OK.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_Ajuda_OK.TabIndex = 1
        Me.cmdcs_Ajuda_OK.Text = "&Ok"
        Me.cmdcs_Ajuda_OK.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(37, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(200, 17)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "= Diâmetro do conduto (m)"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(18, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(21, 17)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "D "
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(37, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(146, 17)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "= Vazão (m³/s)"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(18, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(23, 33)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Q "
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(37, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(228, 17)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "= Coeficiente de perda de carga"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(18, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(13, 17)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "C"
        '
        'lblcs_Aj_U17
        '
        Me.lblcs_Aj_U17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U17.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U17.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U17.Location = New System.Drawing.Point(33, 215)
        Me.lblcs_Aj_U17.Name = "lblcs_Aj_U17"
        Me.lblcs_Aj_U17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U17.Size = New System.Drawing.Size(232, 28)
        Me.lblcs_Aj_U17.TabIndex = 20
        Me.lblcs_Aj_U17.Text = "= Coeficiente de perda de carga"
        '
        'lblcs_Aj_U16
        '
        Me.lblcs_Aj_U16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U16.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U16.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U16.Location = New System.Drawing.Point(33, 197)
        Me.lblcs_Aj_U16.Name = "lblcs_Aj_U16"
        Me.lblcs_Aj_U16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U16.Size = New System.Drawing.Size(265, 26)
        Me.lblcs_Aj_U16.TabIndex = 19
        Me.lblcs_Aj_U16.Text = "= Acelaração da gravidade = 9,81 m/s²"
        '
        'lblcs_Aj_U15
        '
        Me.lblcs_Aj_U15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U15.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U15.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U15.Location = New System.Drawing.Point(33, 181)
        Me.lblcs_Aj_U15.Name = "lblcs_Aj_U15"
        Me.lblcs_Aj_U15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U15.Size = New System.Drawing.Size(232, 17)
        Me.lblcs_Aj_U15.TabIndex = 18
        Me.lblcs_Aj_U15.Text = "= Vazão (m³/s)"
        '
        'lblcs_Aj_U14
        '
        Me.lblcs_Aj_U14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U14.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U14.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U14.Location = New System.Drawing.Point(33, 164)
        Me.lblcs_Aj_U14.Name = "lblcs_Aj_U14"
        Me.lblcs_Aj_U14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U14.Size = New System.Drawing.Size(232, 17)
        Me.lblcs_Aj_U14.TabIndex = 17
        Me.lblcs_Aj_U14.Text = "= Diâmetro do conduto (m)"
        '
        'lblcs_Aj_U13
        '
        Me.lblcs_Aj_U13.AutoSize = True
        Me.lblcs_Aj_U13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U13.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U13.Location = New System.Drawing.Point(33, 148)
        Me.lblcs_Aj_U13.Name = "lblcs_Aj_U13"
        Me.lblcs_Aj_U13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U13.Size = New System.Drawing.Size(278, 19)
        Me.lblcs_Aj_U13.TabIndex = 16
        Me.lblcs_Aj_U13.Text = "= Velocidade média do escoamento (m/s)"
        '
        'lblcs_Aj_U12
        '
        Me.lblcs_Aj_U12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U12.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U12.Location = New System.Drawing.Point(33, 131)
        Me.lblcs_Aj_U12.Name = "lblcs_Aj_U12"
        Me.lblcs_Aj_U12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U12.Size = New System.Drawing.Size(239, 17)
        Me.lblcs_Aj_U12.TabIndex = 15
        Me.lblcs_Aj_U12.Text = "= Perda de carga unitária (m/m)"
        '
        'lblcs_Aj_U11
        '
        Me.lblcs_Aj_U11.AutoSize = True
        Me.lblcs_Aj_U11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U11.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U11.Location = New System.Drawing.Point(19, 215)
        Me.lblcs_Aj_U11.Name = "lblcs_Aj_U11"
        Me.lblcs_Aj_U11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U11.Size = New System.Drawing.Size(14, 19)
        Me.lblcs_Aj_U11.TabIndex = 14
        Me.lblcs_Aj_U11.Text = "f"
        '
        'lblcs_Aj_U10
        '
        Me.lblcs_Aj_U10.AutoSize = True
        Me.lblcs_Aj_U10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U10.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U10.Location = New System.Drawing.Point(18, 197)
        Me.lblcs_Aj_U10.Name = "lblcs_Aj_U10"
        Me.lblcs_Aj_U10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U10.Size = New System.Drawing.Size(21, 19)
        Me.lblcs_Aj_U10.TabIndex = 13
        Me.lblcs_Aj_U10.Text = "g "
        '
        'lblcs_Aj_U9
        '
        Me.lblcs_Aj_U9.AutoSize = True
        Me.lblcs_Aj_U9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U9.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U9.Location = New System.Drawing.Point(17, 181)
        Me.lblcs_Aj_U9.Name = "lblcs_Aj_U9"
        Me.lblcs_Aj_U9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U9.Size = New System.Drawing.Size(24, 19)
        Me.lblcs_Aj_U9.TabIndex = 12
        Me.lblcs_Aj_U9.Text = "Q "
        '
        'lblcs_Aj_U8
        '
        Me.lblcs_Aj_U8.AutoSize = True
        Me.lblcs_Aj_U8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U8.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U8.Location = New System.Drawing.Point(17, 164)
        Me.lblcs_Aj_U8.Name = "lblcs_Aj_U8"
        Me.lblcs_Aj_U8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U8.Size = New System.Drawing.Size(23, 19)
        Me.lblcs_Aj_U8.TabIndex = 11
        Me.lblcs_Aj_U8.Text = "D "
        '
        'lblcs_Aj_U7
        '
        Me.lblcs_Aj_U7.AutoSize = True
        Me.lblcs_Aj_U7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U7.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U7.Location = New System.Drawing.Point(17, 148)
        Me.lblcs_Aj_U7.Name = "lblcs_Aj_U7"
        Me.lblcs_Aj_U7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U7.Size = New System.Drawing.Size(23, 19)
        Me.lblcs_Aj_U7.TabIndex = 10
        Me.lblcs_Aj_U7.Text = "U "
        '
        'lblcs_Aj_U6
        '
        Me.lblcs_Aj_U6.AutoSize = True
        Me.lblcs_Aj_U6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Aj_U6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Aj_U6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Aj_U6.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Aj_U6.Location = New System.Drawing.Point(17, 131)
        Me.lblcs_Aj_U6.Name = "lblcs_Aj_U6"
        Me.lblcs_Aj_U6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Aj_U6.Size = New System.Drawing.Size(18, 19)
        Me.lblcs_Aj_U6.TabIndex = 9
        Me.lblcs_Aj_U6.Text = "J "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(326, 190)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hazen-Williams"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(186, 81)
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U17)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U12)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U15)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U6)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U14)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U13)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U7)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U11)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U10)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U8)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U9)
        Me.GroupBox2.Controls.Add(Me.lblcs_Aj_U16)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(326, 250)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Universal"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(20, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(182, 80)
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdcs_Ajuda_OK)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(12, 464)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(326, 62)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comando"
        '
        'frmEscPermanenteAjuda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(350, 539)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(489, 110)
        Me.MaximizeBox = False
        Me.Name = "frmEscPermanenteAjuda"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fórmulas Utilizadas"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
#End Region 
End Class
