' Declares the window's controls as WithEvents fields and a few private working fields, creates
' the controls in the constructor, and releases the component container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, any method of this class can attach to these controls' events through a
    ''' Handles clause, and assigning a new control to a field moves that attachment to it.
    ''' </summary>
    Public WithEvents optcs_FUniversal As System.Windows.Forms.RadioButton
    Public WithEvents optcs_HazenWilliams As System.Windows.Forms.RadioButton
    Public WithEvents cmdcs_ajuda As System.Windows.Forms.Button
    Public WithEvents fracs_1 As System.Windows.Forms.GroupBox
    Public WithEvents optcs_vazãoD As System.Windows.Forms.RadioButton
    Public WithEvents optcs_diâmetroV As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vzv As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vzpcu As System.Windows.Forms.RadioButton
    Public WithEvents optcs_dpcu As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vpcu As System.Windows.Forms.RadioButton
    Public WithEvents fracs_2 As System.Windows.Forms.GroupBox
    Public WithEvents txtcs_variável4 As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim W As Byte
    ''' <summary>
    ''' An upper bound of 5 gives each array six Int16 elements, indices 0 through 5, all starting
    ''' at zero.
    ''' </summary>
    Dim Auxil1(5) As Int16, Auxil2(5) As Int16
    Dim controleEscPermanente As Int32

    ''' <summary>
    ''' This initializer runs each time an instance is created, before the constructor body.
    ''' </summary>
    Dim limiteColuna As Int32 = 3090

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are disposed only when Disposing is True, not when the call comes from
        ' finalization.
        If Disposing Then
            ' The Nothing check keeps disposal from throwing NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whatever the flag is, so the Form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
