''' <summary>
''' Declares the class with no members here, adding no state or behavior.
''' </summary>
Class frmSecoesIrregularesUniforme
End Class
