' Runs three workbook macros in a fixed order through xl, showing each failure in a message box,
' then saves and closes xlw.
Imports SisCCoH.ClassFuncoesGlobais
Imports Microsoft.Office.Core
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    Private Sub CorrectLados()
        ' Each macro has its own Try block, so one failing macro does not stop the later ones.
        Try
            xl.Run("LDLEcorr")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Try
            xl.Run("LDcorr")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Try
            xl.Run("LEcorr")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' These calls are outside any Try, so an exception here reaches the caller.
        xlw.Save()
        xlw.Close()
    End Sub

End Class
