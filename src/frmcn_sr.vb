' Declares a Windows Forms form's controls (labels, group box, progress bar, timer, save dialog
' and a data grid with text columns) and some working fields, creating them when the form is
' constructed and releasing its component container when it is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only when Disposing is True; when it is False, only the
        ' base cleanup below runs.
        If Disposing Then
            ' The container can be Nothing, so it is checked before being disposed.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs in both cases, after the components.
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ToolTip1 lacks WithEvents, so no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim Auxiliar As Short
    ''' <summary>
    ''' Auxil1 and Auxil2 have upper bound 5, so each holds six Single values, indexes 0 to 5.
    ''' </summary>
    Dim W, K, BT, Qp As Short, Auxil1(5), Auxil2(5) As Single, controleSecoes As Integer, numerotxt As Integer
    ''' <summary>
    ''' Each new instance sets limiteColuna to 3090 during field initialization, before the
    ''' constructor body runs.
    ''' </summary>
    Dim limiteColuna As Integer = 3090

End Class
