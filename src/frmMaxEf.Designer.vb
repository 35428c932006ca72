<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMaxEf
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents SSTabme As System.Windows.Forms.TabControl
    Public WithEvents _SSTabme_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents frame_1 As System.Windows.Forms.GroupBox
    Public WithEvents optme_retangular As System.Windows.Forms.RadioButton
    Public WithEvents optme_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optme_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optme_circular As System.Windows.Forms.RadioButton
    Public WithEvents frame_2 As System.Windows.Forms.GroupBox
    Public WithEvents txtme_variável1 As System.Windows.Forms.TextBox
    Public WithEvents txtme_variável2 As System.Windows.Forms.TextBox
    Public WithEvents cmdme_TabManning As System.Windows.Forms.Button
    Public WithEvents txtme_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtme_variável4 As System.Windows.Forms.TextBox
    Public WithEvents lblme_variável1 As System.Windows.Forms.Label
    Public WithEvents lblme_variável2 As System.Windows.Forms.Label
    Public WithEvents lblme_variável3 As System.Windows.Forms.Label
    Public WithEvents lblme_variável4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdme_calcular As System.Windows.Forms.Button
    Public WithEvents cmdme_cancelar As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents _SSTabme_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents frame_3 As System.Windows.Forms.GroupBox
    Public WithEvents _lblme_resultados_0 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_0 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_1 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_1 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_2 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_2 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_3 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_3 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_4 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_4 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_5 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_5 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_6 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_6 As System.Windows.Forms.Label
    Public WithEvents _lblme_resultados_7 As System.Windows.Forms.Label
    Public WithEvents _lblme_valores_7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdme_Relatório As System.Windows.Forms.Button
    Public WithEvents cmdme_terminar1 As System.Windows.Forms.Button
    Public WithEvents _SSTabme_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents frame_4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents cmdme_terminar2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents lblme_resultados As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblme_valores As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SSTabme = New System.Windows.Forms.TabControl()
        Me._SSTabme_TabPage0 = New System.Windows.Forms.TabPage()
        Me.frame_1 = New System.Windows.Forms.GroupBox()
        Me.optme_retangular = New System.Windows.Forms.RadioButton()
        Me.optme_trapezoidal = New System.Windows.Forms.RadioButton()
        Me.optme_triangular = New System.Windows.Forms.RadioButton()
        Me.optme_circular = New System.Windows.Forms.RadioButton()
        Me.frame_2 = New System.Windows.Forms.GroupBox()
        Me.txtme_variável1 = New System.Windows.Forms.TextBox()
        Me.txtme_variável2 = New System.Windows.Forms.TextBox()
        Me.cmdme_TabManning = New System.Windows.Forms.Button()
        Me.txtme_variável3 = New System.Windows.Forms.TextBox()
        Me.txtme_variável4 = New System.Windows.Forms.TextBox()
        Me.lblme_variável1 = New System.Windows.Forms.Label()
        Me.lblme_variável2 = New System.Windows.Forms.Label()
        Me.lblme_variável3 = New System.Windows.Forms.Label()
        Me.lblme_variável4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdme_calcular = New System.Windows.Forms.Button()
        Me.cmdme_cancelar = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me._SSTabme_TabPage1 = New System.Windows.Forms.TabPage()
        Me.frame_3 = New System.Windows.Forms.GroupBox()
        Me._lblme_resultados_0 = New System.Windows.Forms.Label()
        Me._lblme_valores_0 = New System.Windows.Forms.Label()
        Me._lblme_resultados_1 = New System.Windows.Forms.Label()
        Me._lblme_valores_1 = New System.Windows.Forms.Label()
        Me._lblme_resultados_2 = New System.Windows.Forms.Label()
        Me._lblme_valores_2 = New System.Windows.Forms.Label()
        Me._lblme_resultados_3 = New System.Windows.Forms.Label()
        Me._lblme_valores_3 = New System.Windows.Forms.Label()
        Me._lblme_resultados_4 = New System.Windows.Forms.Label()
        Me._lblme_valores_4 = New System.Windows.Forms.Label()
        Me._lblme_resultados_5 = New System.Windows.Forms.Label()
        Me._lblme_valores_5 = New System.Windows.Forms.Label()
        Me._lblme_resultados_6 = New System.Windows.Forms.Label()
        Me._lblme_valores_6 = New System.Windows.Forms.Label()
        Me._lblme_resultados_7 = New System.Windows.Forms.Label()
        Me._lblme_valores_7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdme_Relatório = New System.Windows.Forms.Button()
        Me.cmdme_terminar1 = New System.Windows.Forms.Button()
        Me._SSTabme_TabPage2 = New System.Windows.Forms.TabPage()
        Me.frame_4 = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdme_terminar2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblme_resultados = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblme_valores = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SSTabme.SuspendLayout()
        Me._SSTabme_TabPage0.SuspendLayout()
        Me.frame_1.SuspendLayout()
        Me.frame_2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me._SSTabme_TabPage1.SuspendLayout()
        Me.frame_3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me._SSTabme_TabPage2.SuspendLayout()
        Me.frame_4.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.lblme_resultados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblme_valores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabme
        '
        Me.SSTabme.Controls.Add(Me._SSTabme_TabPage0)
        Me.SSTabme.Controls.Add(Me._SSTabme_TabPage1)
        Me.SSTabme.Controls.Add(Me._SSTabme_TabPage2)
        Me.SSTabme.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabme.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabme.Location = New System.Drawing.Point(0, -1)
        Me.SSTabme.Name = "SSTabme"
        Me.SSTabme.SelectedIndex = 0
        Me.SSTabme.Size = New System.Drawing.Size(483, 446)
        Me.SSTabme.TabIndex = 0
        '
        '_SSTabme_TabPage0
        '
        Me._SSTabme_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabme_TabPage0.Controls.Add(Me.frame_1)
        Me._SSTabme_TabPage0.Controls.Add(Me.frame_2)
        Me._SSTabme_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabme_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabme_TabPage0.Name = "_SSTabme_TabPage0"
        Me._SSTabme_TabPage0.Size = New System.Drawing.Size(475, 420)
        Me._SSTabme_TabPage0.TabIndex = 0
        Me._SSTabme_TabPage0.Text = "Dados"
        '
        'frame_1
        '
        Me.frame_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frame_1.Controls.Add(Me.optme_retangular)
        Me.frame_1.Controls.Add(Me.optme_trapezoidal)
        Me.frame_1.Controls.Add(Me.optme_triangular)
        Me.frame_1.Controls.Add(Me.optme_circular)
        Me.frame_1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.frame_1.Location = New System.Drawing.Point(8, 13)
        Me.frame_1.Name = "frame_1"
        Me.frame_1.Padding = New System.Windows.Forms.Padding(0)
        Me.frame_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_1.Size = New System.Drawing.Size(456, 100)
        Me.frame_1.TabIndex = 0
        Me.frame_1.TabStop = False
        Me.frame_1.Text = "Tipo de seção :"
        '
        'optme_retangular
        '
        Me.optme_retangular.AutoSize = True
        Me.optme_retangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optme_retangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optme_retangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optme_retangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optme_retangular.Location = New System.Drawing.Point(10, 30)
        Me.optme_retangular.Name = "optme_retangular"
        Me.optme_retangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optme_retangular.Size = New System.Drawing.Size(98, 23)
        Me.optme_retangular.TabIndex = 0
        Me.optme_retangular.TabStop = True
        Me.optme_retangular.Text = "Retangular"
        Me.optme_retangular.UseVisualStyleBackColor = False
        '
        'optme_trapezoidal
        '
        Me.optme_trapezoidal.AutoSize = True
        Me.optme_trapezoidal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optme_trapezoidal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optme_trapezoidal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optme_trapezoidal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optme_trapezoidal.Location = New System.Drawing.Point(10, 68)
        Me.optme_trapezoidal.Name = "optme_trapezoidal"
        Me.optme_trapezoidal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optme_trapezoidal.Size = New System.Drawing.Size(101, 23)
        Me.optme_trapezoidal.TabIndex = 1
        Me.optme_trapezoidal.TabStop = True
        Me.optme_trapezoidal.Text = "Trapezoidal"
        Me.optme_trapezoidal.UseVisualStyleBackColor = False
        '
        'optme_triangular
        '
        Me.optme_triangular.AutoSize = True
        Me.optme_triangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optme_triangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optme_triangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optme_triangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optme_triangular.Location = New System.Drawing.Point(252, 30)
        Me.optme_triangular.Name = "optme_triangular"
        Me.optme_triangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optme_triangular.Size = New System.Drawing.Size(92, 23)
        Me.optme_triangular.TabIndex = 2
        Me.optme_triangular.TabStop = True
        Me.optme_triangular.Text = "Triangular"
        Me.optme_triangular.UseVisualStyleBackColor = False
        '
        'optme_circular
        '
        Me.optme_circular.AutoSize = True
        Me.optme_circular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optme_circular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optme_circular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optme_circular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optme_circular.Location = New System.Drawing.Point(252, 68)
        Me.optme_circular.Name = "optme_circular"
        Me.optme_circular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optme_circular.Size = New System.Drawing.Size(77, 23)
        Me.optme_circular.TabIndex = 3
        Me.optme_circular.TabStop = True
        Me.optme_circular.Text = "Circular"
        Me.optme_circular.UseVisualStyleBackColor = False
        '
        'frame_2
        '
        Me.frame_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frame_2.Controls.Add(Me.txtme_variável1)
        Me.frame_2.Controls.Add(Me.txtme_variável2)
        Me.frame_2.Controls.Add(Me.cmdme_TabManning)
        Me.frame_2.Controls.Add(Me.txtme_variável3)
        Me.frame_2.Controls.Add(Me.txtme_variável4)
        Me.frame_2.Controls.Add(Me.lblme_variável1)
        Me.frame_2.Controls.Add(Me.lblme_variável2)
        Me.frame_2.Controls.Add(Me.lblme_variável3)
        Me.frame_2.Controls.Add(Me.lblme_variável4)
        Me.frame_2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.frame_2.Location = New System.Drawing.Point(8, 119)
        Me.frame_2.Name = "frame_2"
        Me.frame_2.Padding = New System.Windows.Forms.Padding(0)
        Me.frame_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_2.Size = New System.Drawing.Size(456, 160)
        Me.frame_2.TabIndex = 1
        Me.frame_2.TabStop = False
        Me.frame_2.Text = "Dados necessários:"
        '
        'txtme_variável1
        '
        Me.txtme_variável1.AcceptsReturn = True
        Me.txtme_variável1.BackColor = System.Drawing.SystemColors.Window
        Me.txtme_variável1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtme_variável1.Enabled = False
        Me.txtme_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtme_variável1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtme_variável1.Location = New System.Drawing.Point(252, 33)
        Me.txtme_variável1.MaxLength = 0
        Me.txtme_variável1.Multiline = True
        Me.txtme_variável1.Name = "txtme_variável1"
        Me.txtme_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtme_variável1.Size = New System.Drawing.Size(161, 23)
        Me.txtme_variável1.TabIndex = 1
        '
        'txtme_variável2
        '
        Me.txtme_variável2.AcceptsReturn = True
        Me.txtme_variável2.BackColor = System.Drawing.SystemColors.Window
        Me.txtme_variável2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtme_variável2.Enabled = False
        Me.txtme_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtme_variável2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtme_variável2.Location = New System.Drawing.Point(252, 59)
        Me.txtme_variável2.MaxLength = 0
        Me.txtme_variável2.Multiline = True
        Me.txtme_variável2.Name = "txtme_variável2"
        Me.txtme_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtme_variável2.Size = New System.Drawing.Size(161, 23)
        Me.txtme_variável2.TabIndex = 2
        '
        'cmdme_TabManning
        '
        Me.cmdme_TabManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_TabManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_TabManning.Enabled = False
        Me.cmdme_TabManning.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_TabManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_TabManning.Location = New System.Drawing.Point(419, 57)
        Me.cmdme_TabManning.Name = "cmdme_TabManning"
        Me.cmdme_TabManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_TabManning.Size = New System.Drawing.Size(24, 25)
        Me.cmdme_TabManning.TabIndex = 3
        Me.cmdme_TabManning.Text = "n"
        Me.cmdme_TabManning.UseVisualStyleBackColor = True
        '
        'txtme_variável3
        '
        Me.txtme_variável3.AcceptsReturn = True
        Me.txtme_variável3.BackColor = System.Drawing.SystemColors.Window
        Me.txtme_variável3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtme_variável3.Enabled = False
        Me.txtme_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtme_variável3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtme_variável3.Location = New System.Drawing.Point(252, 85)
        Me.txtme_variável3.MaxLength = 0
        Me.txtme_variável3.Multiline = True
        Me.txtme_variável3.Name = "txtme_variável3"
        Me.txtme_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtme_variável3.Size = New System.Drawing.Size(161, 23)
        Me.txtme_variável3.TabIndex = 4
        '
        'txtme_variável4
        '
        Me.txtme_variável4.AcceptsReturn = True
        Me.txtme_variável4.BackColor = System.Drawing.SystemColors.Window
        Me.txtme_variável4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtme_variável4.Enabled = False
        Me.txtme_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtme_variável4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtme_variável4.Location = New System.Drawing.Point(252, 111)
        Me.txtme_variável4.MaxLength = 0
        Me.txtme_variável4.Multiline = True
        Me.txtme_variável4.Name = "txtme_variável4"
        Me.txtme_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtme_variável4.Size = New System.Drawing.Size(161, 23)
        Me.txtme_variável4.TabIndex = 5
        '
        'lblme_variável1
        '
        Me.lblme_variável1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblme_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblme_variável1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblme_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblme_variável1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblme_variável1.Location = New System.Drawing.Point(12, 33)
        Me.lblme_variável1.Name = "lblme_variável1"
        Me.lblme_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblme_variável1.Size = New System.Drawing.Size(234, 26)
        Me.lblme_variável1.TabIndex = 10
        Me.lblme_variável1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblme_variável2
        '
        Me.lblme_variável2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblme_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblme_variável2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblme_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblme_variável2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblme_variável2.Location = New System.Drawing.Point(12, 59)
        Me.lblme_variável2.Name = "lblme_variável2"
        Me.lblme_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblme_variável2.Size = New System.Drawing.Size(234, 26)
        Me.lblme_variável2.TabIndex = 11
        Me.lblme_variável2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblme_variável3
        '
        Me.lblme_variável3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblme_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblme_variável3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblme_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblme_variável3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblme_variável3.Location = New System.Drawing.Point(12, 85)
        Me.lblme_variável3.Name = "lblme_variável3"
        Me.lblme_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblme_variável3.Size = New System.Drawing.Size(234, 26)
        Me.lblme_variável3.TabIndex = 12
        Me.lblme_variável3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblme_variável4
        '
        Me.lblme_variável4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblme_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblme_variável4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblme_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblme_variável4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblme_variável4.Location = New System.Drawing.Point(12, 111)
        Me.lblme_variável4.Name = "lblme_variável4"
        Me.lblme_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblme_variável4.Size = New System.Drawing.Size(234, 26)
        Me.lblme_variável4.TabIndex = 13
        Me.lblme_variável4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.cmdme_calcular)
        Me.GroupBox1.Controls.Add(Me.cmdme_cancelar)
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 285)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(456, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'cmdme_calcular
        '
        Me.cmdme_calcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_calcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_calcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_calcular.Location = New System.Drawing.Point(104, 26)
        Me.cmdme_calcular.Name = "cmdme_calcular"
        Me.cmdme_calcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_calcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdme_calcular.TabIndex = 1
        Me.cmdme_calcular.Text = "C&alcular"
        Me.cmdme_calcular.UseVisualStyleBackColor = True
        '
        'cmdme_cancelar
        '
        Me.cmdme_cancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_cancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_cancelar.Location = New System.Drawing.Point(241, 26)
        Me.cmdme_cancelar.Name = "cmdme_cancelar"
        Me.cmdme_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_cancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdme_cancelar.TabIndex = 2
        Me.cmdme_cancelar.Text = "&Cancelar"
        Me.cmdme_cancelar.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Enabled = False
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(185, 91)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(104, 62)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(249, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 4
        '
        '_SSTabme_TabPage1
        '
        Me._SSTabme_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabme_TabPage1.Controls.Add(Me.frame_3)
        Me._SSTabme_TabPage1.Controls.Add(Me.GroupBox2)
        Me._SSTabme_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabme_TabPage1.Name = "_SSTabme_TabPage1"
        Me._SSTabme_TabPage1.Size = New System.Drawing.Size(475, 420)
        Me._SSTabme_TabPage1.TabIndex = 1
        Me._SSTabme_TabPage1.Text = "Resultados"
        '
        'frame_3
        '
        Me.frame_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frame_3.Controls.Add(Me._lblme_resultados_0)
        Me.frame_3.Controls.Add(Me._lblme_valores_0)
        Me.frame_3.Controls.Add(Me._lblme_resultados_1)
        Me.frame_3.Controls.Add(Me._lblme_valores_1)
        Me.frame_3.Controls.Add(Me._lblme_resultados_2)
        Me.frame_3.Controls.Add(Me._lblme_valores_2)
        Me.frame_3.Controls.Add(Me._lblme_resultados_3)
        Me.frame_3.Controls.Add(Me._lblme_valores_3)
        Me.frame_3.Controls.Add(Me._lblme_resultados_4)
        Me.frame_3.Controls.Add(Me._lblme_valores_4)
        Me.frame_3.Controls.Add(Me._lblme_resultados_5)
        Me.frame_3.Controls.Add(Me._lblme_valores_5)
        Me.frame_3.Controls.Add(Me._lblme_resultados_6)
        Me.frame_3.Controls.Add(Me._lblme_valores_6)
        Me.frame_3.Controls.Add(Me._lblme_resultados_7)
        Me.frame_3.Controls.Add(Me._lblme_valores_7)
        Me.frame_3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.frame_3.Location = New System.Drawing.Point(8, 3)
        Me.frame_3.Name = "frame_3"
        Me.frame_3.Padding = New System.Windows.Forms.Padding(0)
        Me.frame_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_3.Size = New System.Drawing.Size(456, 310)
        Me.frame_3.TabIndex = 0
        Me.frame_3.TabStop = False
        Me.frame_3.Text = "Parâmetros Hidráulicos : "
        '
        '_lblme_resultados_0
        '
        Me._lblme_resultados_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_0.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_0.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_0, CType(0, Short))
        Me._lblme_resultados_0.Location = New System.Drawing.Point(24, 60)
        Me._lblme_resultados_0.Name = "_lblme_resultados_0"
        Me._lblme_resultados_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_0.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_0.TabIndex = 20
        Me._lblme_resultados_0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_0
        '
        Me._lblme_valores_0.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_0.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_0.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_0, CType(0, Short))
        Me._lblme_valores_0.Location = New System.Drawing.Point(232, 60)
        Me._lblme_valores_0.Name = "_lblme_valores_0"
        Me._lblme_valores_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_0.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_0.TabIndex = 21
        Me._lblme_valores_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_1
        '
        Me._lblme_resultados_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_1.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_1, CType(1, Short))
        Me._lblme_resultados_1.Location = New System.Drawing.Point(24, 80)
        Me._lblme_resultados_1.Name = "_lblme_resultados_1"
        Me._lblme_resultados_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_1.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_1.TabIndex = 22
        Me._lblme_resultados_1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_1
        '
        Me._lblme_valores_1.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_1.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_1, CType(1, Short))
        Me._lblme_valores_1.Location = New System.Drawing.Point(232, 80)
        Me._lblme_valores_1.Name = "_lblme_valores_1"
        Me._lblme_valores_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_1.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_1.TabIndex = 23
        Me._lblme_valores_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_2
        '
        Me._lblme_resultados_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_2.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_2, CType(2, Short))
        Me._lblme_resultados_2.Location = New System.Drawing.Point(24, 100)
        Me._lblme_resultados_2.Name = "_lblme_resultados_2"
        Me._lblme_resultados_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_2.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_2.TabIndex = 24
        Me._lblme_resultados_2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_2
        '
        Me._lblme_valores_2.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_2.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_2, CType(2, Short))
        Me._lblme_valores_2.Location = New System.Drawing.Point(232, 100)
        Me._lblme_valores_2.Name = "_lblme_valores_2"
        Me._lblme_valores_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_2.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_2.TabIndex = 25
        Me._lblme_valores_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_3
        '
        Me._lblme_resultados_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_3.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_3, CType(3, Short))
        Me._lblme_resultados_3.Location = New System.Drawing.Point(24, 120)
        Me._lblme_resultados_3.Name = "_lblme_resultados_3"
        Me._lblme_resultados_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_3.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_3.TabIndex = 26
        Me._lblme_resultados_3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_3
        '
        Me._lblme_valores_3.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_3.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_3, CType(3, Short))
        Me._lblme_valores_3.Location = New System.Drawing.Point(232, 120)
        Me._lblme_valores_3.Name = "_lblme_valores_3"
        Me._lblme_valores_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_3.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_3.TabIndex = 27
        Me._lblme_valores_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_4
        '
        Me._lblme_resultados_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_4.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_4, CType(4, Short))
        Me._lblme_resultados_4.Location = New System.Drawing.Point(24, 140)
        Me._lblme_resultados_4.Name = "_lblme_resultados_4"
        Me._lblme_resultados_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_4.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_4.TabIndex = 28
        Me._lblme_resultados_4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_4
        '
        Me._lblme_valores_4.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_4.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_4, CType(4, Short))
        Me._lblme_valores_4.Location = New System.Drawing.Point(232, 140)
        Me._lblme_valores_4.Name = "_lblme_valores_4"
        Me._lblme_valores_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_4.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_4.TabIndex = 29
        Me._lblme_valores_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_5
        '
        Me._lblme_resultados_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_5.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_5, CType(5, Short))
        Me._lblme_resultados_5.Location = New System.Drawing.Point(24, 160)
        Me._lblme_resultados_5.Name = "_lblme_resultados_5"
        Me._lblme_resultados_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_5.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_5.TabIndex = 30
        Me._lblme_resultados_5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_5
        '
        Me._lblme_valores_5.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_5.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_5, CType(5, Short))
        Me._lblme_valores_5.Location = New System.Drawing.Point(232, 160)
        Me._lblme_valores_5.Name = "_lblme_valores_5"
        Me._lblme_valores_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_5.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_5.TabIndex = 31
        Me._lblme_valores_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_6
        '
        Me._lblme_resultados_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_6.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_6, CType(6, Short))
        Me._lblme_resultados_6.Location = New System.Drawing.Point(24, 180)
        Me._lblme_resultados_6.Name = "_lblme_resultados_6"
        Me._lblme_resultados_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_6.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_6.TabIndex = 32
        Me._lblme_resultados_6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_6
        '
        Me._lblme_valores_6.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_6.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_6, CType(6, Short))
        Me._lblme_valores_6.Location = New System.Drawing.Point(232, 180)
        Me._lblme_valores_6.Name = "_lblme_valores_6"
        Me._lblme_valores_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_6.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_6.TabIndex = 33
        Me._lblme_valores_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblme_resultados_7
        '
        Me._lblme_resultados_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me._lblme_resultados_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_resultados_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_resultados_7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_resultados_7.ForeColor = System.Drawing.Color.Black
        Me.lblme_resultados.SetIndex(Me._lblme_resultados_7, CType(7, Short))
        Me._lblme_resultados_7.Location = New System.Drawing.Point(24, 200)
        Me._lblme_resultados_7.Name = "_lblme_resultados_7"
        Me._lblme_resultados_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_resultados_7.Size = New System.Drawing.Size(201, 20)
        Me._lblme_resultados_7.TabIndex = 34
        Me._lblme_resultados_7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_lblme_valores_7
        '
        Me._lblme_valores_7.BackColor = System.Drawing.Color.Gainsboro
        Me._lblme_valores_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblme_valores_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblme_valores_7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblme_valores_7.ForeColor = System.Drawing.Color.Black
        Me.lblme_valores.SetIndex(Me._lblme_valores_7, CType(7, Short))
        Me._lblme_valores_7.Location = New System.Drawing.Point(232, 200)
        Me._lblme_valores_7.Name = "_lblme_valores_7"
        Me._lblme_valores_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblme_valores_7.Size = New System.Drawing.Size(201, 20)
        Me._lblme_valores_7.TabIndex = 35
        Me._lblme_valores_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.cmdme_Relatório)
        Me.GroupBox2.Controls.Add(Me.cmdme_terminar1)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 319)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(456, 93)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdme_Relatório
        '
        Me.cmdme_Relatório.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_Relatório.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_Relatório.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_Relatório.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_Relatório.Location = New System.Drawing.Point(104, 34)
        Me.cmdme_Relatório.Name = "cmdme_Relatório"
        Me.cmdme_Relatório.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_Relatório.Size = New System.Drawing.Size(112, 30)
        Me.cmdme_Relatório.TabIndex = 1
        Me.cmdme_Relatório.Text = "&Relatório"
        Me.cmdme_Relatório.UseVisualStyleBackColor = True
        '
        'cmdme_terminar1
        '
        Me.cmdme_terminar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_terminar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_terminar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_terminar1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_terminar1.Location = New System.Drawing.Point(241, 34)
        Me.cmdme_terminar1.Name = "cmdme_terminar1"
        Me.cmdme_terminar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_terminar1.Size = New System.Drawing.Size(112, 30)
        Me.cmdme_terminar1.TabIndex = 2
        Me.cmdme_terminar1.Text = "&Terminar"
        Me.cmdme_terminar1.UseVisualStyleBackColor = True
        '
        '_SSTabme_TabPage2
        '
        Me._SSTabme_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabme_TabPage2.Controls.Add(Me.frame_4)
        Me._SSTabme_TabPage2.Controls.Add(Me.GroupBox3)
        Me._SSTabme_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabme_TabPage2.Name = "_SSTabme_TabPage2"
        Me._SSTabme_TabPage2.Size = New System.Drawing.Size(475, 420)
        Me._SSTabme_TabPage2.TabIndex = 2
        Me._SSTabme_TabPage2.Text = "Relatório"
        '
        'frame_4
        '
        Me.frame_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frame_4.Controls.Add(Me.lblEntradaDados)
        Me.frame_4.Controls.Add(Me.GridRelatorioDados)
        Me.frame_4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.frame_4.Location = New System.Drawing.Point(8, 3)
        Me.frame_4.Name = "frame_4"
        Me.frame_4.Padding = New System.Windows.Forms.Padding(0)
        Me.frame_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_4.Size = New System.Drawing.Size(456, 310)
        Me.frame_4.TabIndex = 0
        Me.frame_4.TabStop = False
        Me.frame_4.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(14, 30)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(426, 60)
        Me.lblEntradaDados.TabIndex = 67
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento Livre - Máxima Eficiência"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(14, 89)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(426, 205)
        Me.GridRelatorioDados.TabIndex = 66
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 310
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.cmdExcel)
        Me.GroupBox3.Controls.Add(Me.cmdme_terminar2)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 319)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(456, 93)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(104, 34)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 1
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdme_terminar2
        '
        Me.cmdme_terminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdme_terminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdme_terminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdme_terminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdme_terminar2.Location = New System.Drawing.Point(241, 34)
        Me.cmdme_terminar2.Name = "cmdme_terminar2"
        Me.cmdme_terminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdme_terminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdme_terminar2.TabIndex = 2
        Me.cmdme_terminar2.Text = "&Terminar"
        Me.cmdme_terminar2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'frmMaxEf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdme_cancelar
        Me.ClientSize = New System.Drawing.Size(480, 445)
        Me.Controls.Add(Me.SSTabme)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 23)
        Me.MaximizeBox = False
        Me.Name = "frmMaxEf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamento Livre - Máxima Eficiência"
        Me.SSTabme.ResumeLayout(False)
        Me._SSTabme_TabPage0.ResumeLayout(False)
        Me.frame_1.ResumeLayout(False)
        Me.frame_1.PerformLayout()
        Me.frame_2.ResumeLayout(False)
        Me.frame_2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me._SSTabme_TabPage1.ResumeLayout(False)
        Me.frame_3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me._SSTabme_TabPage2.ResumeLayout(False)
        Me.frame_4.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.lblme_resultados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblme_valores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
