' Designer half of a Windows Form class that also holds the form's shared state: control fields,
' Excel automation objects, folder paths and many numeric and text fields. The constructor builds
' the controls, and Dispose releases the designer's component container before the base form
' cleans up. Every field here is class-level, so any method of the partial class can read or
' change it between events.
Imports System.Math
Imports System.IO
Imports System.Globalization.NumberStyles
Imports System.Globalization.CultureInfo
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Drawing.Image
Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop
Imports System.Globalization.NumberFormatInfo
Imports System.Threading
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesTuneisGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields stay Nothing until
    ''' it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing is True), not
            ' during finalization, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents frameCond As System.Windows.Forms.GroupBox
    Friend WithEvents elevacaodados As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Elmontante As System.Windows.Forms.RadioButton
    Friend WithEvents Eljusante As System.Windows.Forms.RadioButton
    Friend WithEvents semCC As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Declarações"

    'Declara as variáveis da planilha excel
    Dim xl As New Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' xl uses As New, so an Excel Application COM object is started whenever the form is
    ''' constructed, before any workbook is opened.
    ''' </summary>
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet
    Dim xrange As Excel.Range = Nothing
    ''' <summary>
    ''' Byte holds 0 to 255, so with default overflow checking, going past 255 throws
    ''' OverflowException.
    ''' </summary>
    Dim K As Byte
    Dim caminhoExcel As String = "" 'Caminho do Arquivo da planilha Excel
    ''' <summary>
    ''' The per-user roaming application data folder, to which dirCompleto appends a subfolder with
    ''' a literal backslash, so this path form assumes Windows separators.
    ''' </summary>
    Dim dirAtual As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData).ToString
    Dim dirCompleto As String = dirAtual + "\SisCCoH"
    ''' <summary>
    ''' A macro-enabled workbook name, while caminhoExcel stays empty until it is given a value.
    ''' </summary>
    Dim NOME_ARQUIVO_EXCEL As String = "SecoesTuneisGV.xlsm"
    ''' <summary>
    ''' It starts as a single space, not an empty string, so an emptiness test on it is false at
    ''' first.
    ''' </summary>
    Dim nomePlanilha As String = " "
    'Vaariveis Gerais
    Public path As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData).ToString
    Dim caminhoGrafico As String = Nothing

    'Declara as variáveis
    Private vazao As Double
    Private declividade As Double
    Private profundidade As Double
    Private profluxo As Double
    Private coefManningCalha As Double
    Private coefManningPlanicie As Double
    Private coefMaaningPlanicieE As Double
    Private n_froude As Double
    Private perimetro As Double
    Private raiohid As Double
    Private prof_hid As Double
    ''' <summary>
    ''' It stays Nothing until it is sized with ReDim, so indexing it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public Pontos(,) As Double
    Private vetPontos(,) As Double
    Private ladodir As Double
    Private ladoesq As Double
    Private nivelagua As Double
    ''' <summary>
    ''' flag starts True and elev starts at 0, while the other Double fields default to 0.
    ''' </summary>
    Private flag As Boolean = True
    Private maxvaz As Double
    Private maxprof As Double
    Private minpt As Double
    Private elev As Double = 0
    Private intervalo_calc As Double
    Private prof_normal As Double
    Private prof_normal2 As Double
    Private prof_crit As Double
    ''' <summary>
    ''' These String fields default to Nothing, and VB's = operator treats Nothing as equal to "".
    ''' </summary>
    Private regime As String
    Private cont_JM As String
    Private controle As String
    Private el_SC As Double
    Private el_SO As Double
    Private NA_MJ As String
    Private interacoes As Double
    Private verificamin As Double

    ''' <summary>
    ''' Dispose here disposes only the component container, so whoever opens this stream must close
    ''' it.
    ''' </summary>
    Public fs As FileStream

#End Region
End Class
