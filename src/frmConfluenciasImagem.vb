''' <summary>
''' Clicking OK moves keyboard focus to txtAnguloJuncao on frmConfluencias, then closes this form.
''' </summary>
Public Class frmConfluenciasImagem

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click

        frmConfluencias.txtAnguloJuncao.Focus()

        Me.Close()

    End Sub
End Class
