''' <summary>
''' Splash form that fills a progress bar in steps of 5 on each timer tick, then closes itself,
''' shows the main and presentation forms, and hides two other splash forms.
''' </summary>
Public Class frmSplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Label1.Text = "Carregando..."
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' A step of 5 divides 100 exactly, so after 20 ticks Value equals Maximum and the check
        ' below fires.
        Me.ProgressBar1.Value += 5

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            Label1.Text = "Concluído!"
            Me.Close()
            frmPrincipal.Show()
            CopyOffrmApresentação.Show()

            frmSplashScreen3.Visible = False
            frmSplashScreen2.Visible = False
        End If

    End Sub
End Class
