Imports System.IO   'Streams criados para leitura do arquivo de entrada de dados, arquivo de saída geral, arquivo de extensão do arquivo de entrada
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Runtime.InteropServices.Marshal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesTuneisUniforme                                        'Área de declaração de variáveis
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdsir_TabManning As System.Windows.Forms.Button
    ''' <summary>
    ''' This name contains an accented letter, so the file must keep an encoding that preserves it.
    ''' </summary>
    Friend WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Friend WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' As a field initializer, this starts an Excel instance as soon as the form is constructed,
    ''' before InitializeComponent runs. That out-of-process Excel instance has a lifetime separate
    ''' from the form's.
    ''' </summary>
    Dim xl As New Microsoft.Office.Interop.Excel.Application
    Dim xlw As Workbook = Nothing
    Dim xsheet As Worksheet = Nothing
    Dim xrange As Range = Nothing
    Private K As Byte
    Dim caminhoExcel As String = ""
    Dim dirAtual As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString                               'retorna a pasta de usuários padrão do windows
    ''' <summary>
    ''' GetFolderPath returns the folder with no trailing separator, hence the leading backslash
    ''' here.
    ''' </summary>
    Dim dirCompleto As String = dirAtual + "\SisCCoH" 'diretório completo para gravação do arquivo de dados que será usado pelo gerenciador gráfico
    Dim NOME_ARQUIVO_EXCEL As String = "SecoesTuneis.xlsm"
    ''' <summary>
    ''' Starts as a single space rather than an empty string, so a test for an empty name does not
    ''' tell whether a sheet was chosen.
    ''' </summary>
    Dim nomePlanilha As String = " "
    ''' <summary>
    ''' Visual Basic names ignore case, so this field hides System.IO.Path inside the class. Path
    ''' members must be written as IO.Path here.
    ''' </summary>
    Public path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString             'retorna a pasta de usuários padrão do windows
    Dim caminhoGrafico As String = Nothing
    Dim vazao As Double                                                             'vazão em m3/s
    Dim declividade As Double                                                       'declividade de fundo em m/m
    Dim profundidade As Double                                                      'profundidade das águas da calha principal em m
    Dim profluxo As Double
    ''' <summary>
    ''' Manning ties together the four unknowns the user can pick: Q = (1/n)·A·R^(2/3)·S^(1/2). For
    ''' n = 0.015, A = 2 m², R = 0.4 m and S = 0.001, Q ≈ 2.29 m³/s.
    ''' </summary>
    Dim coefManningCalha As Double                                                  'coeficiente de manning da calha central m-1/3.s
    Dim coefManningPlanicie As Double                                               'coeficiente de manning da planicie direita m-1/3.s
    Dim coefMaaningPlanicieE As Double                                              'coeficiente de manning da planicie esquerda m-1/3.s
    Dim velocidade As Double                                                        'velocidade média sobre toda a seção m/s
    Dim area As Double                                                              'variável auxiliar m2
    ''' <summary>
    ''' Fr = V / √(g·Dh). V = 1.14 m/s with Dh = 0.4 m gives about 0.58, below 1, so the flow is
    ''' subcritical.
    ''' </summary>
    Dim n_froude As Double                                                          'número de Froude adimensional
    Dim perimetro As Double                                                         'perímetro molhado em m
    ''' <summary>
    ''' R = A / P, so A = 2 m² and P = 5 m give 0.4 m.
    ''' </summary>
    Dim raiohid As Double                                                           'raio hidráulico em m
    Dim prof_hid As Double                                                          'profundidade hidráulica em m
    ''' <summary>
    ''' Stays Nothing until a section is built and assigned, so reading it earlier throws. It is
    ''' Public, so code outside the form sees the same points.
    ''' </summary>
    Public Pontos(,) As Double
    Dim vetPontos(,) As Double
    Dim ladodir As Double
    Dim ladoesq As Double
    Dim nivelagua As Double
    Dim flag As Boolean = True
    Dim maxvaz As Double
    Dim maxprof As Double
    Dim minpt As Double
    Dim elev As Double
    Dim verificamin As Double


    Public fs As FileStream

    ''' <summary>
    ''' InitializeComponent must run before any control is touched. The field initializers above,
    ''' including the Excel start, have already run by this point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        ' components stays Nothing when the designer added none.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
