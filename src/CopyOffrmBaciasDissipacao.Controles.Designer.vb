Partial Class CopyOffrmBaciasDissipacao
	Inherits System.Windows.Forms.Form
	Public WithEvents cmdTerminar3_bacias As System.Windows.Forms.Button
	Public WithEvents fraEscadas7 As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabBacias_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents SSTabBacias As System.Windows.Forms.TabControl
End Class
