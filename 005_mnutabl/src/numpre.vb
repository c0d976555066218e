Imports DAO
Partial Public Class numpre
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default instance, created lazily by DefInstance or taken by the constructor.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As numpre
    ''' <summary>
    ''' True only while DefInstance builds a new form, so that constructor call registers itself.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public AZI_codice As String
    Public AZI_user As String
    Private flagdispose As Boolean

    ''' <summary>
    ''' Becomes the default instance only if none exists and either DefInstance is creating it or
    ''' this form type declares the entry point; reflection failures are ignored.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'Per il form di avvio, la prima istanza creata è l'istanza predefinita.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As numpre
        Get
            ' A disposed instance is replaced, so callers never get a closed form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New numpre()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As numpre)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs on each activation, so numdip is reloaded from the database every time the form regains
    ''' focus.
    ''' </summary>
    Private Sub numpre_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim db As DAO.Database, rs As DAO.Recordset
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        rs = db.OpenRecordset("CODDIPE")
        rs.Index = "IND01"
        rs.Seek("=", "DIP")

        ' NoMatch means the "DIP" key was not found; then a row starting at 1 is inserted.
        If (rs.NoMatch = True) Or (rs.EOF = True) Then
            rs.AddNew()
            rs.Fields("NUMDIP").Value = 1
            rs.Fields("KEY01").Value = "DIP"
            rs.Update()
            numdip.Text = 1
        Else
            rs.Edit()
            numdip.Text = rs.Fields("NUMDIP").Value
        End If
        rs.Close()
        db.Close()


    End Sub

    ''' <summary>
    ''' Saves the same way as btn_salva, so a numeric value is stored on close even without pressing Save.
    ''' </summary>
    Private Sub numpre_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim db As DAO.Database, rs As DAO.Recordset
        ' Text such as "abc" is not written; the form is only hidden.
        If Not IsNumeric(numdip.Text) Then
            numpre.DefInstance.Visible = False
            Exit Sub
        End If
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        rs = db.OpenRecordset("CODDIPE")
        rs.Index = "IND01"
        rs.Seek("=", "DIP")


        If (rs.NoMatch = True) Or (rs.EOF = True) Then
            rs.AddNew()
            rs.Fields("NUMDIP").Value = numdip.Text
            rs.Fields("KEY01").Value = "DIP"
            rs.Update()
        Else
            rs.Edit()
            rs.Fields("NUMDIP").Value = numdip.Text
            rs.Update()
        End If
        rs.Close()
        db.Close()

        numpre.DefInstance.Visible = False
    End Sub


    Private Sub Form_Terminate_Renamed()

    End Sub

    ''' <summary>
    ''' Runs before Activated, which reads G_dir.
    ''' </summary>
    Private Sub numpre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()

    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' rs starts as Nothing so Finally closes it only if OpenRecordset succeeded.
        Dim db As DAO.Database, rs As DAO.Recordset = Nothing
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        Try
            rs = db.OpenRecordset("CODDIPE")
            rs.Index = "IND01"
            rs.Seek("=", "DIP")

            If (rs.NoMatch = True) Or (rs.EOF = True) Then
                rs.AddNew()
                rs.Fields("NUMDIP").Value = numdip.Text
                rs.Fields("KEY01").Value = "DIP"
                rs.Update()
            Else
                rs.Edit()
                rs.Fields("NUMDIP").Value = numdip.Text
                rs.Update()
            End If
        Finally
            ' Database and recordset are closed even if Seek or Update throws.
            If rs IsNot Nothing Then rs.Close()
            db.Close()
        End Try
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        System.Windows.Forms.Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "Progressivi.html")

    End Sub
End Class
