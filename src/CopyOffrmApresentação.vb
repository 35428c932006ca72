''' <summary>
''' A presentation window whose buttons open an e-mail window and a history window and whose OK
''' button closes it. On load it moves focus to the OK button.
''' </summary>
Class CopyOffrmApresentação

    Private Sub cmdEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmail.Click
        ' Show returns at once without waiting, so this window stays open alongside the e-mail
        ' window.
        frmEmails.Show()
    End Sub

    Private Sub frmApresentação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdA2_Ok.Focus()

    End Sub

    Private Sub lblA2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA2_3.Click

    End Sub

    Private Sub lblA2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA2_2.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub cmdA2_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdA2_Ok.Click
        ' Closing this window leaves any windows opened from it open.
        Me.Close()
    End Sub

    Private Sub cmdDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDetalhes.Click
        ' The history window also opens without blocking, so this window stays usable meanwhile.
        frmHistorico.Show()
    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click

    End Sub
End Class
