''' <summary>
''' Verifies the database files of a company: GEADB.MDB or EVSAZA.mdb missing from the company
''' folder is made from its template in Azi_percorso\arc, as aziende2 does for a new company.
''' </summary>
Public Class mod_db
    Public Azi_cod As String
    Public Azi_dir As String
    Public Azi_percorso As String

    Public Sub verifica_db()
        copia_modello("geadb.mdb", "GEADB.MDB")
        copia_modello("evsaza.mdb", "EVSAZA.mdb")
    End Sub

    Private Sub copia_modello(ByVal modello As String, ByVal nome As String)
        If Not IO.File.Exists(Azi_dir & "\" & nome) Then
            My.Computer.FileSystem.CreateDirectory(Azi_dir)
            My.Computer.FileSystem.CopyFile(Azi_percorso & "\arc\" & modello, Azi_dir & "\" & nome)
        End If
    End Sub
End Class
