' Declares the controls and form-level state of a Windows Forms results form: numbered result
' labels, three report grids with their columns, a save dialog, a chain of Excel COM interop
' references, and numeric fields shared by the form's methods. Because the class is Partial, these
' declarations merge at compile time with the other parts of frmCanaisTrechosDistintos, so code in
' any part can read and write every field here. Controls declared WithEvents can have their events
' bound through Handles clauses. Importing System.Math lets Math members be called without
' qualification.
Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The lblResultadoTrecho labels run from 01 to 11, one more than the PerdaCarga and
    ''' EnergiaTotal labels, which run from 01 to 10. The declarations are not in numeric order, so
    ''' find a label by its suffix.
    ''' </summary>
    Friend WithEvents lblResultadoTrecho11 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga10 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga03 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga01 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho10 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho03 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal10 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal03 As System.Windows.Forms.Label
    Friend WithEvents lblPerdaCargaTabela As System.Windows.Forms.Label
    Friend WithEvents lblEnergiaTotalTabela As System.Windows.Forms.Label
    Friend WithEvents lblNumeroTrechosTabela2 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal01 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho01 As System.Windows.Forms.Label
    Friend WithEvents cmdTerminar2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    ''' <summary>
    ''' Three grids are declared: GridRelatorioDados, GridRelatorioResult and GridRelatorioTrechos.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As DataGridView
    Friend WithEvents GridRelatorioResult As DataGridView
    ''' <summary>
    ''' Each column is a separate field, and nothing in these declarations ties a column to a
    ''' particular grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioTrechos As DataGridView
    Friend WithEvents Coluna1 As DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim fields are Private. Numeric fields start at 0 and keep their values between
    ''' calls on the same form instance, so a value left by one handler is still there for the next.
    ''' </summary>
    Dim numeroTrechos, linhafinal, controleCanaisDistintos As Integer
    ''' <summary>
    ''' numeroTrechosPlanilha is a Double while numeroTrechos is an Integer, so assigning one to the
    ''' other needs a conversion that rounds any fraction.
    ''' </summary>
    Dim numeroTrechosPlanilha, larguraFinalPlanilha, profInicioPlanilha, vazaoPlanilha, larguraInicialCanalPlanilha, alturaAterroPlanilha, EresidualPlanilha As Double
    Dim profFinalTrechoPlanilha As Double
    ''' <summary>
    ''' The Excel references follow the interop object chain Application, Workbook, Worksheet,
    ''' Range. Each one stays Nothing until it is assigned, so code must set the outer objects
    ''' before using the inner ones.
    ''' </summary>
    Dim xl As Microsoft.Office.Interop.Excel.Application
    Dim xlw As Microsoft.Office.Interop.Excel.Workbook
    Dim xsheet As Microsoft.Office.Interop.Excel.Worksheet
    Dim xrange As Microsoft.Office.Interop.Excel.Range
    Dim caminhoExcel As String
    Dim a, b, c, d As Double
    ''' <summary>
    ''' The brackets only delimit the identifier. The array has no bounds, so it is Nothing until it
    ''' is assigned or sized with ReDim.
    ''' </summary>
    Dim [out]() As String
    Dim resp As Double
    Dim Y_pe, U_pe, Fr_pe, Y_c, energiaTotal As Double
    Dim energiaResidualCanal, vazaoEspecificaUltimoTrecho, velocidadeFinal As Double
    Dim numeroFroude, limiteColuna As Double
End Class
