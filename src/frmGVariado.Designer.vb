Partial Class frmGVariado
    Inherits System.Windows.Forms.Form

    Public WithEvents optgv_retangular As System.Windows.Forms.RadioButton
    Public WithEvents optgv_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optgv_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optgv_circular As System.Windows.Forms.RadioButton
    Public WithEvents fragv_1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdgv_TabManning As System.Windows.Forms.Button
    Public WithEvents txtgv_variável6 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável5 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável4 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável1 As System.Windows.Forms.TextBox
    Public WithEvents lblgv_variável6 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável5 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável4 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável3 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável2 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável1 As System.Windows.Forms.Label
    Public WithEvents fragv_2 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents fragv_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdgv_vizualizar As System.Windows.Forms.Button
    Public WithEvents cmdgv_terminar As System.Windows.Forms.Button
    Public WithEvents cmdgv_Relatório As System.Windows.Forms.Button
    Public WithEvents fragv_4 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdgv_relatório2 As System.Windows.Forms.Button
    Public WithEvents cmdgv_terminar2 As System.Windows.Forms.Button
    Public WithEvents lblgv_tipocurva As System.Windows.Forms.Label
    Public WithEvents lblgv_curva As System.Windows.Forms.Label
    Public WithEvents fragv_8 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdgv_terminar3 As System.Windows.Forms.Button
    Public WithEvents fragv_12 As System.Windows.Forms.GroupBox
    Public WithEvents fragv_10 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabgv As System.Windows.Forms.TabControl
End Class
