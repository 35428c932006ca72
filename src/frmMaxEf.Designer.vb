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
    Public WithEvents _SSTabme_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _SSTabme_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents frame_1 As System.Windows.Forms.GroupBox
    Public WithEvents optme_retangular As System.Windows.Forms.RadioButton
    Public WithEvents optme_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optme_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optme_circular As System.Windows.Forms.RadioButton
    Public WithEvents frame_2 As System.Windows.Forms.GroupBox
    Public WithEvents lblme_variável1 As System.Windows.Forms.Label
    Public WithEvents lblme_variável2 As System.Windows.Forms.Label
    Public WithEvents lblme_variável3 As System.Windows.Forms.Label
    Public WithEvents lblme_variável4 As System.Windows.Forms.Label
    Public WithEvents txtme_variável1 As System.Windows.Forms.TextBox
    Public WithEvents txtme_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtme_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtme_variável4 As System.Windows.Forms.TextBox
    Public WithEvents cmdme_TabManning As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdme_calcular As System.Windows.Forms.Button
    Public WithEvents cmdme_cancelar As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents frame_3 As System.Windows.Forms.GroupBox
    Public lblme_resultados(7), lblme_valores(7) As System.Windows.Forms.Label
    Public WithEvents cmdme_Relatório As System.Windows.Forms.Button
    Public WithEvents cmdme_terminar1 As System.Windows.Forms.Button
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents cmdme_terminar2 As System.Windows.Forms.Button

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SSTabme = New System.Windows.Forms.TabControl()
        Me._SSTabme_TabPage0 = New System.Windows.Forms.TabPage("Dados")
        Me._SSTabme_TabPage1 = New System.Windows.Forms.TabPage("Resultados")
        Me._SSTabme_TabPage2 = New System.Windows.Forms.TabPage("Relatório")
        Me.frame_1 = New System.Windows.Forms.GroupBox() With {.Text = "Tipo de seção :", .Location = New Point(8, 8), .Size = New Size(456, 75)}
        Me.optme_retangular = New System.Windows.Forms.RadioButton() With {.Text = "Retangular", .Location = New Point(16, 30), .Size = New Size(105, 24)}
        Me.optme_trapezoidal = New System.Windows.Forms.RadioButton() With {.Text = "Trapezoidal", .Location = New Point(126, 30), .Size = New Size(105, 24)}
        Me.optme_triangular = New System.Windows.Forms.RadioButton() With {.Text = "Triangular", .Location = New Point(236, 30), .Size = New Size(105, 24)}
        Me.optme_circular = New System.Windows.Forms.RadioButton() With {.Text = "Circular", .Location = New Point(346, 30), .Size = New Size(100, 24)}
        Me.frame_2 = New System.Windows.Forms.GroupBox() With {.Text = "Dados necessários:", .Location = New Point(8, 90), .Size = New Size(456, 165)}
        Me.lblme_variável1 = New System.Windows.Forms.Label() With {.Location = New Point(16, 28), .Size = New Size(250, 24)}
        Me.lblme_variável2 = New System.Windows.Forms.Label() With {.Location = New Point(16, 60), .Size = New Size(250, 24)}
        Me.lblme_variável3 = New System.Windows.Forms.Label() With {.Location = New Point(16, 92), .Size = New Size(250, 24)}
        Me.lblme_variável4 = New System.Windows.Forms.Label() With {.Location = New Point(16, 124), .Size = New Size(250, 24)}
        Me.txtme_variável1 = New System.Windows.Forms.TextBox() With {.Location = New Point(276, 28), .Size = New Size(100, 24), .Enabled = False}
        Me.txtme_variável2 = New System.Windows.Forms.TextBox() With {.Location = New Point(276, 60), .Size = New Size(100, 24), .Enabled = False}
        Me.txtme_variável3 = New System.Windows.Forms.TextBox() With {.Location = New Point(276, 92), .Size = New Size(100, 24), .Enabled = False}
        Me.txtme_variável4 = New System.Windows.Forms.TextBox() With {.Location = New Point(276, 124), .Size = New Size(100, 24), .Enabled = False}
        Me.cmdme_TabManning = New System.Windows.Forms.Button() With {.Text = "n", .Location = New Point(384, 58), .Size = New Size(40, 26), .Enabled = False}
        Me.GroupBox1 = New System.Windows.Forms.GroupBox() With {.Text = "Comandos", .Location = New Point(8, 262), .Size = New Size(456, 125)}
        Me.cmdme_calcular = New System.Windows.Forms.Button() With {.Text = "C&alcular", .Location = New Point(104, 28), .Size = New Size(120, 26)}
        Me.cmdme_cancelar = New System.Windows.Forms.Button() With {.Text = "&Cancelar", .Location = New Point(233, 28), .Size = New Size(120, 26)}
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar() With {.Location = New Point(104, 62), .Size = New Size(249, 23)}
        Me.cmdOk = New System.Windows.Forms.Button() With {.Text = "&Ok", .Location = New Point(185, 91), .Size = New Size(84, 23), .Enabled = False}
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.frame_3 = New System.Windows.Forms.GroupBox() With {.Text = "Parâmetros Hidráulicos : ", .Location = New Point(8, 8), .Size = New Size(456, 290)}
        Me.cmdme_Relatório = New System.Windows.Forms.Button() With {.Text = "&Relatório", .Location = New Point(104, 310), .Size = New Size(120, 26)}
        Me.cmdme_terminar1 = New System.Windows.Forms.Button() With {.Text = "&Terminar", .Location = New Point(233, 310), .Size = New Size(120, 26)}
        Me.lblEntradaDados = New System.Windows.Forms.Label() With {.Location = New Point(14, 8), .Size = New Size(426, 50), .BackColor = Color.Gray, .ForeColor = Color.White, .TextAlign = ContentAlignment.MiddleCenter,
            .Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & ControlChars.CrLf & "Escoamento Livre - Máxima Eficiência"}
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView() With {.Location = New Point(14, 58), .Size = New Size(426, 260), .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .ColumnHeadersVisible = False, .RowHeadersVisible = False, .BackgroundColor = Color.White, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical}
        Me.cmdExcel = New System.Windows.Forms.Button() With {.Text = "Exportar para Excel", .Location = New Point(104, 330), .Size = New Size(120, 26)}
        Me.cmdme_terminar2 = New System.Windows.Forms.Button() With {.Text = "&Terminar", .Location = New Point(233, 330), .Size = New Size(120, 26)}
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.GridRelatorioDados.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "Coluna1", .Width = 310})
        Me.GridRelatorioDados.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "Coluna2", .Width = 110})
        For I As Integer = 0 To 7
            lblme_resultados(I) = New System.Windows.Forms.Label() With {.Location = New Point(16, 28 + 32 * I), .Size = New Size(250, 24)}
            lblme_valores(I) = New System.Windows.Forms.Label() With {.Location = New Point(276, 28 + 32 * I), .Size = New Size(150, 24), .BorderStyle = BorderStyle.Fixed3D}
            Me.frame_3.Controls.Add(lblme_resultados(I))
            Me.frame_3.Controls.Add(lblme_valores(I))
        Next
        Me.frame_1.Controls.AddRange(New Control() {Me.optme_retangular, Me.optme_trapezoidal, Me.optme_triangular, Me.optme_circular})
        Me.frame_2.Controls.AddRange(New Control() {Me.lblme_variável1, Me.lblme_variável2, Me.lblme_variável3, Me.lblme_variável4, Me.txtme_variável1, Me.txtme_variável2, Me.txtme_variável3, Me.txtme_variável4, Me.cmdme_TabManning})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.cmdme_calcular, Me.cmdme_cancelar, Me.ProgressBar1, Me.cmdOk})
        Me._SSTabme_TabPage0.Controls.AddRange(New Control() {Me.frame_1, Me.frame_2, Me.GroupBox1})
        Me._SSTabme_TabPage1.Controls.AddRange(New Control() {Me.frame_3, Me.cmdme_Relatório, Me.cmdme_terminar1})
        Me._SSTabme_TabPage2.Controls.AddRange(New Control() {Me.lblEntradaDados, Me.GridRelatorioDados, Me.cmdExcel, Me.cmdme_terminar2})
        Me.SSTabme.Controls.AddRange(New Control() {Me._SSTabme_TabPage0, Me._SSTabme_TabPage1, Me._SSTabme_TabPage2})
        Me.SSTabme.Location = New Point(0, 0)
        Me.SSTabme.Size = New Size(480, 425)
        '
        'frmMaxEf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdme_cancelar
        Me.ClientSize = New System.Drawing.Size(480, 425)
        Me.Controls.Add(Me.SSTabme)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMaxEf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamento Livre - Máxima Eficiência"
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
