' Gathers input for a gradually varied flow calculation in irregular open-channel sections, and
' gates navigation so results can't be viewed while inputs are incomplete or stale. Five numeric
' text boxes share one keystroke filter that accepts a decimal comma, resets the progress bar and
' disables btnOk whenever they are edited. The tab control's change handler reads btnOk.Enabled
' and the first three inputs to send the user back to the first tab. Several buttons open
' companion forms, while closing the form kills Excel processes that have no window title. Three
' check controls enable or clear the elevation input and its helper button.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles Button2.Click clause in Button2_Click_1 can bind to this
    ''' field.
    ''' </summary>
    Public WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Filters keys for txtVariavel03: only digits, backspace and a single decimal comma get
    ''' through, and a typed period becomes a comma. For example, typing "1.5" yields "1,5", and a
    ''' second "." or "," after that is dropped.
    ''' </summary>
    Private Sub txtVariavel03_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel03.KeyPress
        ' The period is rewritten before the comma test below, so a period typed into a field that
        ' already has a comma is dropped as a duplicate.
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","
        ' Setting KeyChar to Chr(0) cancels the keystroke. In this branch the progress bar and
        ' btnOk are left as they are, because the text does not change.
        If eventArgs.KeyChar = Chr(44) And InStr(txtVariavel03.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Any other key outside '0'–'9', apart from backspace and comma, is cancelled, but the
            ' two lines below still run for it.
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            ' Any keystroke that reaches this branch marks earlier results as stale. Disabling
            ' btnOk makes TabControl_SelectedIndexChanged keep the user on the first tab.
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and stale-result reset as txtVariavel03_KeyPress, applied to txtVariavel04.
    ''' </summary>
    Private Sub txtVariavel04_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel04.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = Chr(44) And InStr(txtVariavel04.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and stale-result reset as txtVariavel03_KeyPress, applied to txtVariavel05.
    ''' </summary>
    Private Sub txtVariavel05_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel05.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = Chr(44) And InStr(txtVariavel05.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter and stale-result reset as txtVariavel03_KeyPress, applied to txtVariavel06.
    ''' </summary>
    Private Sub txtVariavel06_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel06.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = Chr(44) And InStr(txtVariavel06.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter and stale-result reset as txtVariavel03_KeyPress, applied to coefplan.
    ''' </summary>
    Private Sub coefplan_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles coefplan.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = Chr(44) And InStr(coefplan.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Allows leaving tab 0 only when txtVariavel01–03 are non-empty and btnOk is enabled.
    ''' Otherwise it forces tab 0 and shows the matching notice. The empty-input check comes first,
    ''' so its message wins when both conditions hold.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Static i As Short = TabControl.SelectedIndex
        ' Only the first three inputs are checked for emptiness. txtVariavel04–06 and coefplan can
        ' be blank here.
        If txtVariavel01.Text = "" Or txtVariavel02.Text = "" Or txtVariavel03.Text = "" Then
            If TabControl.SelectedIndex <> 0 Then
                ' Setting SelectedIndex from inside this handler raises the event again. On that
                ' second pass the index is already 0, so no further message appears and the call
                ' does not loop.
                TabControl.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf btnOk.Enabled = False Then
            ' Here the inputs are filled but have been edited since btnOk was last enabled, so
            ' other tabs stay locked until btnOk is enabled again.
            If TabControl.SelectedIndex <> 0 Then
                TabControl.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub GridPontos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridPontos.CellContentClick

    End Sub


    Private Sub lblVariavel01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel01.Click

    End Sub

    Private Sub lblEntradaDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEntradaDados.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GridRelatorioDados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub


    Private Sub picGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGraphic.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblVariavel04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel04.Click

    End Sub

    ''' <summary>
    ''' Uses the default form instance and Show, so the table opens modeless and repeated clicks
    ''' reuse that same instance.
    ''' </summary>
    Private Sub cmdsir_TabManning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsir_TabManning.Click
        frmSecoesGVTabM.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel02.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Setting the index raises TabControl_SelectedIndexChanged, so with blank inputs or btnOk
        ' disabled the user is sent back to tab 0.
        TabControl.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Closes the form after killing Excel processes that have no main window title.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Dispose()
        Dim p As Process
        ' GetProcessesByName matches every process named EXCEL on the machine, including ones this
        ' form did not start. Only those with a blank or whitespace title are killed, while
        ' windows the user has open keep their titles and survive.
        For Each p In System.Diagnostics.Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim = "" Then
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

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        frmSecoesGVTabMP.Show()
    End Sub

    ''' <summary>
    ''' Performs the same Excel sweep and close as Button4_Click, but without the Dispose call.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p As Process
        For Each p In System.Diagnostics.Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim = "" Then
                p.Kill()
            End If
        Next
        Me.Close()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel04.TextChanged

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub coefld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        frmSecoesGVTabMPP.Show()
    End Sub

    Private Sub GridRelatorioDados_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtVariavel03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel03.TextChanged

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Elmontante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmReferenciasLDLE.Show()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmImagensGV.Show()
    End Sub

    Private Sub frameDados_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frameDados.Enter

    End Sub

    Private Sub elevacaodados_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The handler does not read Checked, so it runs identically whether Elmontante is being
    ''' checked or unchecked.
    ''' </summary>
    Private Sub Elmontante_CheckedChanged_(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elmontante.CheckedChanged

        elevacaodados.Enabled = True
        Button2.Enabled = True


    End Sub

    Private Sub Eljusante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eljusante.CheckedChanged

        ' Eljusante enables the elevation input and Button2 exactly as Elmontante does. The code
        ' does not tell the two apart here.
        elevacaodados.Enabled = True
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking of semCC. The text is set to Nothing, which a TextBox
    ''' shows as empty, so a value typed earlier is lost whenever semCC's state changes.
    ''' </summary>
    Private Sub semCC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles semCC.CheckedChanged
        elevacaodados.Enabled = False
        elevacaodados.Text = Nothing
        Button2.Enabled = False
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts with btnOk disabled, so the tab gate keeps the user on the first tab from the moment
    ''' the form loads, and the elevation input stays off until a check control enables it.
    ''' </summary>
    Private Sub frmSecoesIrregularesGV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Escoamentos Livres - Seções Irregulares - Gradualmente Variado"
        btnOk.Enabled = False
        elevacaodados.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the title-bar button, so the windowless-Excel sweep also
    ''' happens when the buttons above are not used. On button-driven closes the sweep therefore
    ''' runs a second time.
    ''' </summary>
    Private Sub frmSecoesIrregularesGV_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        For Each p As Process In Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim = "" Then p.Kill()
        Next
    End Sub
End Class
