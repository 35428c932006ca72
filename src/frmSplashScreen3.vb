' Picks the interface language on load by reading the current user's regional country setting from
' the registry. It stores the choice in the shared idioma value and then shows the first splash
' form. A separate routine checks the primary screen size.
Imports Microsoft.Win32

Public Class frmSplashScreen3

    Private Sub frmSplashScreen3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AlterarIdioma()
    End Sub

    Private Sub AlterarIdioma()
        Dim chave As RegistryKey = Registry.CurrentUser.OpenSubKey("Control Panel\\International", True)
        If chave Is Nothing Then chave = Registry.CurrentUser.OpenSubKey("Control Panel\\International\\sCountry", True)
        Dim Pais As String = ""
        If Not chave Is Nothing Then
            ' If sCountry is absent, the default 0 becomes "0" through CStr, so English is chosen.
            Pais = CStr(chave.GetValue("sCountry", 0))
            chave.Close()
        End If
        ' Only an exact "Brasil" selects Portuguese; anything else, including an unreadable key,
        ' selects English.
        If Pais = "Brasil" Then
            idioma = "Brasil"
            frmSplashScreen1.Show()
        Else
            idioma = "Ingles"
            frmSplashScreen1.Show()
        End If
    End Sub

    Private Sub Resolucao()
        Dim L As Integer
        Dim h As Integer
        L = Screen.PrimaryScreen.Bounds.Width
        h = Screen.PrimaryScreen.Bounds.Height

        ' Either dimension alone fails the check; for example, 1024 x 768 stops because 1024 <
        ' 1080.
        If L < 1080 Or h < 624 Then
            MessageBox.Show("A resolução do sistema não está adequada para a utilização do software. A configuração para o adequado funcionamento do software deve ser maior ou igual a 1080 x 624!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If
    End Sub
End Class
