Partial Class frmcn_sr
    Inherits System.Windows.Forms.Form

    Public WithEvents lblsr_ProfFluxo As System.Windows.Forms.Label
    Public WithEvents lblsr_VCorte As System.Windows.Forms.Label
    Public WithEvents lblsr_ARevestimento As System.Windows.Forms.Label
    Public WithEvents lblsr_ASuperficial As System.Windows.Forms.Label
    Public WithEvents frasr_7 As System.Windows.Forms.GroupBox
    Public WithEvents cmdsr_Relatório2 As System.Windows.Forms.Button
    Public WithEvents cmdsr_terminar2 As System.Windows.Forms.Button
    Public WithEvents frasr_8 As System.Windows.Forms.GroupBox
    Public WithEvents cmdsr_calcular2 As System.Windows.Forms.Button
    Public WithEvents frasr_9 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabcn_sr_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents frasr_11 As System.Windows.Forms.GroupBox
    Public WithEvents cmdsr_terminar3 As System.Windows.Forms.Button
    Public WithEvents frasr_12 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabcn_sr_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabcn_sr As System.Windows.Forms.TabControl
End Class
