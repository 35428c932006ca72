' Partial form class that holds grid column references, an Excel automation session,
' working-folder paths and Double fields for flow-related values, plus the designer disposal
' logic. Field initializers run when New is called, so the Excel Application object and the folder
' strings exist before InitializeComponent builds the controls.
Imports System.Drawing.Printing
Imports Microsoft.office.Interop.Excel
Imports System.IO
Imports System.Object

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesTuneisCritico
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn

    'Variaveis da automacao de aplicativo EXCEL;
    Dim xl As New Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Workbook, sheet and range stay Nothing until code opens a file, so callers must check them
    ''' before use.
    ''' </summary>
    Dim xlw As Workbook = Nothing
    Dim xsheet As Worksheet = Nothing
    Dim xrange As Microsoft.Office.Interop.Excel.Range = Nothing

    ''' <summary>
    ''' As a Byte, K holds only 0 to 255, and VB's default checked arithmetic throws
    ''' OverflowException past 255.
    ''' </summary>
    Dim K As Byte

    Dim caminhoExcel As String = ""

    ' Diretorios de trabalho
    Dim dirAtual As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
    ''' <summary>
    ''' Concatenated once at construction, so later changes to dirAtual do not update this path.
    ''' </summary>
    Dim dirCompleto As String = dirAtual + "\SisCCoH"

    Dim NOME_ARQUIVO_EXCEL As String = "SecoesTuneis.xlsm"
    Dim nomePlanilha As String = " "
    ''' <summary>
    ''' Holds the same folder as dirAtual but is Public, so other classes can read or change it.
    ''' </summary>
    Public path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
    Dim caminhoGrafico As String = Nothing


    ' Declaracao de variaveis simbolicas do modulo
    Private vazao As Double
    Private declividade As Double
    Private profundidade As Double
    Private profluxo As Double
    Private coefManningCalha As Double
    Private coefManningPlanicie As Double
    Private coefMaaningPlanicieE As Double
    Private velocidade As Double
    Private area As Double
    Private n_froude As Double
    Private perimetro As Double
    Private raiohid As Double
    Private prof_hid As Double
    ''' <summary>
    ''' Two-dimensional and unallocated, so it is Nothing until some code assigns or ReDims it.
    ''' </summary>
    Public Pontos(,) As Double
    Private vetPontos(,) As Double
    Private ladodir As Double
    Private ladoesq As Double
    Private nivelagua As Double

    Private flag As Boolean = True

    Private maxvaz As Double
    Private maxprof As Double
    Private minpt As Double
    Private elev As Double
    Private verificamin As Double
    Public fs As FileStream

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
