' Holds two public fields, each set to a fixed value by its own method.
Imports DAO
Imports DAO.Field
Public Class ver_key
    Public Protezione As Boolean
    Public DirII As String
    Public Sub verifica_chiave()
        Protezione = True
    End Sub
    Public Sub verifica_buono()
        DirII = "ANNULLA"
    End Sub

End Class
