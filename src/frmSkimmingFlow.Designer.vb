Partial Class frmSkimmingFlow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Dim Auxil1(5) As Single
	Dim Auxil2(5) As Single
	Dim limiteColuna As Integer = 2230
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
	Public WithEvents txtAltura_degr_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtLargura_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtComprimento_Escada As System.Windows.Forms.TextBox
	Public WithEvents txtAltura_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtVazao_Escadas As System.Windows.Forms.TextBox
	Public WithEvents lblAltura_degr_Escadas As System.Windows.Forms.Label
	Public WithEvents lblLargura_Escadas As System.Windows.Forms.Label
	Public WithEvents lblComprimento_Escadas As System.Windows.Forms.Label
	Public WithEvents lblVazao_Escadas As System.Windows.Forms.Label
	Public WithEvents lblAltura_Total_Escadas As System.Windows.Forms.Label
	Public WithEvents fraEscadas1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancelar_Escadas As System.Windows.Forms.Button
	Public WithEvents cmdCalcular_Escadas As System.Windows.Forms.Button
	Public WithEvents lbllegenda_Escadas As System.Windows.Forms.Label
	Public WithEvents _SSTabEscadas_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents cmdRelatorio1_Escadas As System.Windows.Forms.Button
	Public WithEvents cmdVisualizar_Escadas As System.Windows.Forms.Button
	Public WithEvents cmdTerminar1_Escadas As System.Windows.Forms.Button
	Public WithEvents fraEscadas3 As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabEscadas_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents cmdRelatorio2_Escadas As System.Windows.Forms.Button
	Public WithEvents cmdTerminar2_Escadas As System.Windows.Forms.Button
	Public WithEvents lblL2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblS2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblHw2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblAlt_Total2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblAngulo2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblProfVertice2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblProf_critica2_Escadas As System.Windows.Forms.Label
	Public WithEvents lblClassificacao_Escadas As System.Windows.Forms.Label
	Public WithEvents imgTipoA19 As System.Windows.Forms.PictureBox
	Public WithEvents imgTipoB As System.Windows.Forms.PictureBox
	Public WithEvents imgTipoA55 As System.Windows.Forms.PictureBox
	Public WithEvents lbl09_Escadas As System.Windows.Forms.Label
	Public WithEvents lblProfVertice_Escadas As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblM4_Escadas As System.Windows.Forms.Label
	Public WithEvents lblW_Escadas As System.Windows.Forms.Label
	Public WithEvents lblH_Escadas As System.Windows.Forms.Label
	Public WithEvents lblL_Escadas As System.Windows.Forms.Label
	Public WithEvents lblS_Escadas As System.Windows.Forms.Label
	Public WithEvents lblgrau_Escadas As System.Windows.Forms.Label
	Public WithEvents lblteta_Escadas As System.Windows.Forms.Label
	Public WithEvents lblM2_Escadas As System.Windows.Forms.Label
	Public WithEvents lbldam_Escadas As System.Windows.Forms.Label
	Public WithEvents lblAlt_Total_Escadas As System.Windows.Forms.Label
	Public WithEvents lblM_Escadas As System.Windows.Forms.Label
	Public WithEvents lblC_escadas As System.Windows.Forms.Label
	Public WithEvents lblProf_critica_Escadas As System.Windows.Forms.Label
	Public WithEvents fraEscadas5 As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabEscadas_TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents cmdTerminar3_Escadas As System.Windows.Forms.Button
	Public WithEvents fraEscadas7 As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabEscadas_TabPage5 As System.Windows.Forms.TabPage
	Public WithEvents SSTabEscadas As System.Windows.Forms.TabControl
#End Region 
End Class
