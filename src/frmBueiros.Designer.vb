Partial Class frmBueiros
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        limitecoluna = 2580
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _SSTabBueiros_TabPage0 As TabPage
    Public WithEvents cmdTerminar1_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio1_bueiro As System.Windows.Forms.Button
    Public WithEvents lblResultado2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado3_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado4_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado5_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado6_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta3_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta4_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta5_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta6_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado1_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta1_bueiro As System.Windows.Forms.Label
    Public WithEvents frabueiro5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage1 As TabPage
    Public WithEvents cmdTerminar2_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio2_bueiro As System.Windows.Forms.Button
    Public WithEvents lblLegenda2_figura As System.Windows.Forms.Label
    Public WithEvents lblLegenda1_figura As System.Windows.Forms.Label
    Public WithEvents imgOrificio_transitorio As PictureBox
    Public WithEvents imgOrificio_normal As PictureBox
    Public WithEvents imgCanal_supercritico As PictureBox
    Public WithEvents imgConduto_forcado As PictureBox
    Public WithEvents pctbase_bueiro As Panel
    Public WithEvents lblHHH_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHm2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblH_aterro_bueiro As System.Windows.Forms.Label
    Public WithEvents lblaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblMaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblL2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblh2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblU2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblProf_critica2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblD_H_bueiro As System.Windows.Forms.Label
    Public WithEvents lblD1_H1_bueiro As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblL2_bueiros As System.Windows.Forms.Label
    Public WithEvents lbh2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblU2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblYc_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHJ_bueiros As System.Windows.Forms.Label
    Public WithEvents lblj_bueiros As System.Windows.Forms.Label
    Public WithEvents lblMi_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHj_bueiro As System.Windows.Forms.Label
    Public WithEvents H As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage2 As TabPage
    Public WithEvents cmdTerminar3_bueiro As System.Windows.Forms.Button
    Public WithEvents frabueiro9 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage3 As TabPage
    Public WithEvents SSTabBueiros As TabControl
End Class
