' Declares the form's progress bar, timer, labels and two-column grid, plus private fields for the
' selected options and text settings; with Option Strict Off, values can narrow implicitly into
' the Short and Integer fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handlers attach to the grid by name.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' At class level, Dim makes these private instance fields, each starting at zero.
    ''' </summary>
    Dim opcao_material, opcao_tipo, opcao_condição As Short
    Dim Regime_bueiro As String
    Dim Funcionamento_bueiro As String
    Dim Nova_alternativa As String
    Dim controleBueiros As Integer
    Dim tipoCanal As String
    Dim limitecoluna As Integer

End Class
