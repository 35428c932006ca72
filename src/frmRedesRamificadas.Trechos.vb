Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks that counts are confirmed and both end nodes are set, then writes the selected
    ''' segment's end nodes into its GridTrechos row. Each failed check shows a message, moves focus
    ''' and stops.
    ''' </summary>
    Private Sub Comcriatrecho_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comcriatrecho.Click
        Dim entrano As Object = Nothing

        If Text1.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            ' Pre-fills 3 as the node count so the user has a starting value.
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If

        If Textrecho.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textrecho.Focus()
            Exit Sub
        End If

        ' An enabled node-count button is treated as a count not yet confirmed, so the segment is
        ' refused until it is used.
        If Comnumno.Enabled = True Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Comnumno.Focus()
            Exit Sub
        End If

        If Comnumtrecho.Enabled = True Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de trechos.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Comnumtrecho.Focus()
            Exit Sub
        End If

        If No1.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com início e final do trecho.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            ' Tab 1 holds the segment fields, so the message is shown with them visible.
            SSTab1.SelectedIndex = 1
            No1.Text = 2
            No1.Focus()
            Exit Sub
        End If

        If No2.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com início e final do trecho.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            No2.Text = 1
            No2.Focus()
            Exit Sub
        End If

        Dim contrecho As Object = Textrecho.Text
        If Trecho.SelectedIndex = -1 Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com valores apropriados.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            Trecho.Focus()
            Trecho.SelectedIndex = 0
            Exit Sub
        End If
        ' A segment must join two different nodes.
        If No1.Text = No2.Text Then
            MsgBox("Entre com início e final do trecho.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            ' With Option Strict Off the text is added as a number, so No2 = "3" suggests No1 =
            ' "4".
            No1.Text = No2.Text + 1
            No1.Focus()
            Trecho.Focus()
            Exit Sub
        End If

        'INCLUI O TRECHO NA MATRIZ TRECHOS

        Dim trechostring As String = Trecho.Text()
        Dim contatrecho1 As Short
        Dim totalnos As Short
        Dim final As Short
        Dim inicio As Short

        Dim numtrecho As Short = CShort(Trecho.Text)
        ' Converting to Short and back stores "02" as "2", so later matches against node numbers
        ' compare like with like. Non-numeric text or values above 32767 throw here.
        No1.Text = CStr(CShort(No1.Text))
        No2.Text = CStr(CShort(No2.Text))
        inicio = CShort(No1.Text)
        final = CShort(No2.Text)
        ' Column 1 holds the end node (No2) and column 2 the start node (No1). The pressure copy
        ' reads them in that same order. Segment numbers start at 1, hence row numtrecho - 1.
        GridTrechos.Item(1, numtrecho - 1).Value = CStr(final)
        GridTrechos.Item(2, numtrecho - 1).Value = CStr(inicio)
        For contatrecho1 = 1 To entrano
            totalnos = CShort(GridTrechos.Item(1, contatrecho1).Value)
            If totalnos = "" Then
                MsgBox("Entre com as cotas dos nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            End If
        Next contatrecho1

    End Sub
    ''' <summary>
    ''' Runs the chosen head-loss routine, stores the segment's length, diameter and head loss, then
    ''' copies node elevations into GridPressao for every segment.
    ''' </summary>
    Private Sub Command1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        'seleciona método de perda de carga para cálculo e chama rotina
        Dim seleciona As Boolean = True
        Dim cota As Object
        Dim cotano As Object
        Dim contano As Object
        Dim vartrecho As Short
        Dim contatrecho As Object
        Dim contatrecho1 As Object
        Dim contano1 As Object
        Dim valt As Double
        Dim diametro As Object
        Dim total As Object


        If Text1.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If

        If Textrecho.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textrecho.Focus()
            Exit Sub
        End If

        If Option1.Checked = False And Option2.Checked = False Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Selecione uma fórmula de perda de carga.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Option1.Checked = True
            Exit Sub

        End If


        ' The formula routine runs before the segment checks below, so it runs even when those
        ' checks reject the entry.
        If Option1.Checked = seleciona Then roterro1()
        If Option2.Checked = seleciona Then roterro2()
        'Identifica o trecho
        If Combodados.SelectedIndex = -1 Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Selecione um trecho.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            Combodados.Focus()
            Combodados.Text = 1
            Exit Sub
        End If
        If Not IsNumeric(Textcomtre.Text) Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entrada incompleta de dados.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 1
            Exit Sub
        End If
        ' An empty diameter is stored as 0, and 0 skips the range check. Any other value must lie
        ' between 20 and 2000.
        If textdia.Text = "" Then
            textdia.Text = 0
        ElseIf IsNumeric(textdia.Text) AndAlso textdia.Text = 0 Then

            ' não há dados necessários para se realizar os cálculos

        ElseIf Not IsNumeric(textdia.Text) OrElse textdia.Text < 20 OrElse textdia.Text > 2000 Then
            MsgBox("Entre com valor apropriado para o diâmetro. Consulte a ajuda.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            textdia.Focus()
            textdia.Text = ""
            Exit Sub
        End If
        diametro = textdia.Text
        ' Only negative lengths are rejected here; zero passes.
        If Textcomtre.Text < 0 Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com valor apropriado para o comprimento do trecho. Valor maior que 0.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 1
            Exit Sub

        End If

        vartrecho = CShort(Combodados.Text)
        ' The length is kept in a Short, so anything above 32767 would overflow CShort below.
        If Textcomtre.Text > 32767 Then
            MsgBox("Entre com valor apropriado para o comprimento do trecho. Valor menor que 32767.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 32767
            Exit Sub
        End If

        Dim contanos As Object
        contano1 = Text1.Text
        ' Every node row needs an elevation in column 1 before any segment data is written.
        For contanos = 0 To contano1 - 1
            cotano = GridNos.Item(1, contanos).Value
            If Not IsNumeric(cotano) Then
                MsgBox("Entre com todas as cotas dos nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                SSTab1.SelectedIndex = 0
                txtcotano.Focus()
                Exit Sub
            End If
        Next contanos
        Dim comtre As Short
        comtre = CShort(Textcomtre.Text)
        If Option1.Checked = True Then 'Verifica se o método de perda de carga foi selecionado

            ' Head loss is rounded to a whole number with Math.Round's default to-even rule: 12.5
            ' becomes 12 and 13.5 becomes 14.
            valt = System.Math.Round(CDbl(Textc.Text), 0)

            GridTrechos.Item(3, vartrecho - 1).Value = CStr(comtre)
            GridTrechos.Item(4, vartrecho - 1).Value = diametro
            GridTrechos.Item(5, vartrecho - 1).Value = CStr(valt)

        End If
        If Option2.Checked = True Then 'Verifica se o método de perda de carga foi selecionado

            ' Here the value comes from Texte through Configuração_PV11 and is stored unrounded.
            valt = CDbl(Configuração_PV11(Texte.Text))

            GridTrechos.Item(3, vartrecho - 1).Value = CStr(comtre)
            GridTrechos.Item(4, vartrecho - 1).Value = diametro
            GridTrechos.Item(5, vartrecho - 1).Value = CStr(valt)

        End If

        contatrecho = Textrecho.Text
        ' para pressao local
        contano1 = Text1.Text
        Dim cotapres1 As Object
        Dim cotapres2 As Object

        ' Stops at the first segment missing an end node. Rows already filled before it keep their
        ' values.
        For contatrecho1 = 0 To contatrecho - 1
            If GridTrechos.Item(1, contatrecho1).Value = "" Then
                MsgBox("Entre com os trechos.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                Exit For
            End If
            cotapres1 = GridTrechos.Item(1, contatrecho1).Value
            If GridTrechos.Item(2, contatrecho1).Value = "" Then
                MsgBox("Entre com os trechos.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                Exit For
            End If
            cotapres2 = GridTrechos.Item(2, contatrecho1).Value

            For contano = 0 To contano1 - 1
                cota = GridNos.Item(0, contano).Value
                cotano = GridNos.Item(1, contano).Value

                ' Formats to two decimals, for example 812.5 becomes "812.50", using the current
                ' culture's separator.
                total = Support.Format(cotano, "###0.00")

                ' A node shared by several segments is copied into each of their rows.
                If cota = cotapres1 Then
                    GridPressao.Item(1, contatrecho1).Value = total
                End If
                If cota = cotapres2 Then
                    GridPressao.Item(2, contatrecho1).Value = total
                End If

            Next contano
        Next contatrecho1

    End Sub
    Private Sub Nos_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nos.SelectedIndexChanged
        If Nos.Text = " " Then  'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Selecione um nó na caixa de seleção.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Nos.Focus()
            Exit Sub

        End If
        ' Tab 0 is where node elevations are entered.
        SSTab1.SelectedIndex = 0
        Dim contano As Short
        contano = CShort(Nos.Text)
    End Sub

    ''' <summary>
    ''' Choosing the segment at list position i pre-selects position i in No2 and i + 1 in No1. For
    ''' example, the first segment gets items 0 and 1. No1 needs more than i + 1 items, or setting
    ''' SelectedIndex throws.
    ''' </summary>
    Private Sub Trecho_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trecho.SelectedIndexChanged
        Dim contatrecho As Integer
        contatrecho = Trecho.SelectedIndex
        No2.SelectedIndex = contatrecho
        No1.SelectedIndex = contatrecho + 1
    End Sub
    Private Sub tempa_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempa.SelectedIndexChanged
        Dim temp As Single
        ' =================================================== Temperatura com 0 casa decimal ===============================================
        temp = CSng(tempa.Text)
        ' ===================================================================================================================================
        Dim vis As Single
        ' Viscosity falls linearly with temperature. At 20 this gives 1.79E-6 - 3.01E-7 =
        ' 1.489E-6. The result reaches zero near 118.9 and is negative above it. CSng throws on
        ' non-numeric text.
        vis = 1.79E-6 - temp * 1.505E-8
        tempag.Text = CStr(vis)
    End Sub
    ''' <summary>
    ''' Checks the inputs for a concentrated consumption (node count, value and node), then stores
    ''' it in column 3 of GridVazoes for the segments that end at node No3.
    ''' </summary>
    Private Sub Comcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comcon.Click
        If Text1.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If
        If Textcon.Text = "" Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Entre com um valor de consumo concentrado.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textcon.Focus()
            Exit Sub
        End If
        If No3.SelectedIndex = -1 Then 'Verifica se os arquivos contem dados

            ' não há dados necessários para se realizar os cálculos

            MsgBox("Selecione um nó de consumo concentrado.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            No3.Focus()
            ' Pre-selects node 1 as a starting value.
            No3.Text = 1
            Exit Sub
        End If
        For contatrecho As Integer = 0 To GridTrechos.Rows.Count - 1
            If CStr(GridTrechos.Item(2, contatrecho).Value) = No3.Text Then
                consumos(contatrecho) = Textcon.Text
                GridVazoes.Item(3, contatrecho).Value = Textcon.Text
            End If
        Next
    End Sub
End Class
