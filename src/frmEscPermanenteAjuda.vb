' Closes this help form when OK is clicked and moves frmEscoamentoPermanente sideways; the three
' label click handlers have empty bodies.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmEscPermanenteAjuda
	Inherits System.Windows.Forms.Form
	
    Private Sub cmdcs_Ajuda_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Ajuda_OK.Click

        Me.Close()

        ' With BoundsSpecified.X, SetBounds ignores the zero y, width and height, so only the left
        ' edge moves, to 6100 twips converted to pixels.
        frmEscoamentoPermanente.SetBounds(CInt(VB6.TwipsToPixelsX(6100)), 0, 0, 0, System.Windows.Forms.BoundsSpecified.X)

    End Sub

	Private Sub lblcs_Aj_U16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcs_Aj_U16.Click

	End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub
End Class
