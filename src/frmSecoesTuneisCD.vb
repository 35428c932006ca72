Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesTuneisCD
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched, so only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents imgLimiteLateral As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Field initializers run when the form is constructed, before InitializeComponent, so an Excel
    ''' instance is started for every new form even if nothing is ever exported.
    ''' </summary>
    Dim xl As Excel.Application = New Excel.Application
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet = Nothing
    Dim xrange As Excel.Range = Nothing
    ''' <summary>
    ''' Byte holds only 0 to 255, and Visual Basic checks overflow by default, so using K as a
    ''' counter past 255 throws OverflowException.
    ''' </summary>
    Dim K As Byte
    Dim caminhoExcel As String = ""

    ''' <summary>
    ''' Roaming application data folder of the current user, shared by the workbook path and by
    ''' path.
    ''' </summary>
    Dim dirAtual As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()
    ''' <summary>
    ''' Initializers run in declaration order, so dirAtual must stay above this line. If it were
    ''' moved below, dirAtual would still be Nothing here and the result would be just "\SisCCoH", a
    ''' folder at the root of the current drive.
    ''' </summary>
    Dim dirCompleto As String = dirAtual + "\SisCCoH"

    ''' <summary>
    ''' Macro-enabled workbook name, looked up inside dirCompleto.
    ''' </summary>
    Dim NOME_ARQUIVO_EXCEL As String = "SecoesTuneisCD.xlsm"
    ''' <summary>
    ''' Starts as a single space, not an empty string, so a test for an empty name does not match
    ''' the initial value.
    ''' </summary>
    Dim nomePlanilha As String = " "
    ''' <summary>
    ''' Same base folder as dirAtual but without the "\SisCCoH" subfolder, and public to other code.
    ''' </summary>
    Public path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()
    Dim caminhoGrafico As String = Nothing

    'variáveis configuração
    Dim namax As Double     'Entrada de dados
    Dim declividade As Double     'Entrada de dados
    Dim profundidade As Double     'Entrada de dados
    Dim profluxo As Double     'Entrada de dados
    Dim coefManningCalha As Double     'Entrada de dados
    Dim coefManningPlanicie As Double     'Todos os valores do coeficiente de Manning obtidos para o canal principal foram também adotados para as planícies de inundação do lado 
    Dim coefMaaningPlanicieE As Double     'Todos os valores do coeficiente de Manning obtidos para o canal principal foram também adotados para as planícies de inundação do lado 
    Dim velocidade As Double     'Entrada de dados
    Dim area As Double     'Entrada de dados
    Dim intervalo_calc As Double     'Entrada de dados
    Dim n_froude As Double     'Entrada de dados
    Dim perimetro As Double     'Entrada de dados 
    Dim raiohid As Double     'Entrada de dados
    Dim prof_hid As Double     'Entrada de dados
    ''' <summary>
    ''' Stays Nothing until it is given dimensions, so reading it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Public Pontos(,) As Double 'Entrada de dados
    Dim vetPontos(,) As Double
    Dim ladodir As Double
    Dim ladoesq As Double
    Dim nivelagua As Double
    ''' <summary>
    ''' Starts as True on every new instance.
    ''' </summary>
    Dim flag As Boolean = True
    Dim maxvaz As Double
    Dim maxprof As Double
    Dim minpt As Double
    Dim elev As Double
    Dim interacoes As Double
    Dim intervalo_calcantigo As Double
    Dim intervalo_min As Double
    Dim verificamin As Double
    Public fs As System.IO.FileStream

    ''' <summary>
    ''' All field initializers, including the Excel start above, have already run when this body is
    ''' entered.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
