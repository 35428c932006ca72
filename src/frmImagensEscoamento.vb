''' <summary>
''' Closes the form when cmdOk is clicked; it holds nothing else.
''' </summary>
Public Class frmImagensEscoamento

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
