' Declares the designer-managed controls of a Windows Forms window (a tooltip, a label and a
' two-column data grid) plus form-level fields: a classification string, five Short values and an
' integer counter.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Windows
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmSkimmingFlow
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
	Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
	Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim Classificação As String

    ''' <summary>
    ''' Short holds only -32768 to 32767; under Option Strict Off a wider value assigned here
    ''' compiles but throws OverflowException at runtime if out of range.
    ''' </summary>
    Dim Auxiliar, W, K, BT, Qp As Short

    '*********VARIÁVEIS DO FORMULÁRIO DE SOBRE ESCADAS ***************************************************************
    Dim controleSkimming As Integer

End Class
