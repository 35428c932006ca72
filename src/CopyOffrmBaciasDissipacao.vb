' Declares the controls of a Windows Forms window as a partial class: a save dialog, five group
' boxes, three buttons, a progress bar, a timer, a label and a data grid with four text columns,
' plus four private fields. Importing System.Math lets Math members be called unqualified.
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class CopyOffrmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses,
    ''' and Friend makes the controls visible across the assembly.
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

    ''' <summary>
    ''' A class-level Dim is Private, so these fields have the same access as controleAba.
    ''' </summary>
    Dim Tipo_bacia As String
    Private controleAba As Int32
    Dim controle As Integer
    Dim limiteColuna As Int32

End Class
