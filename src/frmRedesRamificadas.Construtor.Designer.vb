Partial Friend Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Public WithEvents Comsig As System.Windows.Forms.Button
    Public WithEvents comajuda As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Comsal As System.Windows.Forms.Button
    Public WithEvents Commandsalvarco As System.Windows.Forms.Button
    Public WithEvents Comab As System.Windows.Forms.Button
    Public WithEvents _Label26_0 As System.Windows.Forms.Label
    Public WithEvents Label26 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region 
End Class
