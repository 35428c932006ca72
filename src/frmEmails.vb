''' <summary>
''' Contact window of the about box's e-mail button: the contact site the main window names.
''' </summary>
Public Class frmEmails

    Private Sub frmEmails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTexto.Text = My.Application.Info.Title & vbCrLf & "Contato: http://www.consultoria.example/"
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
