' Partial Windows Forms class that declares a form's controls and its working state: two public
' buttons, an OK button, two radio buttons, three data grids with text columns, a chart, a
' progress bar, a timer, a save dialog and labels. The constructor builds them through
' InitializeComponent, and Dispose releases the components container before the base form cleans
' up. The private fields give the form's code shared counters and flags, small arrays, two large
' Single arrays, string control values and two Double values.
Imports System.Windows.Forms
Imports System.Math
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call; when Disposing is
        ' False, the finalizer path leaves them alone, because they may already have been
        ' finalized.
        If Disposing Then
            ' The container stays Nothing if the designer added no components, so the check avoids
            ' a null reference on dispose.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base Form always frees its window handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public, unlike the other controls, so code outside the class can reach these buttons.
    ''' WithEvents lets Handles clauses wire their Click events.
    ''' </summary>
    Public WithEvents cmdgv_calcular As System.Windows.Forms.Button
    Public WithEvents cmdgv_cancelar As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents optgv_Profundidade As System.Windows.Forms.RadioButton
    Friend WithEvents optgv_deltaX As System.Windows.Forms.RadioButton
    Friend WithEvents GridPontosGV As System.Windows.Forms.DataGridView
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents grafico As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioPontos As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' One As clause in a Dim types every name in the list, so all six are Short, with a range of
    ''' -32768 to 32767.
    ''' </summary>
    Dim Grid, Calcular, K, BT, Erro, Grid1 As Short
    ''' <summary>
    ''' VB bounds are inclusive, so each of these arrays has eight elements, indexed 0 to 7.
    ''' </summary>
    Dim Aux1(7), Aux2(7) As Single
    Dim Vis1(8), Vis2(8) As Object
    ''' <summary>
    ''' Each array holds 100001 Singles, about 400 KB, allocated when the form is constructed.
    ''' </summary>
    Dim ProfNormal(100000), ProfCrítico(100000) As Single
    Dim Tipo As String
    Dim controleGVariado As Integer
    Dim controleAba As String
    Dim controleCalcular As String
    Dim existeErro As Boolean = False
    Dim profundidadeNormal, profundidadeCritica As Double
    ''' <summary>
    ''' Field initializers run before the constructor body, so this value and existeErro are already
    ''' set when InitializeComponent runs.
    ''' </summary>
    Dim limiteColuna As Integer = 1530

End Class
