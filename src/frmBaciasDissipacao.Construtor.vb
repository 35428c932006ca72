' Declares a Windows Forms form: its constructor, its disposal override and the controls it holds.
' These are three text boxes, many labels, three group boxes, three tab pages, two buttons and
' four picture boxes. The constructor calls the base Form constructor and then
' InitializeComponent, and it must do so before any control field is touched, since the fields
' stay Nothing until then. Each control is a Public WithEvents field, so other code can read and
' set it and handlers can attach through Handles clauses. Dispose releases the component container
' only on explicit disposal, then always lets the base form finish.
Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Instance field initializers like this run right after MyBase.New and before
    ''' InitializeComponent, so the value is already in place while the controls are built; as a
    ''' Short it can hold at most 32767.
    ''' </summary>
    Dim limiteColuna As Short = 2200

#Region "Código gerado pelo Windows Form Designer"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' MyBase.New has to be the first statement, so the underlying Form exists before any child
        ' control is created and added to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, not when the finalizer runs, so
        ' managed components are released only on that path.
        If Disposing Then
            ' components can stay Nothing when no component needed a container, so the guard
            ' avoids calling Dispose on a null reference.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base Form always gets to free its window handle and child
        ' controls.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves its
    ''' Handles-bound handlers to the new control and detaches them from the old one.
    ''' </summary>
    Public WithEvents lbllegenda_bacias As System.Windows.Forms.Label
    Public WithEvents txtLargura_bacias As System.Windows.Forms.TextBox
    Public WithEvents txtVazao_Bacias As System.Windows.Forms.TextBox
    Public WithEvents txtY1_bacias As System.Windows.Forms.TextBox
    Public WithEvents lblLargura_montante_bacias As System.Windows.Forms.Label
    Public WithEvents lblY1_bacias As System.Windows.Forms.Label
    Public WithEvents lblVazao_Bacias As System.Windows.Forms.Label
    Public WithEvents frabacias1 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBacias_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents lblRespVelocidade_saida_bacias As System.Windows.Forms.Label
    Public WithEvents lblVelocidade_saida_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Tipo_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_lL_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Y2_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Froude_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Energia_bacias As System.Windows.Forms.Label
    Public WithEvents lblTipo_bacias As System.Windows.Forms.Label
    Public WithEvents lblL_bacias As System.Windows.Forms.Label
    Public WithEvents lblY2_bacias As System.Windows.Forms.Label
    Public WithEvents lblFroude_bacias As System.Windows.Forms.Label
    Public WithEvents lblEnergia_bacias As System.Windows.Forms.Label
    Public WithEvents frabacias3 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBacias_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar2_bacias As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio2_bacias As System.Windows.Forms.Button
    Public WithEvents lblClassificacao_bacia As System.Windows.Forms.Label
    ''' <summary>
    ''' The four picture boxes are separate fields rather than an array, so code that picks one of
    ''' them at run time has to name each field.
    ''' </summary>
    Public WithEvents imgTipoIV As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoIII As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoII As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoI As System.Windows.Forms.PictureBox
    Public WithEvents lblm9_bacias As System.Windows.Forms.Label
    Public WithEvents lblIII_bacias As System.Windows.Forms.Label
    Public WithEvents lblL3_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespLIII_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespD_bacias As System.Windows.Forms.Label
    Public WithEvents lblD_bacias As System.Windows.Forms.Label
    Public WithEvents lblm8_bacias As System.Windows.Forms.Label
    Public WithEvents lbl4_bacias As System.Windows.Forms.Label
    Public WithEvents lblh4_bacias As System.Windows.Forms.Label
    Public WithEvents lblm7_bacias As System.Windows.Forms.Label
    Public WithEvents lbl333_bacias As System.Windows.Forms.Label
    Public WithEvents lblh3_bacias As System.Windows.Forms.Label
    Public WithEvents lblResph3_bacias As System.Windows.Forms.Label
    Public WithEvents lblm6_bacias As System.Windows.Forms.Label
    Public WithEvents lbl111_bacias As System.Windows.Forms.Label
    Public WithEvents lblh1_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespS3_bacias As System.Windows.Forms.Label
    Public WithEvents lblm5_bacias As System.Windows.Forms.Label
    Public WithEvents lbl33_bacias As System.Windows.Forms.Label
    Public WithEvents lblS3_bacias As System.Windows.Forms.Label
    Public WithEvents lbl1_bacias As System.Windows.Forms.Label
    Public WithEvents lblw1_bacias As System.Windows.Forms.Label
    Public WithEvents lblm1_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespw1_bacias As System.Windows.Forms.Label
    Public WithEvents lblA_bacias As System.Windows.Forms.Label
    Public WithEvents lblB_bacias As System.Windows.Forms.Label
    Public WithEvents lblC_bacias As System.Windows.Forms.Label
    Public WithEvents lblS1_bacias As System.Windows.Forms.Label
    Public WithEvents lbl11_bacias As System.Windows.Forms.Label
    Public WithEvents lblm4_bacias As System.Windows.Forms.Label
    Public WithEvents lblm2_bacias As System.Windows.Forms.Label
    Public WithEvents lblw3_bacias As System.Windows.Forms.Label
    Public WithEvents lbl3_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespA_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespw3_bacias As System.Windows.Forms.Label
    Public WithEvents lblResph4_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespB_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespS1_bacias As System.Windows.Forms.Label
    Public WithEvents lblRespC_bacias As System.Windows.Forms.Label
    Public WithEvents lblResph1_bacias As System.Windows.Forms.Label
    Public WithEvents fraEscadas5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBacias_TabPage2 As System.Windows.Forms.TabPage
#End Region
End Class
