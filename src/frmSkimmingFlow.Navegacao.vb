' Drives navigation for the skimming-flow form: a timer fills a progress bar and then unlocks the
' OK button, and command buttons switch the tab control between pages, open a message form or
' close the form. A separate public routine positions a marker on the figure from a single input
' value.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

#Region "Objetos e Variáveis"

#End Region

#Region "Progress Bar"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Reaching Maximum exactly is what stops the timer below, so the bar advances in fixed
        ' steps of 5 per tick.
        ProgressBar1.Value += 5    'Valor de incremento dado por clock

        'Verifica valor da ProgressBar e habilita botão OK
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Disabling the timer stops further ticks, so Value is not raised past Maximum and OK
            ' stays enabled.
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

#End Region

#Region "Botões de Comando Iniciais"
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SSTabEscadas.SelectedIndex = 1
    End Sub

#End Region

#Region "Marcação de pontos na figura para orientacao dos parametros"

    Private Sub cmdInicioEscoamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInicioEscoamento.Click
        SSTabEscadas.SelectedIndex = 3
    End Sub

    Private Sub cmdVisualizar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRiscoCavitacao2.Click
        frmMessagemSkimming.Show()
    End Sub

    Private Sub cmdRelatorio3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio3.Click
        SSTabEscadas.SelectedIndex = 5
    End Sub
    Private Sub cmdTerminar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Places the marker control on the figure: x is fixed and y falls linearly as Va grows.
    ''' </summary>
    Public Sub marcacaoPontoSkimming(ByVal Va As Double)
        Dim argumentoSalto As Double

        Dim PxI As Double
        Dim PyI As Double

        Dim PxF As Double


        PxI = 287.7     'x da equação

        PxF = PxI + 72

        ' Maps Va onto a 180-pixel span, e.g. Va = 40 gives 0, Va = 20 gives 90 and Va = 0 gives
        ' 180.
        argumentoSalto = 180 * (Va - 40) / (-40)

        PyI = argumentoSalto + 130 ' y da equação 

        ' With PxF = 359.7, CInt gives x = 360; Va = 20 gives y = 220.
        marcacaoPonto.Location = New Point(CInt(PxF), CInt(PyI))

    End Sub
#End Region

    Private Sub cmdInicioEscoamento2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInicioEscoamento2.Click
        SSTabEscadas.SelectedIndex = 3
    End Sub

    Private Sub cmdRiscoCavitacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRiscoCavitacao.Click
        SSTabEscadas.SelectedIndex = 4
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SSTabEscadas.SelectedIndex = 5
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        ' Shows the bibliographic reference for the method behind the form's calculations.
        MessageBox.Show("SOUZA, M.A 2006. Campo de pressões: condições de incipiência à cavitação em vertedouros em degraus com declividade IV: 0,75H. 2006. 161 f. Tese (Doutorado) - Instituto de Pesquisas Hidráulicas, Universidade Federal do Rio Grande do Sul, Porto Alegre.", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
