' Declares the designer half of a Windows Forms partial class: the constructor builds the child
' controls, and Dispose releases the designer's component container. Fields hold the controls, an
' Excel interop application with workbook, sheet and range references, and Double values for
' inputs and results. Apart from their initializers, none of these fields is read or written here,
' so the form's behaviour sits in the other half of the class.
Imports Excel = Microsoft.Office.Interop.Excel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before anything uses the control fields, because each of them
    ''' stays Nothing until it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still releases its own resources even if
        ' disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxPontos As System.Windows.Forms.PictureBox
    Friend WithEvents lblDistanciaCDResp As System.Windows.Forms.Label
    Friend WithEvents lblDistanciaCDText As System.Windows.Forms.Label
    Friend WithEvents lblAnguloPontoResp As System.Windows.Forms.Label
    Friend WithEvents lblAnguloPontoText As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBoxTrapezoidal As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRetangular As System.Windows.Forms.PictureBox
    Friend WithEvents lblLarguraResp As System.Windows.Forms.Label
    Friend WithEvents lblLarguraText As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents txtBaseMenor As System.Windows.Forms.TextBox
    Friend WithEvents lblBaseMenor As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim controleSecao As Integer 'Controle que determina se a seção que o usuário está checando é a mesma da que está no BD
    Dim controleErro As Integer 'Controle se caso o programa encontre um erro na entrada de dados
    ''' <summary>
    ''' Field initializers run as each form object is constructed, before the body of New, so every
    ''' new form starts an Excel application instance before InitializeComponent runs.
    ''' </summary>
    Dim xl As New Excel.Application
    ''' <summary>
    ''' The workbook, sheet and range start as Nothing and stay that way until they are assigned.
    ''' </summary>
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet = Nothing
    Dim xrange As Excel.Range = Nothing
    Dim caminhoExcel As String = " "

    ''' <summary>
    ''' These Double fields start at 0 until they are assigned.
    ''' </summary>
    Dim velocidade As Double
    Dim largura As Double
    Dim raioEixo As Double
    Dim numeroFroude As Double
    Dim inclinacao As Double
    Dim ynormal As Double
    Dim baseMenor As Double
    Dim deltaYsub As Double
    Dim deltaYsuper As Double
    Dim Ytotal As Double
    Dim larguraTopo As Double
    Dim anguloOnda As Double
    Dim L As Double
    Dim L2 As Double
    Dim L3 As Double
    Dim L5 As Double
    Dim anguloOnda2 As Double
    Dim AnguloPonto As Double
    Dim distanciaEF As Double
    Dim distanciaCD As Double

End Class
