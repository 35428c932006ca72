' Marks every character keypress in cmboxTrecho as handled, so typing inserts no text into that
' combo box.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    Private Sub cmboxTrecho_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmboxTrecho.KeyPress
        e.Handled = True
    End Sub

End Class
