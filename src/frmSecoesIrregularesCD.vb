' Declares the class-level state of a Windows form: a running Excel instance with workbook, sheet
' and range handles, a workbook path under the user's application data folder, and Double, String
' and array fields that every method of the partial class shares.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Text
Imports System.Windows

Partial Public Class frmSecoesIrregularesCD
    ''' <summary>
    ''' The initializer runs when the form is constructed, before InitializeComponent, so creating
    ''' the form starts an Excel process.
    ''' </summary>
    Dim xl As New Excel.Application
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet
    Dim xrange As Excel.Range = Nothing
    Dim K As Byte

    Dim caminhoExcel As String = ""
    Dim dirAtual As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()
    ''' <summary>
    ''' Concatenated with a backslash, so the folder is a direct child of the application data
    ''' folder.
    ''' </summary>
    Dim dirCompleto As String = dirAtual + "\SisCCoH"
    ''' <summary>
    ''' The .xlsm extension marks a macro-enabled workbook.
    ''' </summary>
    Dim NOME_ARQUIVO_EXCEL As String = "SecoesIrregularesCD.xlsm"
    Dim nomePlanilha As String = " "
    Public path As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()
    Private caminhoGrafico As String = Nothing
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
    ''' Declared without bounds, so it stays Nothing until a method allocates it.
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
    Private elev As Double = 0
    Private intervalo_calc As Double
    Private prof_normal As Double
    Private prof_normal2 As Double
    Private prof_crit As Double
    Private regime As String
    Private cont_JM As String
    Private controle As String
    Private el_SC As Double
    Private el_SO As Double
    Private NA_MJ As String
    Private interacoes As Double
    Private intervalo_calcantigo As Double
    Private verifitxt As Double
    Private verifineg As Double
    Public fs As System.IO.FileStream

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
