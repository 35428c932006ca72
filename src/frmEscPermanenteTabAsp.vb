''' <summary>
''' Lets the user pick one value from small fixed tables and send it to the main flow form. Checking
''' one of optcs_AspR_1 to optcs_AspR_7 resets the dialog and then takes one of two paths. Options
''' 1, 2 and 4 fill cbocs_AspR_1 with descriptions, and picking a row writes three values into
''' lblcs_AspR_Rug1 to Rug3. Options 3, 5, 6 and 7 write those labels directly. Options
''' optcs_AspR_8, 9 and 10 then choose which label to use, and insert copies it into txtcs_variável3
''' on frmEscoamentoPermanente. The required order is group option, then a row if a list is shown,
''' then column, then insert.
''' </summary>
Friend Class frmEscPermanenteTabAsp

	Private Sub cbocs_AspR_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_AspR_1.SelectedIndexChanged

        ' This is the row position in the list that the current group option filled. It is -1 when
        ' nothing is selected, which matches no Case below and leaves the labels unchanged.
        Dim Index As Integer = cbocs_AspR_1.SelectedIndex

		Dim Checked As Boolean = True

		' All three column choices are enabled for any list selection, because every list row
		' below sets all three labels.
		optcs_AspR_8.Enabled = True
		optcs_AspR_9.Enabled = True
		optcs_AspR_10.Enabled = True


		' Only the list-filling options 1, 2 and 4 have branches, and each maps the row index to
		' three values. For example, option 1 row 3 gives 0.15, 0.2 and 0.3. Options 3, 5, 6 and 7
		' fall through every branch because they fill the labels themselves.
		If optcs_AspR_1.Checked = Checked Then

			Select Case Index
				Case 0

					' CStr formats these numbers with the current culture's decimal separator. The
					' text sent on insert can therefore use a different separator from the fixed
					' strings written by options 5, 6 and 7.
					lblcs_AspR_Rug1.Text = CStr(2.4)
					lblcs_AspR_Rug2.Text = CStr(7)
					lblcs_AspR_Rug3.Text = CStr(12.2)

				Case 1

					lblcs_AspR_Rug1.Text = CStr(0.9)
					lblcs_AspR_Rug2.Text = CStr(1.5)
					lblcs_AspR_Rug3.Text = CStr(2.4)


				Case 2

					lblcs_AspR_Rug1.Text = CStr(0.3)
					lblcs_AspR_Rug2.Text = CStr(0.6)
					lblcs_AspR_Rug3.Text = CStr(0.9)

				Case 3

					lblcs_AspR_Rug1.Text = CStr(0.15)
					lblcs_AspR_Rug2.Text = CStr(0.2)
					lblcs_AspR_Rug3.Text = CStr(0.3)


				Case 4

					lblcs_AspR_Rug1.Text = CStr(0.06)
					lblcs_AspR_Rug2.Text = CStr(0.1)
					lblcs_AspR_Rug3.Text = CStr(0.15)


				Case 5

					lblcs_AspR_Rug1.Text = CStr(0.05)
					lblcs_AspR_Rug2.Text = CStr(0.1)
					lblcs_AspR_Rug3.Text = CStr(0.15)

				Case 6

					lblcs_AspR_Rug1.Text = CStr(0.01)
					lblcs_AspR_Rug2.Text = CStr(0.06)
					lblcs_AspR_Rug3.Text = CStr(0.3)


			End Select
			Exit Sub

		End If


		If optcs_AspR_2.Checked = Checked Then

			Select Case Index
				Case 0

					lblcs_AspR_Rug1.Text = CStr(0.15)
					lblcs_AspR_Rug2.Text = CStr(0.3)
					lblcs_AspR_Rug3.Text = CStr(0.5)

				Case 1

					lblcs_AspR_Rug1.Text = CStr(0.06)
					lblcs_AspR_Rug2.Text = CStr(0.1)
					lblcs_AspR_Rug3.Text = CStr(0.18)

			End Select
			Exit Sub

		End If

		If optcs_AspR_4.Checked = Checked Then

			Select Case Index
				Case 0

					lblcs_AspR_Rug1.Text = CStr(0.06)
					lblcs_AspR_Rug2.Text = CStr(0.15)
					lblcs_AspR_Rug3.Text = CStr(0.3)

				Case 1

					lblcs_AspR_Rug1.Text = CStr(0.25)
					lblcs_AspR_Rug2.Text = CStr(0.5)
					lblcs_AspR_Rug3.Text = CStr(1)

				Case 2

					lblcs_AspR_Rug1.Text = CStr(1)
					lblcs_AspR_Rug2.Text = CStr(1.5)
					lblcs_AspR_Rug3.Text = CStr(3)

				Case 3

					lblcs_AspR_Rug1.Text = CStr(1)
					lblcs_AspR_Rug2.Text = CStr(2)
					lblcs_AspR_Rug3.Text = CStr(4)

			End Select

		End If

	End Sub

	Private Sub cmdcs_AspR_inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_AspR_inserir.Click

		Dim Checked As Boolean = True

		' The column options are tested in the order 8, 9, 10, and the first checked one supplies
		' the value. If none is checked, nothing is written but the dialog still closes. The label
		' text is copied as is, including the trailing space that option 3 leaves on its values.
		If optcs_AspR_8.Checked = Checked Then

			frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug1.Text
			GoTo Fim
		End If

		If optcs_AspR_9.Checked = Checked Then

			frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug2.Text
			GoTo Fim
		End If

		If optcs_AspR_10.Checked = Checked Then

			frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug3.Text

		End If

Fim:

		Me.Close()

	End Sub

	Private Sub cmdcs_TabAspR_Cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_TabAspR_Cancelar.Click

		' Closes without touching txtcs_variável3, so the main form keeps whatever value it
		' already had.
		Me.Close()

	End Sub

	Private Sub optcs_AspR_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_1.CheckedChanged

		' The value is read through late binding on the Object sender, so the sender must expose a
		' Checked property.
		Dim Checked As Boolean = eventSender.Checked

		' CheckedChanged also fires for the option losing its check, so only the newly checked
		' option goes on to reset the dialog.
		If Not Checked Then
			Exit Sub
		End If

		' This clears any column choice made for the previous table and disables insert until a
		' new column is checked, so a value from the old table cannot be inserted.
		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = False
		optcs_AspR_9.Enabled = False
		optcs_AspR_10.Enabled = False
		cbocs_AspR_1.Enabled = True


		' Row order must match the Case numbers in cbocs_AspR_1_SelectedIndexChanged. Adding or
		' reordering an item here changes which three values that row receives.
		cbocs_AspR_1.Items.Clear()

		cbocs_AspR_1.Items.Add("Grandes incrustações ou tuberculizações")
		cbocs_AspR_1.Items.Add("Tuberculização geral de 1 a 3 mm")
		cbocs_AspR_1.Items.Add("Pintura à brocha, com asfalto, esmalte ou betume")
		cbocs_AspR_1.Items.Add("Leve enferrujamento")
		cbocs_AspR_1.Items.Add("Revestimento obtido por imersão em asfalto quente")
		cbocs_AspR_1.Items.Add("Revestimento com argamassa de cimento obtida por centrifug.")
		cbocs_AspR_1.Items.Add("Tubo revestido de esmalte")


		' The labels stay blank and the column options stay disabled until a row is picked from
		' the new list.
		lblcs_AspR_Rug1.Text = " "
		lblcs_AspR_Rug2.Text = " "
		lblcs_AspR_Rug3.Text = " "

	End Sub

	Private Sub optcs_AspR_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_2.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = False
		optcs_AspR_9.Enabled = False
		optcs_AspR_10.Enabled = False
		cbocs_AspR_1.Enabled = True
		cbocs_AspR_1.Items.Clear()

		cbocs_AspR_1.Items.Add("Superfície obtida por centrifugação")
		cbocs_AspR_1.Items.Add("Superfície interna bastante lisa, executado com formas metál.")


		lblcs_AspR_Rug1.Text = " "
		lblcs_AspR_Rug2.Text = " "
		lblcs_AspR_Rug3.Text = " "

	End Sub

	Private Sub optcs_AspR_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_3.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = False
		' Only the second and third columns have values for this option, so the first column stays
		' disabled and its label blank.
		optcs_AspR_9.Enabled = True
		optcs_AspR_10.Enabled = True
		cbocs_AspR_1.Enabled = False
		cbocs_AspR_1.Items.Clear()

		lblcs_AspR_Rug1.Text = " "
		lblcs_AspR_Rug2.Text = "0.015 "
		lblcs_AspR_Rug3.Text = "0.025 "


	End Sub

	Private Sub optcs_AspR_4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_4.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = False
		optcs_AspR_9.Enabled = False
		optcs_AspR_10.Enabled = False
		cbocs_AspR_1.Enabled = True

		cbocs_AspR_1.Items.Clear()

		cbocs_AspR_1.Items.Add("Ferro galvanizado, fundido e revestido")
		cbocs_AspR_1.Items.Add("Ferro fundido, não revestido, novo")
		cbocs_AspR_1.Items.Add("Ferro fundido com corrosão")
		cbocs_AspR_1.Items.Add("Ferro fundido com depósito")

		lblcs_AspR_Rug1.Text = " "
		lblcs_AspR_Rug2.Text = " "
		lblcs_AspR_Rug3.Text = " "

	End Sub

	Private Sub optcs_AspR_5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_5.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		' This option's values are fixed, so the list is emptied and disabled and all three
		' columns can be chosen immediately.
		optcs_AspR_8.Enabled = True
		optcs_AspR_9.Enabled = True
		optcs_AspR_10.Enabled = True
		cbocs_AspR_1.Enabled = False
		cbocs_AspR_1.Items.Clear()

		lblcs_AspR_Rug1.Text = "0.004"
		lblcs_AspR_Rug2.Text = "0.007"
		lblcs_AspR_Rug3.Text = "0.010"

	End Sub

	Private Sub optcs_AspR_6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_6.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = True
		optcs_AspR_9.Enabled = True
		optcs_AspR_10.Enabled = True
		cbocs_AspR_1.Enabled = False
		cbocs_AspR_1.Items.Clear()

		lblcs_AspR_Rug1.Text = "0.0015"
		lblcs_AspR_Rug2.Text = "0.004"
		lblcs_AspR_Rug3.Text = "0.005"

	End Sub

	Private Sub optcs_AspR_7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_7.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Not Checked Then

			Exit Sub

		End If

		cmdcs_AspR_inserir.Enabled = False
		optcs_AspR_8.Checked = False
		optcs_AspR_9.Checked = False
		optcs_AspR_10.Checked = False
		optcs_AspR_8.Enabled = True
		optcs_AspR_9.Enabled = True
		' Only two values exist here, so the third column is disabled and its label is set to an
		' empty string.
		optcs_AspR_10.Enabled = False
		cbocs_AspR_1.Enabled = False
		cbocs_AspR_1.Items.Clear()

		lblcs_AspR_Rug1.Text = "0.003"
		lblcs_AspR_Rug2.Text = "0.035"
		lblcs_AspR_Rug3.Text = ""

	End Sub

	Private Sub optcs_AspR_8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_8.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		' This handler only enables insert. Insert is disabled again by whichever group option
		' handler runs when the table changes.
		If Checked Then
			cmdcs_AspR_inserir.Enabled = True
		End If
	End Sub

	Private Sub optcs_AspR_9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_9.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked
		If Checked Then
			cmdcs_AspR_inserir.Enabled = True
		End If
	End Sub

	Private Sub optcs_AspR_10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_10.CheckedChanged

		Dim Checked As Boolean = eventSender.Checked

		If Checked Then
			cmdcs_AspR_inserir.Enabled = True
		End If

	End Sub


End Class
