' Declares the controls and fields of a Windows Forms window: option buttons, result labels, a
' two-column grid, buttons, a progress bar, a timer and a save dialog. The constructor builds the
' form through InitializeComponent, and Dispose releases the components container before handing
' off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets Handles clauses bind event handlers to them. Being Public,
    ''' other code can read or set them directly.
    ''' </summary>
    Public WithEvents optCircular_ressalto As System.Windows.Forms.RadioButton
    Public WithEvents optTriangular_ressalto As System.Windows.Forms.RadioButton
    Public WithEvents optTrapezoidal_ressalto As System.Windows.Forms.RadioButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdInformacao_declividade As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProf_montante_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblFroud2_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblPerda_carga_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblCompr_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblVeloc2_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblVeloc1_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblProf_jusante_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblFroud1_ressalto As System.Windows.Forms.Label
    Friend WithEvents cmdExcel As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid is declared together with its two text columns, Coluna1 and Coluna2.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Public Foco_ressalto As String
    Dim opcao1 As Short
    Dim opcao As Short
    Dim cheque As Short
    Dim controleRessalto As Int32
    Dim numerotxt As Integer


#Region "OBJETOS - eventos"
    ''' <summary>
    ''' This initializer runs during construction, before InitializeComponent is called.
    ''' </summary>
    Dim limiteColuna As Integer = 2230

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be constructed first, because InitializeComponent creates controls
        ' that are added to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call. Managed components are released only
        ' in that case, not during finalization.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths, so the base form always cleans up its own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
