' Keeps the starting working directory and the application's folder, with their drive letters, so
' that PATH_DLL can move the process between them around calls to the external StVenant routine.
' IniciarPrograma must run after GetURL.
Imports Microsoft.Office.Interop.Excel

Module SV


    Public UnidadeAtual As String, UnidadeDLL As String
    Public DiretorioAtual As String, DiretorioDLL As String
    Public URL As String

    Public ResFortan(,) As Double

    ''' <summary>
    ''' Every argument is passed by reference, so the routine can write into any of them, including
    ''' Resultado and CalcOK.
    ''' </summary>
    Declare Sub StVenant Lib "SaintVenant" Alias "StVenant" (ByRef TipoSeção As Integer, ByRef LargSeção As Double, ByRef DeclivParede As Double, ByRef Diâmetro As Double, ByRef Prof2Sec As Double, ByRef DeclivFundo As Double, ByRef Declividade As Double, ByRef Rugosidade As Double, ByRef ComprCanal As Double, ByRef TempoCalculo As Double, ByRef IntervTempo As Long, ByRef NrTrechos As Long, ByRef VazaoNormal As Double, ByRef CondContMon As Integer, ByRef VarContMon As Double, ByRef NrLinHidMon As Integer, ByRef HidrMontante As Double, ByRef CondContJus As Integer, ByRef VarContJus As Double, ByRef NrLinHidJus As Integer, ByRef HidrJusante As Double, ByRef NrMaxIter As Long, ByRef Tolerancia As Double, ByRef Teta As Double, ByRef Fi As Double, ByRef Resultado As Double, ByRef CalcOK As Long)

    Public Sub IniciarPrograma()

        DiretorioAtual = CurDir()
        ' GetURL must run first; otherwise URL is Nothing and PATH_DLL(True) has no folder to move to.
        DiretorioDLL = URL

        ' Takes the drive letter before the first colon, e.g. "C" from "C:\Dados". A path without
        ' a colon gives an empty drive.
        UnidadeAtual = Left(DiretorioAtual, Math.Max(0, InStr(1, DiretorioAtual, ":", 1) - 1))
        UnidadeDLL = Left(DiretorioDLL, Math.Max(0, InStr(1, DiretorioDLL, ":", 1) - 1))

    End Sub

    Public Sub PATH_DLL(ByVal PathDLL As Boolean)

        Select Case PathDLL

            Case True

                ' The drive is switched only when the two saved drive letters differ, and before
                ' ChDir runs.
                If UnidadeAtual <> UnidadeDLL Then
                    ChDrive(UnidadeDLL)
                End If
                ChDir(DiretorioDLL)

            Case False

                ' This restores the directory saved by IniciarPrograma, so each True call should
                ' later be paired with a False call.
                If UnidadeAtual <> UnidadeDLL Then
                    ChDrive(UnidadeAtual)
                End If
                ChDir(DiretorioAtual)

        End Select

    End Sub


    Public Sub GetURL()
        ' This sets the application's own folder, which IniciarPrograma copies into DiretorioDLL.
        URL = My.Application.Info.DirectoryPath
    End Sub

End Module
