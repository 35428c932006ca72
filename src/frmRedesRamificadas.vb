' Prepares a Windows Forms window whose grids and input boxes hold data and results for pipe
' network calculations, and wires a few of its buttons. When the form loads, it clears two option
' buttons, puts the focus on Text1, fills the temperature list and formats each result grid. One
' button shows an informational dialog and another opens a help window. All the controls are
' WithEvents fields, which lets the handlers attach to them through Handles clauses.
Option Strict Off
Option Explicit On

Partial Friend Class frmRedesRamificadas
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Declaring the controls WithEvents lets any method bind to their events with a Handles
	''' clause. Because they are Public, code outside the form can also read and change them.
	''' </summary>
	Public WithEvents Combotre As System.Windows.Forms.ComboBox
	Public WithEvents Comcal As System.Windows.Forms.Button
	Public WithEvents Textqm As System.Windows.Forms.TextBox
	Public WithEvents Textcon As System.Windows.Forms.TextBox
	Public WithEvents No3 As System.Windows.Forms.ComboBox
	Public WithEvents Comcon As System.Windows.Forms.Button
	Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents Textc As System.Windows.Forms.TextBox
	Public WithEvents Texte As System.Windows.Forms.TextBox
	Public WithEvents Combodados As System.Windows.Forms.ComboBox
	Public WithEvents tempag As System.Windows.Forms.TextBox
	Public WithEvents tempa As System.Windows.Forms.ComboBox
	Public WithEvents textdia As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Textcomtre As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Labelno As System.Windows.Forms.Label
	Public WithEvents Labelt As System.Windows.Forms.Label
	Public WithEvents Labele As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Labelv2 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Trecho As System.Windows.Forms.ComboBox
	Public WithEvents Comcriatrecho As System.Windows.Forms.Button
	Public WithEvents No2 As System.Windows.Forms.ComboBox
	Public WithEvents No1 As System.Windows.Forms.ComboBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents SSTab1 As System.Windows.Forms.TabControl
#End Region 

    ''' <summary>
    ''' Runs once, before the form is first displayed, so every list and grid style set here is in
    ''' place before the user sees or edits anything.
    ''' </summary>
    Private Sub frmRedes_Ramificadas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both options start unchecked, so no choice is preselected and the user has to pick one.
        Me.Option1.Checked = False
        Me.Option2.Checked = False
        ' Setting ActiveControl here puts the text cursor in Text1 when the form opens.
        Me.ActiveControl = Me.Text1
        ' Water temperatures (°C) for the Universal formula; roterro2 falls back to 20.
        Me.tempa.Items.AddRange(New Object() {"0", "5", "10", "15", "20", "25", "30", "35", "40"})


        ' Column indexes are fixed positions. If a grid has fewer columns than an index asks for,
        ' DataGridViewColumnCollection.Item throws ArgumentOutOfRangeException and the rest of the
        ' load setup does not run.
        Me.GridDRecomendado.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridDRecomendado.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Each grid receives its own new Font instance for its header row; the cell font is left
        ' unchanged.
        Me.GridDRecomendado.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)


        Me.GridVelocidade.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridVelocidade.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridVelocidade.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)

        Me.GridNos.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridNos.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridNos.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)

        ' GridPressao has all eight columns, indexes 0 through 7, centered. GridTrechos below
        ' centers six columns, 0 through 5.
        Me.GridPressao.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.Columns.Item(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridPressao.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)

        Me.GridTrechos.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.Columns.Item(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.Columns.Item(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.Columns.Item(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.Columns.Item(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.GridTrechos.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)

        ' Only the first column of GridVazaoMarcha is centered, and the same holds for GridVazoes.
        Me.GridVazaoMarcha.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.GridVazoes.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The header fonts for these two grids are set after both alignments, so the order differs
        ' from the other grids but the result is the same.
        Me.GridVazaoMarcha.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)
        Me.GridVazoes.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 9, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Shows a modal information dialog with only an OK button, so the click does nothing more than
    ''' inform the user.
    ''' </summary>
    Private Sub Comab_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comab.Click
        MessageBox.Show("Em desenvolvimento", "SisCCoH", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub comajuda_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles comajuda.Click
        ' Show opens the help form modelessly, so this form stays usable while the help is open.
        frmRedesRamificadasAjuda.Show()
    End Sub

    Private Sub Comajuda2_Click()

    End Sub
End Class
