' Lets the user choose a lining or channel type and one of three tabulated values for it, then
' copies that value into the section form. Choosing the artificial or natural group refills the
' combo box and resets everything below it. Choosing a combo item fills the three labels from a
' fixed table and re-enables the three options. Checking an option enables the insert button,
' which copies the matching label text and closes the form, so the order is group, item, column,
' insert, and each earlier step undoes the later ones.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmTuneisGv
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to 1, 2 or 3 by whichever value option was checked last; the insert handler reads the
    ''' options' Checked states directly rather than this field.
    ''' </summary>
    Dim Y As Short

    ''' <summary>
    ''' Runs on both check and uncheck; only the checked case does work, so switching groups resets
    ''' the form once.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' eventSender is typed Object, so Checked is resolved late-bound, which Option Strict Off
        ' permits.
        If eventSender.Checked Then
            ' The options stay disabled until an item is chosen, because the labels they refer to
            ' are emptied below.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            ' Unchecking does not re-enable the insert button, since the option handlers act only
            ' on a check, so insertion waits for a new item and a new option choice.
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            ' The index, not the text, selects the row in cbosr_TM_1_SelectedIndexChanged, so
            ' adding or reordering items here needs the same change in that table.
            With cbosr_TM_1
                .Items.Add("Concreto pré-moldado")
                .Items.Add("Concreto com acabamento")
                .Items.Add("Concreto sem acabamento")
                .Items.Add("Concreto projetado")
                .Items.Add("Gabiões")
                .Items.Add("Espécies vegetais")
                .Items.Add("Rocha sem revestimento")
            End With
        End If
    End Sub
    Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        If eventSender.Checked Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = "Tipo - Características"
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False

            ' Indices 0 to 8 line up with the natural table in the selection handler; keep both
            ' lists in step.
            With cbosr_TM_1
                .Items.Add("Canais estreitos em planície - Limpos")
                .Items.Add("Canais estreitos em planície - Com obstáculos")
                .Items.Add("Canais estreitos em trechos íngrimes - Limpos")
                .Items.Add("Canais estreitos em trechos íngrimes - Com obstáculos")
                .Items.Add("Canais de grande porte - Seções regulares")
                .Items.Add("Canais de grande porte - Seções irregulares")
                .Items.Add("Planícies de inundação - Pastagens")
                .Items.Add("Planícies de inundação - Culturas")
                .Items.Add("Planícies de inundação - Vegetação densa")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Fills the three labels from a hard-coded table keyed by group and combo index, then waits
    ''' for the user to pick one of the three columns.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged

        Dim im As Boolean = True
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        ' Resetting the options forces a fresh column choice for each item, so a value left from
        ' the previous row can't be inserted.
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False

        ' The group picks the table: the artificial branch exits after filling the labels, and
        ' falling through the Select means the natural table below applies.
        Select Case optsr_TM_artificial.Checked
            Case True
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        ' With Option Strict Off each Double is converted to text using the
                        ' current culture, so the decimal separator shown, and later inserted,
                        ' follows the machine's settings. For example, index 1 gives 0.013, 0.015
                        ' and 0.018.
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.013
                        lblsr_TM_33.Text = 0.015
                    Case 1
                        lblsr_TM_11.Text = 0.013
                        lblsr_TM_22.Text = 0.015
                        lblsr_TM_33.Text = 0.018
                    Case 2
                        lblsr_TM_11.Text = 0.014
                        lblsr_TM_22.Text = 0.017
                        lblsr_TM_33.Text = 0.02
                    Case 3
                        lblsr_TM_11.Text = 0.018
                        lblsr_TM_22.Text = 0.02
                        lblsr_TM_33.Text = 0.022
                    Case 4
                        lblsr_TM_11.Text = 0.022
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case 5
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.07
                    Case 10
                        lblsr_TM_11.Text = 0.01
                        lblsr_TM_22.Text = 0.012
                        lblsr_TM_33.Text = 0.014
                    Case 7
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.014
                        lblsr_TM_33.Text = 0.016
                    Case 8
                        lblsr_TM_11.Text = 0.019
                        lblsr_TM_22.Text = 0.022
                        lblsr_TM_33.Text = 0.028
                    Case 9
                        lblsr_TM_11.Text = 0.016
                        lblsr_TM_22.Text = 0.023
                        lblsr_TM_33.Text = 0.028
                    Case 6
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select
                Exit Sub
            Case False

        End Select

        ' A SelectedIndex with no matching case, such as -1 when nothing is selected, leaves the
        ' labels as they were.
        Select Case cbosr_TM_1.SelectedIndex
            Case 0
                lblsr_TM_11.Text = 0.025
                lblsr_TM_22.Text = 0.033
                lblsr_TM_33.Text = 0.045
            Case 1
                lblsr_TM_11.Text = 0.05
                lblsr_TM_22.Text = 0.07
                lblsr_TM_33.Text = 0.08
            Case 2
                lblsr_TM_11.Text = 0.03
                lblsr_TM_22.Text = 0.04
                lblsr_TM_33.Text = 0.05
            Case 3
                lblsr_TM_11.Text = 0.04
                lblsr_TM_22.Text = 0.05
                lblsr_TM_33.Text = 0.07
            Case 4
                lblsr_TM_11.Text = 0.025
                ' These rows have no middle value, so the label shows a dash and the middle option
                ' is disabled, which keeps the dash from being inserted.
                lblsr_TM_22.Text = " - "
                lblsr_TM_33.Text = 0.06
                optsr_TM_2.Enabled = False
            Case 5
                lblsr_TM_11.Text = 0.035
                lblsr_TM_22.Text = " - "
                lblsr_TM_33.Text = 0.1
                optsr_TM_2.Enabled = False
            Case 6
                lblsr_TM_11.Text = 0.025
                lblsr_TM_22.Text = 0.03
                lblsr_TM_33.Text = 0.035
            Case 7
                lblsr_TM_11.Text = 0.02
                lblsr_TM_22.Text = 0.04
                lblsr_TM_33.Text = 0.05
            Case 8
                lblsr_TM_11.Text = 0.045
                lblsr_TM_22.Text = 0.07
                lblsr_TM_33.Text = 0.16
        End Select
    End Sub

    Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        If eventSender.Checked Then
            ' Checking any of the three options is what enables insertion; unchecking leaves the
            ' button as it is.
            Y = 1
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        If eventSender.Checked Then
            Y = 2
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub

    Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        If eventSender.Checked Then
            Y = 3
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub

    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        ' Closing here writes nothing, so the section form's field keeps its previous text.
        Me.Close()
    End Sub

    Private Sub frmTuneisGv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Writes the text of the chosen label, unchanged, into the default instance of the section
    ''' form.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        ' The first checked option in this order decides the column; for example, option 2 after
        ' Concreto com acabamento writes the 0.015 label's text. If none is checked, nothing is
        ' written.
        If optsr_TM_1.Checked Then
            frmSecoesTuneisGV.txtVariavel03.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked Then
            frmSecoesTuneisGV.txtVariavel03.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked Then
            frmSecoesTuneisGV.txtVariavel03.Text = lblsr_TM_33.Text
        End If
        ' The form closes after writing, so each further insertion requires opening the form
        ' again.
        Me.Close()
    End Sub

 
End Class
