''' <summary>
''' Each of two label clicks hands its own fixed web address to AbreDocumento, and cmdSair closes
''' the dialog. The handlers share no state, so they can run in any order.
''' </summary>
Public Class frmDownload

    Private Sub lblpimenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblpimenta.Click
        AbreDocumento("http://www.engineering-firm.example/")
    End Sub

    Private Sub lblehr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblehr.Click
        AbreDocumento("http://www.hydraulics-lab.example/")
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
