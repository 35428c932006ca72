Partial Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

    Public WithEvents lblcr_resultados55 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados66 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados88 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados77 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados8 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados7 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados6 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados5 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados4 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados3 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados2 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados1 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados33 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados22 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados11 As System.Windows.Forms.Label
    Public WithEvents fracr_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Public WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents fracr_11 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcr_terminar2 As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTabcr As System.Windows.Forms.TabControl
End Class
