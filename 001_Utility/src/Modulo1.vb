' Loads one company's account codes from an Access database through DAO into public string fields.
' The DBEngine instance held in UpgradeSupport is what varia uses to open the file. Both the
' constructor and varia call assegnadir first. varia then opens AZIENDE.MDB under Percorso and
' scans two tables for rows whose company code equals G_azi. From the PERSCONTA row it copies each
' column into the field of the same name. Callers should read the fields only after varia returns,
' because the constructor fills none of them.
Imports System.Management
''' <summary>
''' Holds one DBEngine for the process, so every OpenDatabase call in varia goes through the same
''' engine rather than a new one per call.
''' </summary>
Public Module UpgradeSupport

  ' The following Friend variable allows the internal
  ' code to access the default instance at run time.

  Public DAODBEngine_definst As New DAO.DBEngine

End Module

''' <summary>
''' Each CO_ field mirrors the PERSCONTA column of the same name for the company in G_azi. The
''' fields stay Nothing until varia finds a matching row, and they keep their earlier values if a
''' later varia call finds none.
''' </summary>
Public Class Var_conta
  ''' <summary>
  ''' varia never assigns CO_CONTO1 or CO_AZCOD, so they keep whatever a caller sets.
  ''' </summary>
  Public CO_CONTO1 As String
  Public CO_AZCOD As String
  Public CO_CASSA As String
  Public CO_ACQUISTI As String
  Public CO_VENDITA As String
  Public CO_CORRISP As String
  Public CO_CORRVENT As String
  Public CO_ERARIO As String
  Public CO_IVAACQ As String
  Public CO_IVAVEN As String
  Public CO_IVASOSPACQ As String
  Public CO_IVASOSPVEN As String
  Public CO_IVAPRORACQ As String
  Public CO_IVAPRORVEN As String
  Public CO_IVAINDETRAIBILE As String
  Public CO_GIROIVAIND As String
  Public CO_IVAACQREGVEN As String
  Public CO_IVARITARD As String
  Public CO_INTPASS As String
  Public CO_CONTOCLI As String
  Public CO_CONTOFOR As String
  Public CO_SPED_COSTI As String
  Public CO_SPED_RICAVI As String
  Public CO_SPES_IMB_COSTI As String
  Public CO_SPES_IMB_RICAVI As String
  Public CO_SPES_ACC_COSTI As String
  Public CO_SPES_ACC_RICAVI As String
  Public CO_SPES_CONTR_COS As String
  Public CO_SPES_CONTR_RIC As String
  Public CO_RESO_COSTI As String
  Public CO_RESO_RICAVI As String
  Public CO_ABBUONI_COSTI As String
  Public CO_ABBUONI_RICAVI As String
  Public CO_OMAGGIO_COSTI As String
  Public CO_OMAGGIO_RICAVI As String
  Public CO_IVAOMAGGIO As String
  Public CO_BOLLI_COSTI As String
  Public CO_BOLLI_RICAVI As String
  Public CO_SPESEINC_COST As String
  Public CO_SPESEINC_RIC As String
  Public CO_STATOPATR_INI As String
  Public CO_STATOPATR_FIN As String
  Public CO_PROFPER As String
  Public CO_RISESE As String
  Public CO_RATATT As String
  Public CO_RATPAS As String
  Public CO_RISATT As String
  Public CO_RISPAS As String
  Public CO_PRESTAZIONI As String
  Public CO_BANCHE As String
  Public CO_SERAB As String
  Public CO_RIFIUTI As String
  Public CO_ARRATT As String
  Public CO_ARRPAS As String

  ''' <summary>
  ''' Only runs assegnadir, whose effects are not in this class; the account fields remain Nothing
  ''' here.
  ''' </summary>
  Public Sub New()
    assegnadir()
  End Sub

  ''' <summary>
  ''' Runs assegnadir before opening the database because the file path is built from Percorso. The
  ''' method returns nothing and reports its result only through the fields. An error that is not
  ''' caught below, such as MoveFirst on an empty table, leaves the method after the Finally block
  ''' closes what is open.
  ''' </summary>
  Public Sub varia()
    assegnadir()
    Dim wdb As DAO.Database
    Dim wrs As DAO.Recordset



    ' This is outside the Try, so a failed open throws before there is anything to close.
    wdb = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
    Try
    wrs = wdb.OpenRecordset("AZIENDE")
    ' Stops at the first row whose AZCOD equals G_azi, or at EOF. NoMatch only changes after Find
    ' or Seek, so the EOF test is what actually ends the loop.
    wrs.MoveFirst()
    Do While Not wrs.NoMatch And Not wrs.EOF
      If wrs!AZCOD = G_azi Then
        Exit Do
      End If
      wrs.MoveNext()
    Loop
    ' Closing and clearing wrs here means that if the next OpenRecordset throws, the Finally sees
    ' Nothing and does not close this recordset a second time.
    wrs.Close()
    wrs = Nothing

    ' The scan is sequential. Only the first row whose CO_AZCOD equals G_azi is used, so later
    ' duplicates for the same company are ignored.
    wrs = wdb.OpenRecordset("PERSCONTA")
    wrs.MoveFirst()
    Do While Not wrs.NoMatch And Not wrs.EOF
      If wrs!CO_AZCOD = G_azi Then
        ' Each column is read in its own Try, so one failed read or conversion, such as a database
        ' Null that cannot become a String, empties just that field and does not abort the rest.
        ' For example, if only CO_CASSA is Null, CO_CASSA becomes "" and the other 56 fields are
        ' still filled.
        Try
          CO_CASSA = wrs!CO_CASSA
        Catch ex As Exception
          CO_CASSA = ""
        End Try

        Try
          CO_ACQUISTI = wrs!CO_ACQUISTI
        Catch ex As Exception
          CO_ACQUISTI = ""
        End Try

        Try
          CO_VENDITA = wrs!CO_VENDITA
        Catch ex As Exception
          CO_VENDITA = ""
        End Try
        Try
          CO_CORRISP = wrs!CO_CORRISP
        Catch ex As Exception
          CO_CORRISP = ""
        End Try
        Try
          CO_CORRVENT = wrs!CO_CORRVENT
        Catch ex As Exception
          CO_CORRVENT = ""
        End Try
        Try
          CO_ERARIO = wrs!CO_ERARIO
        Catch ex As Exception
          CO_ERARIO = ""
        End Try
        Try
          CO_IVAACQ = wrs!CO_IVAACQ
        Catch ex As Exception
          CO_IVAACQ = ""
        End Try
        Try
          CO_IVAVEN = wrs!CO_IVAVEN
        Catch ex As Exception
          CO_IVAVEN = ""
        End Try
        Try
          CO_IVASOSPACQ = wrs!CO_IVASOSPACQ
        Catch ex As Exception
          CO_IVASOSPACQ = ""
        End Try
        Try
          CO_IVASOSPVEN = wrs!CO_IVASOSPVEN
        Catch ex As Exception
          CO_IVASOSPVEN = ""
        End Try
        Try
          CO_IVAPRORACQ = wrs!CO_IVAPRORACQ
        Catch ex As Exception
          CO_IVAPRORACQ = ""
        End Try
        Try
          CO_IVAPRORVEN = wrs!CO_IVAPRORVEN
        Catch ex As Exception
          CO_IVAPRORVEN = ""
        End Try
        Try
          CO_IVAINDETRAIBILE = wrs!CO_IVAINDETRAIBILE
        Catch ex As Exception
          CO_IVAINDETRAIBILE = ""
        End Try
        Try
          CO_GIROIVAIND = wrs!CO_GIROIVAIND
        Catch ex As Exception
          CO_GIROIVAIND = ""
        End Try
        Try
          CO_IVAACQREGVEN = wrs!CO_IVAACQREGVEN
        Catch ex As Exception
          CO_IVAACQREGVEN = ""
        End Try
        Try
          CO_IVARITARD = wrs!CO_IVARITARD
        Catch ex As Exception
          CO_IVARITARD = ""
        End Try
        Try
          CO_INTPASS = wrs!CO_INTPASS
        Catch ex As Exception
          CO_INTPASS = ""
        End Try
        Try
          CO_CONTOCLI = wrs!CO_CONTOCLI
        Catch ex As Exception
          CO_CONTOCLI = ""
        End Try
        Try
          CO_CONTOFOR = wrs!CO_CONTOFOR
        Catch ex As Exception
          CO_CONTOFOR = ""
        End Try
        Try
          CO_SPED_COSTI = wrs!CO_SPED_COSTI
        Catch ex As Exception
          CO_SPED_COSTI = ""
        End Try
        Try
          CO_SPED_RICAVI = wrs!CO_SPED_RICAVI
        Catch ex As Exception
          CO_SPED_RICAVI = ""
        End Try
        Try
          CO_SPES_IMB_COSTI = wrs!CO_SPES_IMB_COSTI
        Catch ex As Exception
          CO_SPES_IMB_COSTI = ""
        End Try
        Try
          CO_SPES_IMB_RICAVI = wrs!CO_SPES_IMB_RICAVI
        Catch ex As Exception
          CO_SPES_IMB_RICAVI = ""
        End Try
        Try
          CO_SPES_ACC_COSTI = wrs!CO_SPES_ACC_COSTI
        Catch ex As Exception
          CO_SPES_ACC_COSTI = ""
        End Try
        Try
          CO_SPES_ACC_RICAVI = wrs!CO_SPES_ACC_RICAVI
        Catch ex As Exception
          CO_SPES_ACC_RICAVI = ""
        End Try
        Try
          CO_SPES_CONTR_COS = wrs!CO_SPES_CONTR_COS
        Catch ex As Exception
          CO_SPES_CONTR_COS = ""
        End Try
        Try
          CO_SPES_CONTR_RIC = wrs!CO_SPES_CONTR_RIC
        Catch ex As Exception
          CO_SPES_CONTR_RIC = ""
        End Try
        Try
          CO_RESO_COSTI = wrs!CO_RESO_COSTI
        Catch ex As Exception
          CO_RESO_COSTI = ""
        End Try
        Try
          CO_RESO_RICAVI = wrs!CO_RESO_RICAVI
        Catch ex As Exception
          CO_RESO_RICAVI = ""
        End Try
        Try
          CO_ABBUONI_COSTI = wrs!CO_ABBUONI_COSTI
        Catch ex As Exception
          CO_ABBUONI_COSTI = ""
        End Try
        Try
          CO_ABBUONI_RICAVI = wrs!CO_ABBUONI_RICAVI
        Catch ex As Exception
          CO_ABBUONI_RICAVI = ""
        End Try
        Try
          CO_OMAGGIO_COSTI = wrs!CO_OMAGGIO_COSTI
        Catch ex As Exception
          CO_OMAGGIO_COSTI = ""
        End Try
        Try
          CO_OMAGGIO_RICAVI = wrs!CO_OMAGGIO_RICAVI
        Catch ex As Exception
          CO_OMAGGIO_RICAVI = ""
        End Try
        Try
          CO_IVAOMAGGIO = wrs!CO_IVAOMAGGIO
        Catch ex As Exception
          CO_IVAOMAGGIO = ""
        End Try
        Try
          CO_BOLLI_COSTI = wrs!CO_BOLLI_COSTI
        Catch ex As Exception
          CO_BOLLI_COSTI = ""
        End Try
        Try
          CO_BOLLI_RICAVI = wrs!CO_BOLLI_RICAVI
        Catch ex As Exception
          CO_BOLLI_RICAVI = ""
        End Try
        Try
          CO_SPESEINC_COST = wrs!CO_SPESEINC_COST
        Catch ex As Exception
          CO_SPESEINC_COST = ""
        End Try
        Try
          CO_SPESEINC_RIC = wrs!CO_SPESEINC_RIC
        Catch ex As Exception
          CO_SPESEINC_RIC = ""
        End Try
        Try
          CO_STATOPATR_INI = wrs!CO_STATOPATR_INI
        Catch ex As Exception
          CO_STATOPATR_INI = ""
        End Try
        Try
          CO_STATOPATR_FIN = wrs!CO_STATOPATR_FIN
        Catch ex As Exception
          CO_STATOPATR_FIN = ""
        End Try
        Try
          CO_PROFPER = wrs!CO_PROFPER
        Catch ex As Exception
          CO_PROFPER = ""
        End Try
        Try
          CO_RISESE = wrs!CO_RISESE
        Catch ex As Exception
          CO_RISESE = ""
        End Try
        Try
          CO_RATATT = wrs!CO_RATATT
        Catch ex As Exception
          CO_RATATT = ""
        End Try
        Try
          CO_RATPAS = wrs!CO_RATPAS
        Catch ex As Exception
          CO_RATPAS = ""
        End Try
        Try
          CO_RISATT = wrs!CO_RISATT
        Catch ex As Exception
          CO_RISATT = ""
        End Try
        Try
          CO_RISPAS = wrs!CO_RISPAS
        Catch ex As Exception
          CO_RISPAS = ""
        End Try
        Try
          CO_PRESTAZIONI = wrs!CO_PRESTAZIONI
        Catch ex As Exception
          CO_PRESTAZIONI = ""
        End Try
        Try
          CO_BANCHE = wrs!CO_BANCHE
        Catch ex As Exception
          CO_BANCHE = ""
        End Try
        Try
          CO_SERAB = wrs!CO_SERAB
        Catch ex As Exception
          CO_SERAB = ""
        End Try
        Try
          CO_RIFIUTI = wrs!CO_RIFIUTI
        Catch ex As Exception
          CO_RIFIUTI = ""
        End Try
        Try
          CO_ARRATT = wrs!CO_ARRATT
        Catch ex As Exception
          CO_ARRATT = ""
        End Try
        Try
          CO_ARRPAS = wrs!CO_ARRPAS
        Catch ex As Exception
          CO_ARRPAS = ""
        End Try

        ' Leaves the loop right after copying the matching row, so MoveNext is not called again.
        Exit Do
      End If
      wrs.MoveNext()
    Loop
    Finally
      ' Runs whether or not a row matched or an error occurred. It closes the PERSCONTA recordset
      ' if one was opened, then the database.
      If wrs IsNot Nothing Then wrs.Close()
      wdb.Close()
    End Try
  End Sub

End Class
