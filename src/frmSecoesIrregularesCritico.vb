''' <summary>
''' Declares a Friend class whose body here holds no members, state or logic.
''' </summary>
Friend Class frmSecoesIrregularesCritico

End Class
