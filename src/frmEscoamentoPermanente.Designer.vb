Partial Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    Public WithEvents txtcs_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtcs_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtcs_variável1 As System.Windows.Forms.TextBox
    Public WithEvents cmdcs_Tab2 As System.Windows.Forms.Button
    Public WithEvents cmdcs_Tab1 As System.Windows.Forms.Button
    Public WithEvents lblcs_variável4 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável3 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável2 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável1 As System.Windows.Forms.Label
    Public WithEvents fracs_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_calcular As System.Windows.Forms.Button
    Public WithEvents cmdcs_cancelar As System.Windows.Forms.Button
    Public WithEvents _SSTabcs_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmdcs_terminar As System.Windows.Forms.Button
    Public WithEvents cmdcs_relatório As System.Windows.Forms.Button
    Public WithEvents lblcs_resultados11 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados22 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados33 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados1 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados2 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados3 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados4 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados5 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados6 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados7 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados8 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados77 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados88 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados66 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados55 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados44 As System.Windows.Forms.Label
    Public WithEvents fracs_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_calcularHf As System.Windows.Forms.Button
    Public WithEvents txtcs_Hf As System.Windows.Forms.TextBox
    Public WithEvents lblcs_Hf1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblcs_Hf3 As System.Windows.Forms.Label
    Public WithEvents lblcs_Hf2 As System.Windows.Forms.Label
    Public WithEvents _SSTabcs_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents fracs_11 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_terminar2 As System.Windows.Forms.Button
    Public WithEvents _SSTabcs_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTabcs As System.Windows.Forms.TabControl
End Class
