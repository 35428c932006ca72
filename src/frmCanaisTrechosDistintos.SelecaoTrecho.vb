' Lets the user pick a number from 1 to 20 in a combo box and copies that number's five values,
' read from a fixed grid of labels, into the five entry text boxes. The labels are the shared
' state: number N always maps to the labels whose names end in the two-digit form of N, such as
' lblVazaoTrecho07 for 7. The selection handler only reads those labels and never writes them, so
' choosing a number again simply overwrites the text boxes. The remaining handlers close the form,
' hand off to exportarExcel and call SalvarComo, and none of them touches the labels or text boxes
' directly.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Close ends the form. A form opened with Show is also disposed by Close, while one opened
    ''' with ShowDialog is only hidden and its values can still be read by the caller.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs each time the combo box's selected value changes, including changes made from code. It
    ''' reads the visible Text and converts it with CInt, not SelectedValue, so the item text itself
    ''' must be a whole number.
    ''' </summary>
    Private Sub cmboxTrecho_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmboxTrecho.SelectedValueChanged
        ' CInt throws InvalidCastException when the text is empty or not numeric, for example
        ' while the box is being cleared or filled. A fractional text is rounded to the nearest
        ' integer, with halves going to the even number, so "2.5" selects case 2. Any number
        ' outside 1 to 20 matches no Case, and the text boxes keep their earlier contents.
        Select Case CInt(cmboxTrecho.Text)
            ' Every Case follows the same pattern, in the same order: flow, initial width, height,
            ' residual energy and final depth, each copied from the labels for that number. For
            ' example, selecting 3 puts lblVazaoTrecho03.Text into txtVazaoEntrada and
            ' lblProfFinalTrecho03.Text into txtProfFinalEntrada. To add a number 21, both the
            ' labels and a matching Case are required.
            Case 1
                ' The label text is copied as a plain string with no parsing. The text box
                ' therefore shows the label's exact formatting, and an empty label gives an empty
                ' box.
                txtVazaoEntrada.Text = lblVazaoTrecho01.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho01.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho01.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho01.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho01.Text
            Case 2
                txtVazaoEntrada.Text = lblVazaoTrecho02.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho02.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho02.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho02.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho02.Text
            Case 3
                txtVazaoEntrada.Text = lblVazaoTrecho03.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho03.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho03.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho03.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho03.Text
            Case 4
                txtVazaoEntrada.Text = lblVazaoTrecho04.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho04.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho04.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho04.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho04.Text
            Case 5
                txtVazaoEntrada.Text = lblVazaoTrecho05.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho05.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho05.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho05.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho05.Text
            Case 6
                txtVazaoEntrada.Text = lblVazaoTrecho06.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho06.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho06.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho06.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho06.Text
            Case 7
                txtVazaoEntrada.Text = lblVazaoTrecho07.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho07.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho07.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho07.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho07.Text
            Case 8
                txtVazaoEntrada.Text = lblVazaoTrecho08.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho08.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho08.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho08.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho08.Text
            Case 9
                txtVazaoEntrada.Text = lblVazaoTrecho09.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho09.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho09.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho09.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho09.Text
            Case 10
                txtVazaoEntrada.Text = lblVazaoTrecho10.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho10.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho10.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho10.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho10.Text
            Case 11
                txtVazaoEntrada.Text = lblVazaoTrecho11.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho11.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho11.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho11.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho11.Text
            Case 12
                txtVazaoEntrada.Text = lblVazaoTrecho12.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho12.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho12.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho12.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho12.Text
            Case 13
                txtVazaoEntrada.Text = lblVazaoTrecho13.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho13.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho13.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho13.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho13.Text
            Case 14
                txtVazaoEntrada.Text = lblVazaoTrecho14.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho14.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho14.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho14.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho14.Text
            Case 15
                txtVazaoEntrada.Text = lblVazaoTrecho15.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho15.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho15.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho15.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho15.Text
            Case 16
                txtVazaoEntrada.Text = lblVazaoTrecho16.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho16.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho16.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho16.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho16.Text
            Case 17
                txtVazaoEntrada.Text = lblVazaoTrecho17.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho17.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho17.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho17.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho17.Text
            Case 18
                txtVazaoEntrada.Text = lblVazaoTrecho18.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho18.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho18.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho18.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho18.Text
            Case 19
                txtVazaoEntrada.Text = lblVazaoTrecho19.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho19.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho19.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho19.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho19.Text
            Case 20
                txtVazaoEntrada.Text = lblVazaoTrecho20.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho20.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho20.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho20.Text
                ' Case 20 is the upper limit. There is no Case Else, so unmatched values do
                ' nothing and raise no error.
                txtProfFinalEntrada.Text = lblProfFinalTrecho20.Text
        End Select
    End Sub

    ''' <summary>
    ''' The export takes no arguments. Whatever it writes must come from the form's own controls or
    ''' fields at the moment of the click.
    ''' </summary>
    Private Sub cmdexportarExcel_Click(sender As System.Object, e As System.EventArgs) Handles cmdexportarExcel.Click
        exportarExcel()
    End Sub

    Private Sub SalvarComo()

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so a click reaches it only if it is attached with
    ''' AddHandler. It does nothing except call SalvarComo.
    ''' </summary>
    Private Sub cmdSalvarComo_Click(sender As System.Object, e As System.EventArgs)
        SalvarComo()
    End Sub

End Class
