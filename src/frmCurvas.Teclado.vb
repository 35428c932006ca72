' Filters keystrokes in txtBaseMenor to digits, backspace and one decimal comma, turning a typed
' period into a comma. Any key other than a second comma also stops Timer1, zeroes ProgressBar1
' and disables cmdOk.
Partial Class frmCurvas
    Inherits System.Windows.Forms.Form

    Private Sub txtBaseMenor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBaseMenor.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtBaseMenor.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (AscW(eventArgs.KeyChar) = 8) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
End Class
