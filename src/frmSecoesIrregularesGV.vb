' Declares the controls and the class-level state of a Windows Forms form. The controls are
' buttons, labels, text boxes, radio buttons, group boxes, a picture box, data grids and grid
' columns. The state is Excel COM references plus numeric, string and array fields. Nothing here
' assigns these fields, so each starts at its default: 0 for Byte and Double, and Nothing for
' String, arrays and object references.
#Region "Imports"
Imports excel = Microsoft.Office.Interop.Excel

Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D

Imports Line = System.Drawing.Drawing2D.LinearGradientBrush
Imports System.Collections.Generic 'LISTA

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause naming one is attached
    ''' automatically when the field is assigned. Assigning a different control detaches the handler
    ''' from the old one.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid GridRelatorioDados and the columns Coluna1 and Coluna2 are separate fields. The
    ''' columns only show in this grid once they are added to its Columns collection.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents txtVariavel06 As System.Windows.Forms.TextBox
    Friend WithEvents txtVariavel05 As System.Windows.Forms.TextBox
    Friend WithEvents imgLimiteLateral As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents coefplan As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' The distancia and elevacao text-box columns are standalone objects. They belong to whichever
    ''' DataGridView they are added to.
    ''' </summary>
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Radio buttons that share a parent container are mutually exclusive in Windows Forms. Placed
    ''' together, at most one of Elmontante, Eljusante and semCC is checked at a time.
    ''' </summary>
    Friend WithEvents Elmontante As System.Windows.Forms.RadioButton
    Friend WithEvents Eljusante As System.Windows.Forms.RadioButton
    Friend WithEvents semCC As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

#Region "Declaração de Variáveis"

    '_____________________________________________________________________________________________________
    'DECLARAÇÃO DE VARIÁVEIS GLOBAIS

    '***** Variaveis utilizadas para o uso de objetos do MSExcel
    ''' <summary>
    ''' These are COM references into Excel. While a field still holds one, the Excel process can
    ''' keep running after the work is done, so each should be released or set to Nothing once it is
    ''' no longer needed.
    ''' </summary>
    Dim xlw As Excel.Workbook
    ''' <summary>
    ''' The worksheet and the range are separate COM references from the workbook. Each one holds
    ''' its own reference to Excel, and each follows the release rule stated above.
    ''' </summary>
    Dim xsheet As Excel.Worksheet
    Dim xrange As Excel.Range
    '***************************************************************
    Dim K As Byte

    ''' <summary>
    ''' Starts as Nothing. Reading it before any assignment yields Nothing rather than a path.
    ''' </summary>
    Dim caminhoGrafico As String

    '______________________________________________________________________________________________________
    Dim vazao As Double
    ''' <summary>
    ''' These Double fields start at 0.0. Dividing by one of them before it is set gives Infinity or
    ''' NaN, not an exception, and the bad value then spreads silently through later arithmetic.
    ''' </summary>
    Dim declividade As Double
    Dim profundidade As Double
    Dim profluxo As Double
    Dim coefManningCalha As Double
    Dim coefManningPlanicie As Double
    ''' <summary>
    ''' coefMaaningPlanicieE is a separate field from coefManningPlanicie. Writing one does not
    ''' change the other.
    ''' </summary>
    Dim coefMaaningPlanicieE As Double
    Dim n_froude As Double
    Dim perimetro As Double
    Dim raiohid As Double
    Dim prof_hid As Double

    '___________________________________________________________________________
    Public Pontos(,) As Double


    ''' <summary>
    ''' A class-level Dim is Private, so vetPontos is visible only inside this class, unlike the
    ''' Public Pontos. It is Nothing until given bounds, for example with ReDim vetPontos(n, 1).
    ''' Indexing it before that throws NullReferenceException.
    ''' </summary>
    Dim vetPontos(,) As Double
    'Pontos

    '___________________________________________________________________________

    Dim ladodir As Double
    ''' <summary>
    ''' Paired with ladodir. Both are 0.0 until assigned.
    ''' </summary>
    Dim ladoesq As Double

    '___________________________________________________________________________

    Dim nivelagua As Double

    '___________________________________________________________________________

    '___________________________________________________________________________

    Dim maxvaz As Double
    ''' <summary>
    ''' Paired with maxvaz. Both start at 0.0, so a running maximum seeded from them misses any
    ''' value at or below zero.
    ''' </summary>
    Dim maxprof As Double

    '___________________________________________________________________________

    Dim minpt As Double

    '___________________________________________________________________________

    '___________________________________________________________________________

    Dim intervalo_calc As Double

    '___________________________________________________________________________

    Dim prof_normal As Double
    ''' <summary>
    ''' prof_normal2 is a second field independent of prof_normal. Each keeps its own value.
    ''' </summary>
    Dim prof_normal2 As Double
    Dim prof_crit As Double
    ''' <summary>
    ''' regime is a String and starts as Nothing.
    ''' </summary>
    Dim regime As String

    '___________________________________________________________________________

    Dim cont_JM As String
    ''' <summary>
    ''' controle and cont_JM are distinct String fields, both Nothing until assigned.
    ''' </summary>
    Dim controle As String
    Dim el_SC As Double
    ''' <summary>
    ''' el_SO and el_SC are independent Doubles, each starting at 0.0.
    ''' </summary>
    Dim el_SO As Double
    ''' <summary>
    ''' NA_MJ is a String, not a number. Any arithmetic on it needs an explicit conversion, which
    ''' throws on non-numeric text.
    ''' </summary>
    Dim NA_MJ As String

    '___________________________________________________________________________

    Dim interacoes As Double
    '___________________________________________________________________________

    Dim verificamin As Double
    ''' <summary>
    ''' verifitxt and verifineg are Doubles defaulting to 0.0, so code cannot tell a value that was
    ''' never set from a genuine zero.
    ''' </summary>
    Dim verifitxt As Double
    Dim verifineg As Double

    '__________________________________________________________________________________
    Public fs As System.IO.FileStream


#End Region
End Class
