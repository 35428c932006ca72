' Event handlers for a tunnel-section form, most of them empty: some buttons open other forms or
' switch tabs, and the closing paths end Excel processes that have no window title. Button4 and
' Button10 run that Excel sweep themselves before closing. The FormClosing handler repeats it, so
' the sweep also runs when the form is closed another way, such as the title-bar close box.
Partial Public Class frmSecoesTuneisUniforme
    Inherits System.Windows.Forms.Form

    Private Sub cmdsir_TabManning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsir_TabManning.Click
        ' Show opens the other form without blocking, so this form stays usable alongside it.
        frmTuneisUn.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel02.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' SelectedIndex is zero-based, so 2 selects the third tab page.
        TabControl.SelectedIndex = 2
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Dispose()
        Dim p As Process
        Dim ListaProcessos() As Process
        ' GetProcessesByName matches the process name without the ".exe" extension. If no Excel is
        ' running it returns an empty array and the loop does nothing.
        ListaProcessos = Process.GetProcessesByName("EXCEL")
        For Each p In ListaProcessos
            ' Only instances whose trimmed main window title is empty are targeted. An Excel
            ' window the user has open shows a title and is left running, while a process with no
            ' main window reports an empty title.
            If p.MainWindowTitle.Trim = "" Then
                ' Kill ends the process at once with no save prompt, so any open workbook in that
                ' instance is not saved.
                p.Kill()
            End If
        Next
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage01.Click

    End Sub
    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesIrregularesTabMP.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p As Process
        Dim ListaProcessos() As Process
        ' This is the same sweep as in Button4_Click, but it runs without disposing the form
        ' first.
        ListaProcessos = Process.GetProcessesByName("EXCEL")
        For Each p In ListaProcessos
            If p.MainWindowTitle.Trim = "" Then
                p.Kill()
            End If
        Next
        ' Close raises FormClosing, so the sweep runs once more there. Instances killed above may
        ' already have exited by then.
        Me.Close()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub coefld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesIrregularesTabMPP.Show()
    End Sub

    Private Sub GridRelatorioDados_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtVariavel03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel03.TextChanged

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub frameComandos_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frameComandos.Enter

    End Sub

    Private Sub frmSecoesTuneisUniforme_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        For Each p As Process In Process.GetProcessesByName("EXCEL")
            ' e.Cancel is never set, so the close always goes ahead after the sweep.
            If p.MainWindowTitle.Trim = "" Then p.Kill()
        Next
    End Sub
End Class
