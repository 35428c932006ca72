''' <summary>
''' Declares the form class, which has no members or event handlers of its own.
''' </summary>
Public Class frmSplashScreen2

End Class
