' Declares the designer-side fields of a Windows Forms dialog: the group boxes, the buttons, the
' progress bar, the timer, the save dialog, the label and the report grid with its four text
' columns. It also declares three module-level fields that hold the form's state. Option Strict
' Off allows implicit narrowing conversions and late binding in this class, so type mistakes show
' up at run time instead of compile time.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Designer container field for components owned by the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and assigning a new object
    ''' to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdCancelar_bacias As System.Windows.Forms.Button
    Friend WithEvents cmdCalcular_bacias As System.Windows.Forms.Button
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

    '
    '---------------------------------------------------------------------------------------
    '
    ' VARIÁVEIS GERAIS DO MÓDULO
    '
    Private Tipo_bacia As String
    ''' <summary>
    ''' At class level, Dim makes these fields Private and per instance, and each one starts at
    ''' zero.
    ''' </summary>
    Dim controleAba As Integer
    Dim controle As Integer
    '
    '----------------------------------------------------------------------------------------------------


End Class
