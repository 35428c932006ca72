Imports Microsoft.Office.Interop


Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

#Region "Cálculo"

    ''' <summary>
    ''' Each input workbook is opened in turn, filled, read back, saved and closed, so only one is
    ''' open at a time until the shared length workbook at the end. Results are read right after the
    ''' inputs are written, so the values returned are whatever the sheet formulas hold at that
    ''' moment.
    ''' </summary>
    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click
        ' rotinaErro signals a problem by setting controleErro to 1. It is reset first so a
        ' failure from an earlier click does not block this run.
        controleErro = 0
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        rotinaErro()
        If controleErro = 1 Then
            Exit Sub
        End If

        ' The workbooks are looked up under ApplicationData\SisCCoH, not on the desktop.
        Dim caminhoDesktop As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
        Dim caminhoPasta As String = caminhoDesktop & "\SisCCoH"


        ' These names carry no extension and must match the files in that folder exactly. Each
        ' sheet name set below must also match its tab.
        Dim nomeArquivo1 As String = "Cópia de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
        Dim nomeAba1 As String = " "
        Dim nomeArquivo2 As String = "Cópia (2) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
        Dim nomeAba2 As String = " "
        Dim nomeArquivo3 As String = "Cópia (3) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
        Dim nomeAba3 As String = " "
        Dim nomeArquivo4 As String = "Cópia (4) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
        Dim nomeAba4 As String = " "

        ' 1 is rectangular and 2 is trapezoidal. Any other value skips both branches, and the
        ' third workbook is then opened and saved without any cells being filled.
        Select Case controleSecao
            Case 1  ' retangular possui 4 arquivos e planilhas

                ' converter as os números digitados
                txtVelocidade.Text = Esc_Livres.Configuração_PV(txtVelocidade.Text)
                txtLarguraCanal.Text = Esc_Livres.Configuração_PV(txtLarguraCanal.Text)
                txtRaioEixo.Text = Esc_Livres.Configuração_PV(txtRaioEixo.Text)
                txtNumeroFroude.Text = Esc_Livres.Configuração_PV(txtNumeroFroude.Text)
                txtYnormal.Text = Esc_Livres.Configuração_PV(txtYnormal.Text)
                'pegar os dados digitados
                velocidade = txtVelocidade.Text
                largura = txtLarguraCanal.Text
                raioEixo = txtRaioEixo.Text
                numeroFroude = txtNumeroFroude.Text
                ynormal = txtYnormal.Text    'OBS: aqui não será utilizado, somente é passada a informação

                ' At Froude = 1 the equation divides by zero and delta Y becomes infinite. Nudging
                ' it to 1.001 treats the flow as supercritical.
                If numeroFroude = 1 Then  ' caso seja 1 , o programa acusará erro ( soma por 0 na equação = valor máximo delta Y (Delta Y o infinito para 1)
                    MessageBox.Show("Caso o número de Froude for igual a 1 (um), será considerado, de modo conservador, um regime supercrítico!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    numeroFroude = 1.001
                End If

                ' Abrir o primeiro arquivo para pegar os dados de delta y sub e delta y super para variável geral de calculos da curva horizontal, no caso para as distâncias L e L5

                'definindo o caminho do arquivo e o nome da aba

                caminhoExcel = caminhoPasta & "\" & nomeArquivo1
                nomeAba1 = "Altura da Sobrelevação_Retang."
                'abrir o arquivo de definição e acessar a planilha da altura Ys e Ys

                ' definir o local do arquivo excel e o nome da aba.
                Try
                    ' If a workbook fails to open, the form closes and the handler stops.
                    ' Workbooks from earlier steps have already been saved and closed.
                    xlw = xl.Workbooks.Open(caminhoExcel)

                Catch ex As Exception
                    MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                End Try

                xsheet = xlw.Sheets(nomeAba1)
                ' The sheet is unprotected only while the inputs are written, then protected again
                ' before the results are read.
                xsheet.Unprotect("ehpa")

                ' preencher as variáveis no Arquivo de processamento

                xlw.Application.Cells(5, 4).Value = ynormal
                xlw.Application.Cells(5, 5).Value = velocidade
                xlw.Application.Cells(5, 6).Value = largura
                xlw.Application.Cells(5, 7).Value = raioEixo

                xsheet.Protect("ehpa")

                ' ler o resultados
                deltaYsub = xlw.Application.Cells(5, 8).Value      ' Deltay sub
                deltaYsuper = xlw.Application.Cells(5, 9).Value  ' Deltay super

                'salvar o arquivo
                xlw.Save()
                xlw.Close()

                '-------- DISTANCIAS NO TRECHO DA SOBRELEVAÇÃO QUE NÃO POSSUI DELTAY --------------
                ' abrir o arquivo para pegar as variáveis do angulo de onda, o ângulo na curva e as distancias c,d,e,f,  TRECHO
                '--------------------------------------------------------------------------------------------------

                ' definindo o caminho do arquivo e o nome da aba
                caminhoExcel = caminhoPasta & "\" & nomeArquivo4
                ' Only the rectangular section uses this fourth workbook, for the outer wave
                ' angle, the angle at the point and the c-d and e-f distances.
                nomeAba4 = "Pontos de Sobrelevação"

                'abrir o arquivo para ver se existe e aba dos dados de entrada principais que faltam preencher. ANGULO DA ONDA, ANGULO DO PONTO
                ' definir o local do arquivo excel e o nome da aba.
                Try
                    xlw = xl.Workbooks.Open(caminhoExcel)

                Catch ex As Exception
                    MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                End Try

                xsheet = xlw.Sheets(nomeAba4)
                xsheet.Unprotect("ehpa")

                ' preencher as variáveis no Arquivo de processamento

                xlw.Application.Cells(6, 11).Value = largura
                xlw.Application.Cells(7, 11).Value = raioEixo
                xlw.Application.Cells(8, 11).Value = numeroFroude

                xsheet.Protect("ehpa")

                ' ler o resultados
                anguloOnda2 = xlw.Application.Cells(10, 11).Value ' angulode onda fora
                AnguloPonto = xlw.Application.Cells(11, 11).Value ' angulo na curva no ponto
                distanciaCD = xlw.Application.Cells(12, 11).Value 'distancia c-d
                distanciaEF = xlw.Application.Cells(13, 11).Value 'distancia e-f

                'salvar o arquivo
                xlw.Save()
                xlw.Close()

            Case 2 ' trapezoidal: possui 4 arquivos e planilhas

                '((1)) 0 programa irá acessar cada arquivo de processamento. Como todos os arquivos possuem dados de entrada em comum, todos eles serão preenchidos.

                ' converter as os números digitados
                txtVelocidade.Text = Esc_Livres.Configuração_PV(txtVelocidade.Text)
                txtLarguraCanal.Text = Esc_Livres.Configuração_PV(txtLarguraCanal.Text)
                txtRaioEixo.Text = Esc_Livres.Configuração_PV(txtRaioEixo.Text)
                txtNumeroFroude.Text = Esc_Livres.Configuração_PV(txtNumeroFroude.Text)
                txtInclinacao.Text = Esc_Livres.Configuração_PV(txtInclinacao.Text)
                txtYnormal.Text = Esc_Livres.Configuração_PV(txtYnormal.Text)
                txtBaseMenor.Text = Esc_Livres.Configuração_PV(txtBaseMenor.Text)
                'pegar os dados digitados
                velocidade = txtVelocidade.Text
                largura = txtLarguraCanal.Text
                raioEixo = txtRaioEixo.Text
                numeroFroude = txtNumeroFroude.Text
                inclinacao = txtInclinacao.Text
                ynormal = txtYnormal.Text    'OBS: aqui não será utilizado, somente é passada a informação
                baseMenor = txtBaseMenor.Text

                ' Same nudge as in the rectangular case, but no message is shown here.
                If numeroFroude = 1 Then  ' caso seja 1 , o programa acusará erro ( soma por 0 na equação = valor máximo delta Y (Delta Y o infinito para 1)
                    numeroFroude = 1.001
                End If

                '================================== PRIMEIRO ARQUIVO ==========================================================================

                ' Abrir o primeiro arquivo para pegar os dados de delta y sub e delta y super para variável geral de calculos da curva horizontal, no caso para as distâncos L e L5

                'definindo o caminho do arquivo e o nome da aba
                caminhoExcel = caminhoPasta & "\" & nomeArquivo2
                nomeAba2 = "Altura da Sobrelevação_Trapez."

                'abrir o arquivo de definição e acessar a planilha da altura Ys e Ys

                ' definir o local do arquivo excel e o nome da aba.
                Try
                    xlw = xl.Workbooks.Open(caminhoExcel)

                Catch ex As Exception
                    MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                End Try

                xsheet = xlw.Sheets(nomeAba2)
                xsheet.Unprotect("ehpa")

                ' preencher as variáveis no Arquivo de processamento

                xlw.Application.Cells(5, 4).Value = ynormal
                xlw.Application.Cells(5, 5).Value = velocidade
                ' The trapezoidal sheet takes the bottom width instead of the channel width, plus
                ' the side slope. This pushes the results one column to the right compared with
                ' the rectangular sheet.
                xlw.Application.Cells(5, 6).Value = baseMenor
                xlw.Application.Cells(5, 7).Value = raioEixo
                xlw.Application.Cells(5, 8).Value = inclinacao


                xsheet.Protect("ehpa")


                ' ler o resultados
                deltaYsub = xlw.Application.Cells(5, 9).Value      ' Deltay sub
                deltaYsuper = xlw.Application.Cells(5, 10).Value  ' Deltay super
                ' Ytotal is only read for the trapezoidal section.
                Ytotal = xlw.Application.Cells(5, 11).Value

                'salvar o arquivo
                xlw.Save()
                xlw.Close()

        End Select


        'abrir o quarto arquivo para pegar o angulo de sobrelevação do ponto que é solicitado e os dados de entrada da secão
        'definindo o caminho do arquivo e o nome da aba
        caminhoExcel = caminhoPasta & "\" & nomeArquivo3
        nomeAba3 = "Comprimento da Sobrelevação"

        'abrir o arquivo de definição e acessar a planilha da altura Ys e Ys

        Try
            ' definir o local do arquivo excel e o nome da aba.
            xlw = xl.Workbooks.Open(caminhoExcel)
        Catch ex As Exception
            MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End Try

        ' Both sections share this sheet in the same row layout: inputs in rows 5–6 and results in
        ' rows 8–13. Rectangular uses column 12 and trapezoidal uses column 15.
        xsheet = xlw.Sheets(nomeAba3)

        Select Case controleSecao
            Case 1
                xsheet.Unprotect("ehpa")

                ' preencher as variáveis no Arquivo de processamento

                xlw.Application.Cells(5, 12).Value = largura
                xlw.Application.Cells(6, 12).Value = numeroFroude

                xsheet.Protect("ehpa")

                ' ler o resultados
                larguraTopo = xlw.Application.Cells(8, 12).Value     ' largura do topo
                anguloOnda = xlw.Application.Cells(9, 12).Value      ' ângulo da onda
                L = xlw.Application.Cells(10, 12).Value  ' distancia L
                L2 = xlw.Application.Cells(11, 12).Value  ' distancia L2
                L3 = xlw.Application.Cells(12, 12).Value  ' distancia L3
                L5 = xlw.Application.Cells(13, 12).Value  ' distancia L5

            Case 2

                xsheet.Unprotect("ehpa")

                ' preencher as variáveis no Arquivo de processamento

                xlw.Application.Cells(5, 15).Value = largura
                xlw.Application.Cells(6, 15).Value = numeroFroude

                xsheet.Protect("ehpa")

                ' ler o resultados
                larguraTopo = xlw.Application.Cells(8, 15).Value     ' largura do topo
                anguloOnda = xlw.Application.Cells(9, 15).Value      ' ângulo da onda
                L = xlw.Application.Cells(10, 15).Value  ' distancia L
                L2 = xlw.Application.Cells(11, 15).Value  ' distancia L2
                L3 = xlw.Application.Cells(12, 15).Value  ' distancia L3
                L5 = xlw.Application.Cells(13, 15).Value  ' distancia L5

        End Select

        'Progress Bar

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ' Timer1 advances the bar from 0 to 100 after the results have already been read.
        Timer1.Enabled = True

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

        ' The length workbook stays open until here, so it is saved and closed only after the
        ' timer has started.
        xlw.Save()
        xlw.Close()

    End Sub


#End Region

End Class
