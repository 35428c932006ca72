' Helper routines for a forms program: reading and writing profile (INI) values through the Win32
' profile API, opening mail and documents, printing text and lines on a late-bound printer object
' laid out in equal-width columns, and filtering keystrokes in text fields. IniciaImpressora
' stores the chosen font in PRNdados, applies it, and returns line height, usable page height and
' lines per page through its ByRef arguments. Field handling works in three steps: an InicCampo
' routine prepares the field on entry, an ApertouTecla routine filters each key and turns an
' accepted Enter into a TAB, and a SaiCampo routine converts the text back on exit.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Module Diversos

    Public Declare Function ShellExecute Lib "Shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Virtual-key code that keybd_event sends so that focus moves to the next control after an
    ''' accepted Enter.
    ''' </summary>
    Public Const vk_TAB As Integer = &H9 'TAB KEY
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwflags As Integer, ByVal dwExtraInfo As Integer)

    'Type para impressão em impressoras não-padrão do Windows

    Structure FontePrnTip
        ''' <summary>
        ''' Font settings kept in PRNdados by IniciaImpressora; the style flags are stored as bytes
        ''' converted from the Boolean arguments.
        ''' </summary>
        Dim Nome As String
        Dim Tamanho As Single
        Dim Bold As Byte
        Dim Italico As Byte
        Dim Riscado As Byte
        Dim Sublinhado As Byte
    End Structure
    Public PRNdados As FontePrnTip

    'Variáveis de listagem em impressora não-padrão do Windows
    Public JA_AltLinha As Single
    Public JA_TamFolha As Single
    Public JA_LinPorPag As Short

    'Variáveis de gravação/leitura de dados em arquivo no disco local
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    'Séitmos de impressão em impressoras não-padrão do Windows

    Function LeIniUsu(ByVal Secao As String, ByVal Paragrafo As String, ByVal Arquivo As String) As String
        ' The buffer is 160 characters, so longer stored values are cut to what fits.
        Dim Texto As New VB6.FixedLengthString(160)
        Dim tot As New VB6.FixedLengthString(160)
        Dim leng As Short

        ' The default "ERRO" is returned when the key or section is missing, which is how absence
        ' is detected below; a stored value that itself begins with those four letters also gives
        ' an empty string.
        Texto.Value = "ERRO"
        leng = GetPrivateProfileString(Secao, Paragrafo, Texto.Value, tot.Value, Len(tot.Value), Arquivo)
        If VB.Left(tot.Value, 4) = "ERRO" Then
            LeIniUsu = ""
        Else
            ' The API leaves the value null-terminated inside the fixed buffer, so everything from
            ' the first null on is dropped.
            LeIniUsu = EliminaNull(tot.Value)
        End If
    End Function
    Function EliminaNull(ByVal Texto As String) As String
        Dim Posicao As Short

        Posicao = InStr(Texto, vbNullChar)
        ' InStr returns 0 when there is no null, which counts as False here.
        If Posicao Then
            EliminaNull = VB.Left(Texto, Posicao - 1)
        Else
            EliminaNull = Texto
        End If
    End Function
    Function GravaIniUsu(ByVal Secao As String, ByVal Paragrafo As String, ByVal Texto As String, ByVal Arquivo As String) As Short
        Dim X As Integer

        ' The Win32 call returns nonzero on success and zero on failure; that result is passed
        ' back unchanged.
        X = WritePrivateProfileString(Secao, Paragrafo, Texto, Arquivo)
        GravaIniUsu = CInt(X)
    End Function
    Sub FinalImpressao(ByRef P As Object)
        ' Ends the print job and resets the printer to portrait, so a landscape job does not carry
        ' over into the next one.
        P.EndDoc()
        P.Orientation = PrinterObjectConstants.vbPRORPortrait
    End Sub

    Sub EnviaEmail(ByRef Endereço As String, ByRef Janela As Object)
        Dim lpResult As Integer
        Dim Diretorio As String
        'Se souber a localização no disco do leitor de e-mail, trocar o Null
        'por: ("C:\Outlook Express\Msimn.exe")

        Diretorio = Nothing

        ' ShellExecute returns a value greater than 32 on success, so 32 or less means no mail
        ' handler could be started; the window handle comes from the late-bound Janela object.
        lpResult = ShellExecute(Janela.hwnd, "open", "mailto:" & Endereço, vbNullString, Diretorio, 1)
        If lpResult <= 32 Then
            Beep()
            MsgBox("Sua configuração não lhe permite emitir correspondências.", vbInformation, Endereço)
        End If
    End Sub

    'Abre um documento ou endereço com o programa associado. No Mono/Linux Process.Start(Endereço) falha,
    'e o xdg-open da área de trabalho faz esse papel; um arquivo que não existe dá erro, como no Windows.
    Sub AbreDocumento(ByVal Endereço As String)
        If Environment.OSVersion.Platform <> PlatformID.Unix Then
            System.Diagnostics.Process.Start(Endereço)
        ElseIf Endereço.Contains("://") OrElse IO.File.Exists(Endereço) Then
            System.Diagnostics.Process.Start("xdg-open", """" & Endereço.Replace("\", "/") & """")
        Else
            Throw New IO.FileNotFoundException("Arquivo não encontrado.", Endereço)
        End If
    End Sub

    Sub Imprime(ByRef P As Object, ByVal Texto As String, ByVal Coluna As Short, ByVal Justificação As String, ByVal TotColunas As Short, ByVal X As Single, ByVal Y As Single)

        Dim Resposta As Short
        ' The text area from X to the right edge is split into TotColunas equal columns. Example:
        ' X=500, ScaleWidth=10500, TotColunas=10, Coluna=3 gives CurrentX=500+3*10000/10=3500. "E"
        ' starts the text there, "D" subtracts its width so it ends there, and any other value
        ' leaves CurrentX where it was.
        Select Case Justificação
            Case "E"
                P.CurrentX = X + Coluna * (P.ScaleWidth - X) / TotColunas
            Case "D"
                P.CurrentX = X + Coluna * (P.ScaleWidth - X) / TotColunas - P.TextWidth(Texto)
        End Select
        P.CurrentY = Y
        'Controle de erros, como timeout na rede...
        On Error Resume Next
        Err.Clear()
        P.Print(Texto)
        If Err.Number Then
            Beep()
            Resposta = MsgBox("Erro de impressão." & vbLf & "Verifique a sua impressora.", vbCritical Or vbAbortRetryIgnore Or vbQuestion, P.DeviceName)
            ' Retry calls the routine again with the same arguments, so the prompt repeats until
            ' printing succeeds or the user chooses another button; Abort and Ignore both just
            ' return.
            If Resposta = vbRetry Then
                On Error GoTo 0
                Imprime(P, Texto, Coluna, Justificação, TotColunas, X, Y)
            End If
        End If
        On Error GoTo 0
    End Sub

    Sub NovaPagina(ByRef P As Object)
        P.NewPage()
        ' Starting a page also resets DrawMode to the value IniciaImpressora sets.
        P.DrawMode = vbBlackness
    End Sub
    Function IniciaImpressora(ByRef P As Object, ByRef FPbold As Boolean, ByRef FPitalico As Boolean, ByRef FPriscado As Boolean, ByRef FPsublinhado As Boolean, ByRef FPnome As String, ByRef FPtamanho As Single, ByRef JA_AltLinha As Single, ByRef JA_TamFolha As Single, ByRef JA_LinPorPag As Short, ByVal JA_Mg_Topo As Short, ByVal JA_Mg_Pe As Short, ByVal Normal As Boolean) As Boolean
        PRNdados.Bold = FPbold
        PRNdados.Italico = FPitalico
        PRNdados.Riscado = FPriscado
        PRNdados.Sublinhado = FPsublinhado
        PRNdados.Nome = FPnome
        PRNdados.Tamanho = FPtamanho
        MudaFontePrn(P, FPbold, FPitalico, FPriscado, FPsublinhado, FPnome, FPtamanho)
        P.DrawMode = vbBlackness
        ' One line's height is taken from the printed height of a sample word in the font just
        ' applied.
        JA_AltLinha = P.TextHeight("Teste")
        ' Example: ScaleHeight=16000, top margin 20, bottom 15 gives 16000-1134-850.5=14015.5;
        ' with a line height of 240, Int(14015.5/240) gives 58 lines per page.
        JA_TamFolha = P.ScaleHeight - JA_Mg_Topo * 56.7 - JA_Mg_Pe * 56.7
        JA_LinPorPag = CShort(Int(JA_TamFolha / JA_AltLinha))
        ' The result is True on every path.
        IniciaImpressora = True
    End Function
    Sub MudaFontePrn(ByRef P As Object, ByRef FPbold As Boolean, ByRef FPitalico As Boolean, ByRef FPriscado As Boolean, ByRef FPsublinhado As Boolean, ByRef FPnome As String, ByRef FPtamanho As Single)
        P.Font.Bold = FPbold
        P.Font.Italic = FPitalico
        P.Font.Strikethrough = FPriscado
        P.Font.Underline = FPsublinhado
        ' Sets size 10, switches to the printer's first listed font, prints an empty line, and
        ' only then applies the requested name and size with another empty print; each empty Print
        ' moves the print position down, so printing continues below the starting point.
        P.Font.Size = 10
        P.Font.Name = P.Fonts(0)
        P.Font.Size = 10
        P.Print("")
        P.Font.Size = FPtamanho
        P.Font.Name = FPnome
        P.Font.Size = FPtamanho
        P.Print("")
    End Sub
    Sub PassaTraco(ByRef P As Object, ByVal ColunaIni As Short, ByVal ColunaFin As Short, ByVal TotColunas As Short, ByVal X As Double, ByVal Y As Double)
        Dim ColIni As Single
        Dim ColFin As Single
        ' Uses the same column formula as Imprime, so a line from column 0 to TotColunas spans the
        ' whole area to the right of X.
        ColIni = CSng(X) + ColunaIni * (P.ScaleWidth - CSng(X)) / TotColunas
        ColFin = CSng(X) + ColunaFin * (P.ScaleWidth - CSng(X)) / TotColunas
        P.CurrentY = CSng(Y)
        ' The thicker pen is only for this line; width 1 is restored afterwards.
        P.DrawWidth = 4
        P.Line(ColIni, P.CurrentY, ColFin, CSng(Y))
        P.DrawWidth = 1
    End Sub
    Sub DesRetangulo(ByRef P As Object, ByRef CseY As Short, ByRef CseX As Short, ByRef CidY As Short, ByRef CidX As Short, ByRef TotCol As Short, ByRef TotLin As Short, ByRef MEsq As Single, ByRef MTop As Single)
        Dim Vazio As Object = Nothing
        Dim Yi, Xi, Yf, Xf As Single
        ' Maps grid cells to coordinates on both axes: columns divide the width right of MEsq by
        ' TotCol and rows divide the height below MTop by TotLin. Example: MTop=1000,
        ' ScaleHeight=15000, TotLin=14, CseY=2 gives Yi=1000+2*14000/14=3000.
        Xi = MEsq + CSng(CseX) * (P.ScaleWidth - MEsq) / TotCol
        Xf = MEsq + CSng(CidX) * (P.ScaleWidth - MEsq) / TotCol
        Yi = MTop + CSng(CseY) * (P.ScaleHeight - MTop) / TotLin
        Yf = MTop + CSng(CidY) * (P.ScaleHeight - MTop) / TotLin
        P.DrawWidth = 4
        P.Line(Xi, Yi, Xf, Yf, Vazio)
        P.DrawWidth = 1
    End Sub

    'Séitmos de verificação de campos em txt, msk ou mkd

    Sub ApertouTeclaNum(ByRef Tecla As Short, ByRef Menor As Object, ByRef Maior As Object, ByRef Virgula As Byte, ByRef Campo As Object) 'A maneira muito "infeliz" deste séito, tem que ser avaliada.
        Tecla = TestaCampoNumerico(Tecla, Menor, Maior, Virgula, Campo.Text)
        ' 999 is TestaCampoNumerico's code for an Enter whose value is within range.
        If Tecla = 999 Then
            Tecla = 0
            'Faz TAB para o próximo foco sem a necessidade de pressionar a tecla!
            keybd_event(vk_TAB, 0, 0, 0)
            Exit Sub
        End If
    End Sub

    Function TestaCampoNumerico(ByVal KeyAscii As Short, ByVal MIN_VALUE As Object, ByVal MAX_VALUE As Object, ByVal DECIMAL_OK As Byte, ByVal Campo As String) As Short
        ' Declaração de variáveis
        ' KeyAscii    : retorna os valores apertados pelo usuário no teclado
        ' MIN_VALUE   : Valor Mínimo aceitável
        ' MAX_VALUE   : Valor Máximo aceitável
        ' DECIMAL_OK  : Determina se caracteres decimais poderão ser digitados

        If KeyAscii = 13 Then
            If (Val(Campo) < MIN_VALUE) Or (Val(Campo) > MAX_VALUE) Then
                Beep()
                If Val(Campo) < MIN_VALUE Then
                    MsgBox("O Valor Mínimo aceito neste campo é: " & VB6.Format(MIN_VALUE, "###,###,###,##0.000000"), vbInformation, "Valor mínimo ultrapassado")
                Else
                    MsgBox("O Valor Máximo aceito neste campo é: " & VB6.Format(MAX_VALUE, "###,###,###,##0.000000"), vbInformation, "Valor máximo ultrapassado")
                End If
                TestaCampoNumerico = 0
            Else
                TestaCampoNumerico = 999
            End If
            Exit Function
        End If
        Select Case Chr(KeyAscii)
            Case "0" To "9" ' Retorna número de 0 a 9
                TestaCampoNumerico = KeyAscii
            ' A comma is returned as a dot, because Val stops at a comma; only one separator of
            ' either kind is allowed in the field.
            Case ".", "," ' Ponto decimal (.)
                If Not DECIMAL_OK Then
                    Beep()
                    TestaCampoNumerico = 0
                Else
                    ' Verifica, ao digitar o ponto, se já existe algum ponto digitado
                    ' anteriormente
                    If InStr(Campo, ".") Then
                        Beep()
                        TestaCampoNumerico = 0
                    ElseIf InStr(Campo, ",") Then
                        Beep()
                        TestaCampoNumerico = 0
                    Else
                        TestaCampoNumerico = Asc(".")
                    End If
                End If
            Case "-" ' Sinal de menos (-)
                ' The minus sign is refused only when the field already has one; where it goes in
                ' the field is not checked.
                If InStr(Campo, "-") Then ' Já existe um sinal de menos digitado anteriormente
                    Beep()
                    TestaCampoNumerico = 0
                Else
                    TestaCampoNumerico = Asc("-")
                End If
            Case Chr(8) ' Retorna BACKSPACE
                TestaCampoNumerico = KeyAscii
            Case Else
                Beep()
                ' Elimina caracteres indesejáveis...
                TestaCampoNumerico = 0
        End Select
    End Function

    Sub ApertouTeclaDt(ByRef Tecla As Short, ByVal Menor As String, ByVal Maior As String, ByVal Campo As Object)
        Dim Dt_Menor, Dt_Maior, Dt_Atual As Date
        ' Both limits are converted on every call, including plain digit keys, so they must be
        ' valid date strings.
        Dt_Menor = CDate(Menor)
        Dt_Maior = CDate(Maior)
        If Tecla = 13 Then
            'Se ocorrer algum tipo de erro faz:
            On Error Resume Next
            ' The field holds digits only, and the mask turns them into a day/month/year string.
            ' Example: 25122023 becomes "25/12/2023"; a number that does not give a valid date
            ' makes CDate fail, and that failure is caught here.
            Dt_Atual = CDate(VB6.Format(Val(Campo), "00/00/0000"))
            Dim Correto As Byte
            If Err.Number Then
                Correto = 0
            Else
                Correto = &HFF
            End If
            On Error GoTo 0

            ' 888 means the date was refused: the key is cleared without moving focus, so the user
            ' stays in the field.
            If Correto Then

                If (CDate(VB6.Format(Val(Campo), "00/00/0000")) < Dt_Menor) Or (CDate(VB6.Format(Val(Campo), "00/00/0000")) > Dt_Maior) Then
                    Beep()
                    If CDate(VB6.Format(Val(Campo), "00/00/0000")) < Dt_Menor Then
                        MsgBox("A menor Data aceita neste campo é: " & VB6.Format(Dt_Menor, "dd/mm/yyyy"), vbInformation, "Limite inferior não respeitado")
                    Else
                        MsgBox("A maior Data aceita neste campo é: " & VB6.Format(Dt_Maior, "dd/mm/yyyy"), vbInformation, "Limite superior não respeitado")
                    End If
                    Tecla = 888
                Else
                    Tecla = 999
                End If
            Else
                ' An empty or zero field formats as all zeros and is accepted as an intentionally
                ' blank date.
                If VB6.Format(Val(Campo), "00/00/0000") = "00/00/0000" Then
                    Tecla = 999
                Else
                    Beep()
                    MsgBox("Data inválida.", vbInformation, VB6.Format(Val(Campo), "00/00/0000"))
                    Tecla = 888
                End If
            End If
        Else
            Select Case Chr(Tecla)
                ' Digits and backspace pass unchanged; any other key is cleared.
                Case "0" To "9" ' Retorna número de 0 a 9
                Case Chr(8) ' Retorna BACKSPACE
                Case Else
                    Beep()
                    ' Elimina caracteres indesejáveis...
                    Tecla = 0
            End Select
        End If
        If Tecla = 999 Then
            Tecla = 0
            'Faz TAB para o próximo foco sem a necessidade de pressionar a tecla!
            keybd_event(vk_TAB, 0, 0, 0)
            Exit Sub
        End If
        If Tecla = 888 Then Tecla = 0
    End Sub

    Sub ApertouTeclaStr(ByRef Tecla As Short)
        ' For text fields Enter only moves focus; every other key passes through unchanged.
        If Tecla = 13 Then
            Tecla = 0
            'Faz TAB para o próximo foco sem a necessidade de pressionar a tecla!
            keybd_event(vk_TAB, 0, 0, 0)
            Exit Sub
        End If
    End Sub

    Sub InicCampoDbl(ByRef Campo As Object, ByVal Tamanho As Object, ByVal Variavel As Object)
        ' The stored value is written only when the field already has text, so an empty field
        ' stays empty.
        If Campo.Text <> "" Then Campo.Text = CStr(Variavel)
        Dim Tx As String
        Dim Posicao As Short
        Tx = Campo.Text
        Posicao = InStr(Tx, ",")
        ' Only the first comma is turned into a dot, which keeps the text readable by Val in
        ' TestaCampoNumerico and SaiCampoNum.
        If Posicao Then Mid(Tx, Posicao, 1) = "."
        Campo.Text = Tx
        ' The whole text is selected so that the first typed key replaces it.
        Campo.MaxLength = Tamanho
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Sub InicCampoDt(ByRef Campo As Object, ByVal Variavel As Date)
        ' Eight digits with no separators match the digit-only entry that ApertouTeclaDt accepts.
        If Campo.Text <> "" Then Campo.Text = VB6.Format(Variavel, "ddmmyyyy")
        Campo.MaxLength = 8
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Sub InicCampoInt(ByRef Campo As Object, ByVal Tamanho As Object, ByVal Variavel As Object)
        If Campo.Text <> "" Then Campo.Text = CStr(Variavel)
        Campo.MaxLength = Tamanho
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Sub InicCampoStr(ByRef Campo As Object)
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Sub SaiCampoDt(ByRef Variavel As Date, ByVal Campo As Object)
        On Error Resume Next
        Err.Clear()
        ' The digits are converted with the same mask as ApertouTeclaDt; a failed conversion
        ' stores date value zero and clears the field.
        Variavel = CDate(VB6.Format(Val(Campo.Text), "00/00/0000"))
        If Err.Number Then
            Variavel = System.DateTime.FromOADate(0)
            Campo.Text = ""
        Else
            ' The length limit grows from 8 to 10 so the display text with slashes fits;
            ' InicCampoDt shrinks it back to 8 on the next entry.
            Campo.MaxLength = 10
            Campo.Text = VB6.Format(Variavel, "dd/mm/yyyy")
        End If
        On Error GoTo 0
    End Sub

    Sub SaiCampoNum(ByRef Variavel As Object, ByVal Campo As Object, ByVal Tamanho As Byte, ByVal Formato As String)
        ' The number is read with Val before the field is reformatted, so separators added by
        ' Formato do not affect the stored value.
        Variavel = Val(Campo.Text)
        Campo.MaxLength = Tamanho
        Campo.Text = VB6.Format(Val(Campo.Text), Formato)
    End Sub

    Sub SaiCampoStr(ByRef Campo As Object, ByRef Variavel As String)
        Variavel = Campo.Text
    End Sub
End Module
