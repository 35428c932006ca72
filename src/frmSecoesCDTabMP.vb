' Lets the user pick one value from a lookup table and send it to txtVariavel04 on
' frmSecoesIrregularesCD. The two type buttons choose the artificial or natural table and fill
' cbosr_TM_1 with its rows. Choosing a row puts three candidate values in the labels, and choosing
' one of the three column buttons enables Insert, which copies the matching label and closes the
' form. Each earlier step resets the later ones, so the choices are made in the order table, row,
' column. Option Strict Off is what allows the late-bound eventSender.Checked and the implicit
' Double-to-String assignments to Text.
Option Strict Off
Option Explicit On
Friend Class frmSecoesCDTabMP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the last column chosen (1, 2 or 3), set by the three column handlers. A reset does not
    ''' clear it, and Insert reads the buttons' Checked state instead of this field.
    ''' </summary>
    Dim Y As Short
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, so only the button that became
        ' checked rebuilds the list.
        If eventSender.Checked Then

            ' Columns are disabled and unchecked and Insert is turned off until a row is chosen,
            ' so a value left over from the other table can't be inserted.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            ' The frame caption follows the chosen table.
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            cbosr_TM_1.Items.Clear()
            Me.lblsr_TM_11.Text = ""
            Me.lblsr_TM_22.Text = ""
            Me.lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False

            ' cbosr_TM_1_SelectedIndexChanged maps each item to its values by position, so adding
            ' or reordering items here must be mirrored in its artificial branch.
            With Me.cbosr_TM_1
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
    Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        ' Same reset as the artificial handler, followed by the natural table's rows.
        If eventSender.Checked Then

            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = "Tipo - Características"
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            cbosr_TM_1.Items.Clear()
            Me.lblsr_TM_11.Text = ""
            Me.lblsr_TM_22.Text = ""
            Me.lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False


            ' Nine rows at indexes 0 to 8, matched by position in the natural branch of
            ' cbosr_TM_1_SelectedIndexChanged.
            With Me.cbosr_TM_1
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
    ''' On every row change it re-enables the three columns, clears their choice and disables
    ''' Insert, then fills the labels from the table picked by optsr_TM_artificial. Insert is
    ''' enabled again only when a column is checked.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged

        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False

        ' Any state where the artificial button is not checked uses the natural values.
        Select Case optsr_TM_artificial.Checked
            Case True
                ' Cases must follow the order of items added in
                ' optsr_TM_artificial_CheckedChanged. The only output is the three label texts.
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0 ''Concreto Pré-moldado
                        ' With Option Strict Off each Double becomes text in the current culture,
                        ' so 0.011 shows as 0,011 under a comma-decimal culture.
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.013
                        lblsr_TM_33.Text = 0.015
                    Case 1 ''Concreto com acabamento
                        lblsr_TM_11.Text = 0.013
                        lblsr_TM_22.Text = 0.015
                        lblsr_TM_33.Text = 0.018
                    Case 2 ''Concreto sem acabamento
                        lblsr_TM_11.Text = 0.014
                        lblsr_TM_22.Text = 0.017
                        lblsr_TM_33.Text = 0.02
                    Case 3 ''Concreto Projetado
                        lblsr_TM_11.Text = 0.018
                        lblsr_TM_22.Text = 0.02
                        lblsr_TM_33.Text = 0.022
                    Case 4 '' Gabíões
                        lblsr_TM_11.Text = 0.022
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case 5 '' Espécies vegetais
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
                    ' Index 6 is the seventh item added, "Rocha sem revestimento".
                    Case 6 ''Rocha sem revestimento 
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select

            Case False '' Natural 
                ' Indexes follow the order of items added in optsr_TM_natural_CheckedChanged.
                Select Case cbosr_TM_1.SelectedIndex

                    Case 0 ''Canais Estreitos em Planicies - Limpos e retilíneos
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.033
                        lblsr_TM_33.Text = 0.045
                    Case 1 ''Canais Estreitos em Planicies - Com remansos e corredeiras e/ou vegetação 
                        lblsr_TM_11.Text = 0.05
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.08
                    Case 2 ''Canais Estreitos em Trechos Íngrimes - Limpos
                        lblsr_TM_11.Text = 0.03
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case 3 ''Canais Estreitos em Trechos Íngrimes - Com obstáculos
                        lblsr_TM_11.Text = 0.04
                        lblsr_TM_22.Text = 0.05
                        lblsr_TM_33.Text = 0.07
                    ' These two rows have no middle value. The label shows a dash and the middle
                    ' column stays disabled, so only the first or third value can be inserted.
                    Case 4 '' Canais de Grande Porte Seções Regulares  
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.06
                        optsr_TM_2.Enabled = False
                    Case 5 '' Canais de Grande Porte Seções Irregulares
                        lblsr_TM_11.Text = 0.035
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.1
                        optsr_TM_2.Enabled = False

                    Case 6 ''Planícies de Inundação Pastagem 
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case 7 ''Planícies de Inundação Cultura 
                        lblsr_TM_11.Text = 0.02
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case 8 ''Planícies de Inundação Vegetação Densa
                        lblsr_TM_11.Text = 0.045
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.16
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Each column handler stores its number in Y and enables Insert. Unchecking does nothing here,
    ''' so moving from column 1 to column 2 leaves Insert enabled.
    ''' </summary>
    Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        If eventSender.Checked Then
            Y = 1
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        ' Same as column 1, with Y = 2.
        If eventSender.Checked Then
            Y = 2
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        ' Same as column 1, with Y = 3.
        If eventSender.Checked Then
            Y = 3
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything to frmSecoesIrregularesCD.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub

    Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' The label text is copied as shown, including its culture's decimal separator.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click

        ' Only the checked column's label is copied. If no column is checked the target is left
        ' unchanged, but the form still closes.
        If optsr_TM_1.Checked Then
            ' frmSecoesIrregularesCD is reached through its VB default form instance, so the value
            ' goes to that instance's txtVariavel04.
            frmSecoesIrregularesCD.txtVariavel04.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked Then
            frmSecoesIrregularesCD.txtVariavel04.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked Then
            frmSecoesIrregularesCD.txtVariavel04.Text = lblsr_TM_33.Text
        End If
        ' Closing after the copy ends the pick. A later pick starts again from the type buttons.
        Me.Close()
    End Sub
End Class
