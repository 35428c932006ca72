Partial Class frmSecoesIrregularesCD
    Inherits System.Windows.Forms.Form

    Public WithEvents frameComandos As System.Windows.Forms.GroupBox
    Public WithEvents btnOk As System.Windows.Forms.Button
    Public WithEvents frameComandosSecao As System.Windows.Forms.GroupBox
    Public WithEvents cmdsir_TabManning As System.Windows.Forms.Button
    Public WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Public WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
End Class
