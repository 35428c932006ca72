' Declares a Windows form's controls (six radio buttons, three label and text box pairs, two
' buttons, result labels, a save dialog, a progress bar, a timer and a two-column grid) along with
' a few private counters. The constructor calls InitializeComponent, which builds these controls.
' Dispose releases the components container only on explicit disposal, then always hands off to
' the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' In VB the base constructor call must come first in a constructor, so the base form
        ' exists before InitializeComponent adds controls to it.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when the call comes from the finalizer, and other managed objects may
        ' already be collected by then, so the container is released only when it is True.
        If Disposing Then
            ' The container can still be Nothing if no component was ever added to it, and this
            ' check avoids a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed whatever Disposing holds, so its own resources are always
        ' released.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields, so assigning a new control moves those
    ''' handlers to it.
    ''' </summary>
    Public WithEvents optcr_circular As System.Windows.Forms.RadioButton
    Public WithEvents optcr_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optcr_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optcr_retangular As System.Windows.Forms.RadioButton
    Public WithEvents fracr_1 As System.Windows.Forms.GroupBox
    Public WithEvents optcr_vazão As System.Windows.Forms.RadioButton
    Public WithEvents optcr_profundidade As System.Windows.Forms.RadioButton
    Public WithEvents fracr_2 As System.Windows.Forms.GroupBox
    Public WithEvents txtcr_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtcr_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtcr_variável1 As System.Windows.Forms.TextBox
    Public WithEvents lblcr_variável3 As System.Windows.Forms.Label
    Public WithEvents lblcr_variável2 As System.Windows.Forms.Label
    Public WithEvents lblcr_variável1 As System.Windows.Forms.Label
    Public WithEvents fracr_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcr_calcular As System.Windows.Forms.Button
    Public WithEvents cmdcr_cancelar As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents lblcr_resultados9 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados99 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados44 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

    ''' <summary>
    ''' Byte holds 0 to 255 and Int16 holds -32768 to 32767, and with default overflow checking,
    ''' storing a value outside those ranges throws OverflowException.
    ''' </summary>
    Private K As Byte, W As Byte, BT As Int16
    Private controleCritico As Integer
    Private numerotxt As Integer
    ''' <summary>
    ''' VB runs field initialisers right after the base constructor, so this value is already set
    ''' when InitializeComponent runs.
    ''' </summary>
    Private limiteColuna As Integer = 3290

End Class
