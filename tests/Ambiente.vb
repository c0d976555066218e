Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The test's working folder, made by the installer stand-in (stubs/installa.sh), with rows the
''' test writes itself; modal windows are closed by a timer and their texts collected.
''' </summary>
Public Module Ambiente
    Public ReadOnly Radice As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(Ambiente).Assembly.CodeBase).LocalPath), "..", "..", ".."))
    Public Const AZIENDE As String = "c:\brinebex.net\arc\AZIENDE.MDB"
    Public Const STAMPE As String = "c:\brinebex.net\arc\STFATTURE.MDB"
    ''' <summary>Exceptions of the forms' event handlers, which Mono would show in a modal window.</summary>
    Public ReadOnly Errori As New List(Of Exception)
    ''' <summary>The tests' folders, emptied at each run. Not /tmp itself: Mono's file dialog hangs when
    ''' Open is pressed while it still draws the thumbnails of pictures in the folder listed.</summary>
    Public ReadOnly Prove As String = Path.Combine(Path.GetTempPath(), "dipe-prove")

    Sub New()
        If Directory.Exists(Prove) Then Directory.Delete(Prove, True)
        Directory.CreateDirectory(Prove)
        AddHandler Application.ThreadException, Sub(s, e) Errori.Add(e.Exception)
    End Sub

    ''' <summary>A new working folder with the empty databases; it becomes the current folder.</summary>
    Public Sub Nuovo()
        Dim cartella = Path.Combine(Prove, "dipe-" & Guid.NewGuid().ToString("N"))
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(Radice, "stubs", "installa.sh") & """ """ & cartella & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        p.WaitForExit()
        Assert.True(p.ExitCode = 0, p.StandardError.ReadToEnd())
        Directory.SetCurrentDirectory(cartella)
        Errori.Clear()
    End Sub

    ''' <summary>A company: its AZIENDE row and its folder with a copy of the template database.</summary>
    Public Function Azienda(ByVal cod As String, ByVal rag As String) As String
        Sql(AZIENDE, "INSERT INTO AZIENDE (AZCOD, AZRAG) VALUES (?, ?)", cod, rag)
        Directory.CreateDirectory("c:\brinebex.net\arc\" & cod)
        File.Copy("c:\brinebex.net\arc\arc\geadb.mdb", "c:\brinebex.net\arc\" & cod & "\GEADB.MDB")
        G_azi = cod
        assegnadir()
        Return "c:\brinebex.net\arc\" & cod & "\GEADB.MDB"
    End Function

    Public Function Sql(ByVal file As String, ByVal testo As String, ParamArray valori() As Object) As Integer
        Using cn As New SqliteConnection("Data Source=" & file), cmd = cn.CreateCommand()
            cn.Open()
            cmd.CommandText = testo
            For Each v In valori
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Valore(ByVal file As String, ByVal testo As String, ParamArray valori() As Object) As Object
        Using cn As New SqliteConnection("Data Source=" & file), cmd = cn.CreateCommand()
            cn.Open()
            cmd.CommandText = testo
            For Each v In valori
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs azione; every modal window it opens is closed and its text collected (a Yes/No
    ''' message box is answered Yes when si is set).</summary>
    Public Function Dialoghi(ByVal azione As Action, Optional ByVal risposta As Action(Of Form) = Nothing, Optional ByVal si As Boolean = False) As List(Of String)
        Dim testi As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       testi.Add(If(campo IsNot Nothing, CStr(campo.GetValue(f)), f.Text))
                                       Dim sì = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) si AndAlso campo IsNot Nothing AndAlso b.Text = "Yes")
                                       If sì IsNot Nothing Then
                                           sì.PerformClick()
                                       ElseIf risposta IsNot Nothing AndAlso campo Is Nothing Then
                                           risposta(f)
                                       Else
                                           f.Close()
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            azione()
            Application.DoEvents()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return testi
    End Function

    ''' <summary>Calls a private or protected method, as the form's own event would.</summary>
    Public Function Chiama(ByVal oggetto As Object, ByVal nome As String, ParamArray argomenti() As Object) As Object
        Dim m = oggetto.GetType().GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        Try
            Return m.Invoke(oggetto, argomenti)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function
End Module
