' Stand-in for Microsoft Excel's COM interop (Microsoft.Office.Interop.Excel): a workbook's
' Sheets collection over ClosedXML, indexed from 1 or by sheet name.

Public Class Sheets

    Private ReadOnly _book As XLWorkbook

    Friend Sub New(book As XLWorkbook)
        _book = book
    End Sub

    Default Public ReadOnly Property Item(Index As Object) As Object
        Get
            If TypeOf Index Is String Then Return New Worksheet(_book.Worksheet(CStr(Index)))
            Return New Worksheet(_book.Worksheet(CInt(Index)))
        End Get
    End Property

End Class
