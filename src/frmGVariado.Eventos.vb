' Event handlers for a form that computes gradually varied flow in a channel. The button handlers
' close the form, save, open a Manning table form, or jump to the report tab. Load prepares the
' points grid and resets the run state. Each channel-shape option handler runs when its option
' becomes checked. It stores a shape code in the shared K, records row counts of two grids in Grid
' and Grid1, and calls Interface1 before Interface2 with the input label texts. It then sets the
' interval label.
Option Strict Off
Option Explicit On

Partial Friend Class frmGVariado
	Inherits System.Windows.Forms.Form
	Public WithEvents cmdExcel As System.Windows.Forms.Button
	Public WithEvents txtgv_intervalo As System.Windows.Forms.TextBox
	Public WithEvents lblgv_variável7 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label

	Private Sub cmdgv_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
	End Sub

	Private Sub cmdgv_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		SalvarComo()
	End Sub

	Private Sub cmdgv_TabManning_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Sets the shared Form value before Show, so it is in place when the Manning table form
		' opens.
		Form = "Gradualmente Variado"
		frmSecoesRegularesTabM.Show()
	End Sub

	Private Sub cmdgv_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
	End Sub
	Private Sub cmdgv_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
	End Sub

	Private Sub cmdgv_Relatório2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_relatório2.Click
		' SelectedIndex is zero-based, so 3 selects the fourth tab.
		SSTabgv.SelectedIndex = 3
	End Sub
	Private Sub cmdgv_terminar3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_terminar3.Click
		Close()
	End Sub

	Private Sub frmGVariado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Configures the points grid before anything reads its rows, since the shape handlers take
		' Rows.Count from it.
		configuraDataGrid(GridPontosGV)
		' OK stays disabled and the error flag starts cleared, so each opening of the form begins
		' with no pending calculation.
		cmdOk.Enabled = False
		ProgressBar1.Value = 0
		existeErro = False
		' Fixes the computation mode to depth stepping and hides and disables both mode options,
		' so the user cannot change the mode.
		optgv_Profundidade.Checked = True
		optgv_deltaX.Checked = False
		optgv_Profundidade.Visible = False
		optgv_deltaX.Visible = False
		optgv_Profundidade.Enabled = False
		optgv_deltaX.Enabled = False
	End Sub


	Private Sub optgv_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_retangular.CheckedChanged
		' CheckedChanged fires on both check and uncheck. The guard lets only the newly selected
		' option rebuild the inputs. The late-bound Checked works because Option Strict is Off.
		If eventSender.Checked Then

			K = 1
			' CShort throws OverflowException if a count exceeds the Short range. For example, a
			' grid with 5 rows gives Grid = 3. This handler subtracts 2 for Grid1, unlike the
			' other shapes, which subtract 1.
			Grid = CShort(GridPontosGV.Rows.Count - 2)
			Grid1 = CShort(GridRelatorioDados.Rows.Count - 2)

			Interface1()

			Dim Textid As String = "Vazão (m³/s)"
			Dim Texte As String = "Coeficiente de Manning"
			Dim Textis As String = "Declividade (m/m)"
			Dim Texts As String = "Largura (m)"
			Dim Textb As String = "Profundidade Inicial (m)"
			Dim Texth As String = ""

			' The sixth text is empty for this shape because it needs only five inputs, ending
			' with the initial depth.
			Interface2(Textid, Texte, Textis, Texts, Textb, Texth)

			lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"

			lblgv_variável7.BackColor = System.Drawing.Color.Transparent
			lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

		End If
	End Sub


	Private Sub optgv_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_trapezoidal.CheckedChanged
		If eventSender.Checked Then
			K = 2
			Grid = CShort(GridPontosGV.Rows.Count - 2)
			Grid1 = CShort(GridRelatorioDados.Rows.Count - 1)

			Interface1()

			Dim Textid As String = "Vazão (m³/s)"
			Dim Texte As String = "Coeficiente de Manning"
			Dim Textis As String = "Declividade (m/m)"
			Dim Texts As String = "Largura Inferior (m)"
			Dim Textb As String = "Inclinação Lateral (h/v)"
			Dim Texth As String = "Profundidade Inicial (m)"

			' Trapezoidal is the only shape that fills all six labels, because side slope comes
			' before initial depth.
			Interface2(Textid, Texte, Textis, Texts, Textb, Texth)
			lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"

			lblgv_variável7.BackColor = System.Drawing.Color.Transparent
			lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None
		End If
	End Sub


	Private Sub optgv_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_triangular.CheckedChanged
		If eventSender.Checked Then
			K = 3
			Grid = CShort(GridPontosGV.Rows.Count - 2)
			Grid1 = CShort(GridRelatorioDados.Rows.Count - 1)

			Interface1()

			Dim Textid As String = "Vazão (m³/s)"
			Dim Texte As String = "Coeficiente de Manning"
			Dim Textis As String = "Declividade (m/m)"
			Dim Texts As String = "Inclinação Lateral (h/v)"
			Dim Textb As String = "Profundidade Inicial (m)"
			Dim Texth As String = ""

			' For the triangular shape, side slope takes the place that width takes in the
			' rectangular case.
			Interface2(Textid, Texte, Textis, Texts, Textb, Texth)
			lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"

			lblgv_variável7.BackColor = System.Drawing.Color.Transparent
			lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

		End If
	End Sub


	Private Sub optgv_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_circular.CheckedChanged
		If eventSender.Checked Then
			K = 4
			Grid = CShort(GridPontosGV.Rows.Count - 2)
			Grid1 = CShort(GridRelatorioDados.Rows.Count - 1)

			Interface1()

			Dim Textid As String = "Vazão (m³/s)"
			Dim Texte As String = "Coeficiente de Manning"
			Dim Textis As String = "Declividade (m/m)"
			' Diameter is the single geometric input. As with rectangular and triangular, the
			' sixth label text is empty.
			Dim Texts As String = "Diâmetro (m)"
			Dim Textb As String = "Profundidade Inicial (m)"
			Dim Texth As String = ""

			Interface2(Textid, Texte, Textis, Texts, Textb, Texth)
			lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"

			lblgv_variável7.BackColor = System.Drawing.Color.Transparent
			lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

		End If
	End Sub

End Class
