''' <summary>
''' Creates, through DAO, the Access files kept in a folder named by joining Percorso with the
''' trimmed G_azi and G_ann, and seeds two code tables in them. assegnadir must run first, because
''' every routine builds its folder and file paths from the public strings Percorso, G_azi and
''' G_ann, and no path is passed as an argument. Each Crea routine makes the folder if it is
''' missing. If its target .mdb is also missing, it creates the file encrypted, appends tables and
''' then their indexes, and closes it. If the file already exists, the routine leaves it as it is.
''' Eight routines target geadb.mdb, CreaDdt targets DDT.MDB and CreaTagCol targets TAGCOL.MDB.
''' CreaEleCau and CreaTabelle close their new file and then call CreaCausali or CreaTbMovMag, which
''' reopen it to add fixed rows.
''' </summary>
Public Module Module2
    ''' <summary>
    ''' Root folder, assigned in this module only by assegnadir. If it has not been set, it is
    ''' Nothing, and &amp; treats it as an empty string, so the Crea routines build a relative
    ''' folder name from G_azi and G_ann alone in the current directory.
    ''' </summary>
    Public Percorso As String
    Public G_dir As String 'DIRECTORY AZIENDA SELEZIONATA 
    Public G_ann As String 'ANNO DI ESERCIZIO 
    ''' <summary>
    ''' Every Crea routine and both seeding routines trim this value before putting it into a path,
    ''' while assegnadir puts it into G_dir untrimmed. For example, "02 " becomes "02" in the folder
    ''' name but stays "02 " at the end of G_dir.
    ''' </summary>
    Public G_azi As String
    Public G_rag As String

    Public F_forni As String
    Public F_artic As String
    Public F_clien As String
    Public G_repimm As String       'REPORT IMMEDIATO DA PREVISIONE
    Public G_repacc As String
    Public G_repfdt As String
    Public G_repddt As String
    Public G_reppre As String

    ''' <summary>
    ''' Only fills G_dir and Percorso and touches no file. Call it before any Crea, CreaCausali or
    ''' CreaTbMovMag routine, because they read Percorso but never assign it.
    ''' </summary>
    Sub assegnadir()
        ' G_dir keeps G_azi untrimmed after a backslash. The Crea routines instead join Percorso,
        ' the trimmed G_azi and the trimmed G_ann with no separator. For example, with G_azi "01"
        ' and G_ann "05" they use the folder "c:\brinebex.net\arc0105".
        G_dir = "c:\brinebex.net\arc\" & G_azi
        Percorso = "c:\brinebex.net\arc"
    End Sub

    Sub CreaArticoli()
    End Sub
    ''' <summary>
    ''' Adds eight fixed rows with codes 10 to 50 to the ELECAU table of geadb.mdb. CreaEleCau calls
    ''' it right after it creates and closes that file. ELEIND is not unique, so running it again on
    ''' the same file adds the eight rows a second time instead of failing.
    ''' </summary>
    Sub CreaCausali()

        ' Same folder expression as the Crea routines, for example "c:\brinebex.net\arc" & "02" &
        ' "09" gives "c:\brinebex.net\arc0209". The file must already exist, because OpenDatabase
        ' opens a file and does not create one.
        Dim conn As String = Percorso & Trim(G_azi) & Trim(G_ann)
        ' The two False arguments open the file non-exclusively and writable. File names on
        ' Windows are not case-sensitive, so "GEADB.MDB" here is the same file that the Crea
        ' routines create as "geadb.mdb".
        Dim xDB1 As DAO.Database = DAODBEngine_definst.OpenDatabase(conn & "\GEADB.MDB", False, False, ";PWD=YOUR_PASSWORD")
        Dim ctrlB As DAO.Recordset
        ' Opening a local table by name with no type argument gives a table-type recordset, so
        ' AddNew and Update write straight into ELECAU.
        ctrlB = xDB1.OpenRecordset("ELECAU")


        ' Each AddNew, field assignment and Update sequence writes one row. The next AddNew starts
        ' a fresh buffer, so a missing Update would drop that row without any error.
        ctrlB.AddNew()
        ' CreaEleCau declares ELCOD as 10-character text, so these integer codes are stored as
        ' their text form, for example "10".
        ctrlB.Fields("ELCOD").Value = 10
        ' ELDES holds 20 characters, and each description below fits. "ORDINE A FORNITORE" is 18
        ' characters and "TRASFERIMENTO MAGAZ." is exactly 20.
        ctrlB.Fields("ELDES").Value = "ACQUISTO"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 20
        ctrlB.Fields("ELDES").Value = "VENDITA"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 21
        ctrlB.Fields("ELDES").Value = "CORRISPETTIVI"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 30
        ctrlB.Fields("ELDES").Value = "ORDINE A FORNITORE"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)


        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 31
        ctrlB.Fields("ELDES").Value = "RESO A FORNITORE"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 40
        ctrlB.Fields("ELDES").Value = "ORDINE DA CLIENTE"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 41
        ctrlB.Fields("ELDES").Value = "RESO DA CLIENTE"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("ELCOD").Value = 50
        ctrlB.Fields("ELDES").Value = "TRASFERIMENTO MAGAZ."
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ' The recordset is closed before the database that owns it, and after all eight Update
        ' calls have written their rows.
        ctrlB.Close()
        xDB1.Close()


    End Sub
    Sub CreaClienti()
    End Sub
    ''' <summary>
    ''' Builds DDT.MDB in the year folder, a file separate from geadb.mdb. It has a header table
    ''' BLDATI and a rows table BLCORPO, each with two indexes. Nothing happens if DDT.MDB is
    ''' already there, so an existing file never gets tables or columns added here later.
    ''' </summary>
    Sub CreaDdt()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        ' With the Directory attribute, Dir returns the folder's own name, for example "arc0209",
        ' when the folder exists, and an empty string when it does not. The Trim and Len test then
        ' tells the two cases apart.
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            ' MkDir creates a single level, so the parent folder, for example "c:\brinebex.net",
            ' must already exist or this call raises an error.
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\DDT.MDB"
        ' With the Normal attribute, Dir finds the file only by name. Any non-empty result skips
        ' the whole creation block below, and no error is raised.
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            ' Workspace 0 is the default workspace. MyDb is taken only so that its QueryTimeout
            ' can be copied, and Databases(0) needs some database already open in that workspace.
            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            ' Creates the new file with the general sort order and encrypted. CreateDatabase fails
            ' if the file exists, which the Dir test above rules out.
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            ' creazione tabella di testata ----------------
            MyDef = MyDb1.CreateTableDef("BLDATI")
            ' dbInteger is a 16-bit field, so BLNUM holds -32768 to 32767. A number such as 40000
            ' would not fit.
            Fld = MyDef.CreateField("BLNUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            ' BLDATA does not get AllowZeroLength, unlike the other text fields of BLDATI, so it
            ' can hold Null but not an empty string.
            Fld = MyDef.CreateField("BLDATA", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("BLMEZZO", DAO.DataTypeEnum.dbText, 11)
            MyDef.Fields.Append(Fld)
            ' AllowZeroLength is set after the field is appended, by looking it up by name in the
            ' collection. The Fld variable is reused for the next field on the following lines.
            MyDef.Fields("BLMEZZO").AllowZeroLength = True
            Fld = MyDef.CreateField("BLCODCLI", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("BLLUOGO", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLLUOGO").AllowZeroLength = True
            Fld = MyDef.CreateField("BLCAUSALE", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLCAUSALE").AllowZeroLength = True
            Fld = MyDef.CreateField("BLASP", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLASP").AllowZeroLength = True
            Fld = MyDef.CreateField("BLDAT1", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLDAT1").AllowZeroLength = True
            Fld = MyDef.CreateField("BLORA1", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLORA1").AllowZeroLength = True
            Fld = MyDef.CreateField("BLVET1", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLVET1").AllowZeroLength = True
            Fld = MyDef.CreateField("BLDAT2", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLDAT2").AllowZeroLength = True
            Fld = MyDef.CreateField("BLORA2", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLORA2").AllowZeroLength = True
            Fld = MyDef.CreateField("BLVET2", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLVET2").AllowZeroLength = True
            Fld = MyDef.CreateField("BLDAT3", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLDAT3").AllowZeroLength = True
            Fld = MyDef.CreateField("BLORA3", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLORA3").AllowZeroLength = True

            ' BLCOLLI is single precision, while BLPESO is double precision.
            Fld = MyDef.CreateField("BLCOLLI", DAO.DataTypeEnum.dbSingle)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("BLPESO", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("BLNOTA", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLNOTA").AllowZeroLength = True
            Fld = MyDef.CreateField("BLCDAT", DAO.DataTypeEnum.dbText, 8)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLCDAT").AllowZeroLength = True
            Fld = MyDef.CreateField("BLRIF", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLRIF").AllowZeroLength = True
            Fld = MyDef.CreateField("BLPORTO", DAO.DataTypeEnum.dbText, 20)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLPORTO").AllowZeroLength = True


            Fld = MyDef.CreateField("BLCIND", DAO.DataTypeEnum.dbText, 12)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BLCIND").AllowZeroLength = True

            ' The table is appended before its indexes are created, and each index is appended to
            ' the table's Indexes collection only after its Fields are set.
            MyDb1.TableDefs.Append(MyDef)

            ' Neither Unique nor Primary is set on this index, so BLCIND values may repeat,
            ' including empty strings.
            InxDef = MyDef.CreateIndex("BLIN00")
            With InxDef
                .Fields = "BLCIND"
            End With
            MyDef.Indexes.Append(InxDef)
            '--------costruzione id sul campo blnum

            InxDef = MyDef.CreateIndex("BLIND01")
            With InxDef
                .Fields = "BLNUM"
            End With
            MyDef.Indexes.Append(InxDef)


            'creazione tabella dei righi
            MyDef = MyDb1.CreateTableDef("BLCORPO")
            ' CONUM has the same 16-bit Integer type as BLNUM in the header table, and the index
            ' COIND01 below gives it its own index.
            Fld = MyDef.CreateField("CONUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("COMAG", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("COMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("COART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("COART").AllowZeroLength = True
            Fld = MyDef.CreateField("CODESC", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("CODESC").AllowZeroLength = True
            Fld = MyDef.CreateField("COQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            ' COPRE and COIMP are 32-bit Long integers, so they hold whole numbers only, up to
            ' 2147483647.
            Fld = MyDef.CreateField("COPRE", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("COUM", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("COUM").AllowZeroLength = True
            ' COSC1, COSC2 and COIVA are 16-bit integers, like BLNUM.
            Fld = MyDef.CreateField("COSC1", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("COSC2", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("COIMP", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("COIVA", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("COIND", DAO.DataTypeEnum.dbText, 12)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("COIND").AllowZeroLength = True

            ' BLCORPO is appended to the database before its two indexes, the same way as BLDATI
            ' above.
            MyDb1.TableDefs.Append(MyDef)

            'aggiunta chiave di accesso
            InxDef = MyDef.CreateIndex("COIND00")
            With InxDef
                .Fields = "COIND"
            End With
            MyDef.Indexes.Append(InxDef)

            InxDef = MyDef.CreateIndex("COIND01")
            With InxDef
                .Fields = "CONUM"
            End With
            MyDef.Indexes.Append(InxDef)


            ' Closing writes the finished schema. The routine opens no recordset, so DDT.MDB is
            ' left with empty tables.
            MyDb1.Close()

        End If

    End Sub

    ''' <summary>
    ''' Creates geadb.mdb containing only the DEPOSITI table, if that file does not exist yet.
    ''' </summary>
    Sub CreaDepositi()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        ' Lower-case name of the same file that CreaCausali opens as "GEADB.MDB", because Windows
        ' file names are not case-sensitive.
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        ' The file is built only if geadb.mdb is not there yet. CreaEleCau, CreaEleIva,
        ' CreaFatture, CreaFornitori, CreaMovMag, CreaPagamenti and CreaTabelle test and write the
        ' same file. Whichever of them runs first creates geadb.mdb with only its own tables, and
        ' the others then find the file and do nothing.
        If Len(Trim(nomedir)) = 0 Then

            ' Same workspace and timeout setup as in CreaDdt. Databases(0) must already be open in
            ' the default workspace.
            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("DEPOSITI")
            ' DECOD allows only two characters, for example "01", and an empty string is also
            ' accepted.
            Fld = MyDef.CreateField("DECOD", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("DECOD").AllowZeroLength = True
            Fld = MyDef.CreateField("DEDES", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("DEDES").AllowZeroLength = True
            Fld = MyDef.CreateField("DEIND", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("DEIND").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' DEIND1 is not unique, so two DEPOSITI rows may share a DECOD.
            InxDef = MyDef.CreateIndex("DEIND1")
            With InxDef
                .Fields = "DECOD"
            End With
            MyDef.Indexes.Append(InxDef)

            ' The file is closed with an empty DEPOSITI table, because this routine seeds no rows.
            MyDb1.Close()

        End If


    End Sub
    ''' <summary>
    ''' Creates geadb.mdb with the single table ELECAU, then has CreaCausali fill it. Both steps are
    ''' skipped when geadb.mdb already exists, so the seed rows are added only to a file this
    ''' routine has just made.
    ''' </summary>
    Sub CreaEleCau()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("ELECAU")
            ' ELCOD is text of up to 10 characters, so the numeric codes written by CreaCausali
            ' are kept as strings such as "21".
            Fld = MyDef.CreateField("ELCOD", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("ELCOD").AllowZeroLength = True
            Fld = MyDef.CreateField("ELDES", DAO.DataTypeEnum.dbText, 20)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("ELDES").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' ELEIND is not unique, which is why repeated seeding is not rejected.
            InxDef = MyDef.CreateIndex("ELEIND")
            With InxDef
                .Fields = "ELCOD"
            End With
            MyDef.Indexes.Append(InxDef)

            ' MyDb1 is closed before CreaCausali runs, so CreaCausali can open the same file
            ' through a fresh OpenDatabase call.
            MyDb1.Close()

            ' Runs only on the path where the file was just created, inside the If block.
            CreaCausali()


        End If
    End Sub
    ''' <summary>
    ''' Creates geadb.mdb holding only ELEIVA, with no seed rows, if the file does not exist yet.
    ''' </summary>
    Sub CreaEleIva()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("ELEIVA")
            ' In this table ELCOD holds at most 4 characters, unlike the ELCOD of ELECAU. The two
            ' tables are never built into the same file by these routines.
            Fld = MyDef.CreateField("ELCOD", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("ELCOD").AllowZeroLength = True
            Fld = MyDef.CreateField("ELDES", DAO.DataTypeEnum.dbText, 20)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("ELDES").AllowZeroLength = True
            ' ELPER and ELSCO are 16-bit integers, so they store whole numbers from -32768 to
            ' 32767 with no fraction.
            Fld = MyDef.CreateField("ELPER", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("ELSCO", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)

            InxDef = MyDef.CreateIndex("ELIND1")
            With InxDef
                .Fields = "ELCOD"
            End With
            MyDef.Indexes.Append(InxDef)

            MyDb1.Close()

        End If
    End Sub
    ''' <summary>
    ''' Creates geadb.mdb with three tables: FADATI for headers, FACORPO for rows and a TAGCOL table
    ''' with FT-prefixed columns. All of it is skipped when the file already exists.
    ''' </summary>
    Sub CreaFatture()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            ' creazione tabella di testata ----------------
            MyDef = MyDb1.CreateTableDef("FADATI")
            ' FANUM is a 16-bit Integer, with the same range as BLNUM in DDT.MDB.
            Fld = MyDef.CreateField("FANUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            ' FADATA has no AllowZeroLength, so it accepts Null but not an empty string, unlike
            ' most of the text fields that follow.
            Fld = MyDef.CreateField("FADATA", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            ' FASTAM holds a single character, or an empty string.
            Fld = MyDef.CreateField("FASTAM", DAO.DataTypeEnum.dbText, 1)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FASTAM").AllowZeroLength = True

            Fld = MyDef.CreateField("FACODCLI", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FAPAGCLI", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FAPAGCLI").AllowZeroLength = True
            Fld = MyDef.CreateField("FASCONTRINO", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FASCONTRINO").AllowZeroLength = True
            Fld = MyDef.CreateField("FANOTA", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FANOTA").AllowZeroLength = True
            Fld = MyDef.CreateField("FACDAT", DAO.DataTypeEnum.dbText, 8)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FACDAT").AllowZeroLength = True
            Fld = MyDef.CreateField("FARIF", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FARIF").AllowZeroLength = True
            Fld = MyDef.CreateField("FACIND", DAO.DataTypeEnum.dbText, 12)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FACIND").AllowZeroLength = True

            ' FATRA, FABAN, FAVAR and FABOL are 32-bit Long integers.
            Fld = MyDef.CreateField("FATRA", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FABAN", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAVAR", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FABOL", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            ' FADA0 to FADA11 are twelve 10-character text fields, each allowed to be empty. They
            ' are matched one to one by the twelve Long fields FAIM0 to FAIM11 that follow.
            Fld = MyDef.CreateField("FADA0", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA0").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA1", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA1").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA2", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA2").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA3", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA3").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA4", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA4").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA5", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA5").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA6", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA6").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA7", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA7").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA8", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA8").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA9", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA9").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA10", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA10").AllowZeroLength = True
            Fld = MyDef.CreateField("FADA11", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADA11").AllowZeroLength = True
            ' Twelve Long fields, FAIM0 to FAIM11, declared in the same order as FADA0 to FADA11.
            Fld = MyDef.CreateField("FAIM0", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM1", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM2", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM3", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM4", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM5", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM6", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM7", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM8", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM9", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM10", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAIM11", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            ' FASPIVA holds two characters and is the last column of FADATI.
            Fld = MyDef.CreateField("FASPIVA", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FASPIVA").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' These index names repeat the ones used on BLDATI in DDT.MDB. Index names only have
            ' to be unique within one table, so there is no clash.
            InxDef = MyDef.CreateIndex("BLIN00")
            With InxDef
                .Fields = "FACIND"
            End With
            MyDef.Indexes.Append(InxDef)

            InxDef = MyDef.CreateIndex("BLIND01")
            With InxDef
                .Fields = "FANUM"
            End With
            MyDef.Indexes.Append(InxDef)


            'creazione tabella dei righi
            MyDef = MyDb1.CreateTableDef("FACORPO")
            ' FACORPO reuses the column name FANUM with the same Integer type as the header.
            ' COIND01 below indexes it and, like every index here, allows duplicates.
            Fld = MyDef.CreateField("FANUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAMAG", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FAMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("FAART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FAART").AllowZeroLength = True
            Fld = MyDef.CreateField("FADESC", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FADESC").AllowZeroLength = True
            Fld = MyDef.CreateField("FAQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAPRE", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FAUM", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FAUM").AllowZeroLength = True
            Fld = MyDef.CreateField("FASC1", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FASC2", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FAIMP", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FAIVA", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("FAIND", DAO.DataTypeEnum.dbText, 12)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FAIND").AllowZeroLength = True

            MyDb1.TableDefs.Append(MyDef)

            'aggiunta chiave di accesso
            InxDef = MyDef.CreateIndex("COIND00")
            With InxDef
                .Fields = "FAIND"
            End With
            MyDef.Indexes.Append(InxDef)

            InxDef = MyDef.CreateIndex("COIND01")
            With InxDef
                .Fields = "FANUM"
            End With
            MyDef.Indexes.Append(InxDef)

            ' A TAGCOL table is also defined by CreaMovMag, with MT-prefixed columns. geadb.mdb is
            ' built by only one routine, so the two definitions never meet in the same file.
            MyDef = MyDb1.CreateTableDef("TAGCOL")
            ' FTNUM is a Long here, while FANUM in FADATI and FACORPO is a 16-bit Integer.
            Fld = MyDef.CreateField("FTNUM", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("FTMAG", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FTMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("FTART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FTART").AllowZeroLength = True
            Fld = MyDef.CreateField("FTTAG", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FTTAG").AllowZeroLength = True
            Fld = MyDef.CreateField("FTCOL", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("FTCOL").AllowZeroLength = True
            Fld = MyDef.CreateField("FTQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)

            ' All three tables are in place when the file closes, and none has any rows.
            MyDb1.Close()

        End If

    End Sub

    ''' <summary>
    ''' Creates geadb.mdb with FORNI and the two-column CODFORNI table, if the file does not exist
    ''' yet.
    ''' </summary>
    Sub CreaFornitori()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout

            MyDef = MyDb1.CreateTableDef("FORNI")
            ' CODFOR is a 32-bit Long, while the customer code fields in other tables, such as
            ' BLCODCLI and MMCODCLI, are 16-bit Integers.
            Fld = MyDef.CreateField("CODFOR", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            ' RAGFOR does not get AllowZeroLength, so an empty string cannot be stored in it, only
            ' Null or real text.
            Fld = MyDef.CreateField("RAGFOR", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("INDFOR", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("INDFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("CITFOR", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("CITFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("TELFOR", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TELFOR").AllowZeroLength = True

            ' PIVAFOR holds at most 11 characters.
            Fld = MyDef.CreateField("PIVAFOR", DAO.DataTypeEnum.dbText, 11)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PIVAFOR").AllowZeroLength = True


            Fld = MyDef.CreateField("RESPVEN", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("RESPVEN").AllowZeroLength = True


            Fld = MyDef.CreateField("ATTVEN", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("ATTVEN").AllowZeroLength = True

            Fld = MyDef.CreateField("DESFOR", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("DESFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("INDFOR2", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("INDFOR2").AllowZeroLength = True

            Fld = MyDef.CreateField("CITFOR2", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("CITFOR2").AllowZeroLength = True

            Fld = MyDef.CreateField("TELFOR2", DAO.DataTypeEnum.dbText, 20)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TELFOR2").AllowZeroLength = True

            Fld = MyDef.CreateField("PAGFOR", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PAGFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("BANFOR", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("BANFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("NOTEFOR", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("NOTEFOR").AllowZeroLength = True

            Fld = MyDef.CreateField("PRFOR", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PRFOR").AllowZeroLength = True

            MyDb1.TableDefs.Append(MyDef)

            ' INDICE on CODFOR and INDICE1 on RAGFOR are both non-unique, so neither stops two
            ' FORNI rows from sharing a code or a name.
            InxDef = MyDef.CreateIndex("INDICE")
            With InxDef
                .Fields = "CODFOR"
            End With
            MyDef.Indexes.Append(InxDef)
            InxDef = MyDef.CreateIndex("INDICE1")
            With InxDef
                .Fields = "RAGFOR"
            End With
            MyDef.Indexes.Append(InxDef)

            MyDef = MyDb1.CreateTableDef("CODFORNI")
            ' NUMFOR is a 16-bit Integer, so its values cannot go above 32767.
            Fld = MyDef.CreateField("NUMFOR", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            ' KEY01 is 3-character text without AllowZeroLength, and the non-unique index IND01
            ' below is built on it.
            Fld = MyDef.CreateField("KEY01", DAO.DataTypeEnum.dbText, 3)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)

            InxDef = MyDef.CreateIndex("IND01")
            With InxDef
                .Fields = "KEY01"
            End With
            MyDef.Indexes.Append(InxDef)
            ' The file closes with FORNI and CODFORNI both empty.
            MyDb1.Close()
        End If

    End Sub

    ''' <summary>
    ''' Creates geadb.mdb with the MMTESTA header table, the MMDATI rows table and a TAGCOL table
    ''' with MT-prefixed columns. Nothing is done if the file already exists.
    ''' </summary>
    Sub CreaMovMag()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("MMTESTA")
            ' MMNUM, MMCODMOV, MMCODCLI and MMCODFOR are all 16-bit Integers. MMCODMOV has the
            ' same type as TBCODMOV, which CreaTbMovMag fills with 10 to 40.
            Fld = MyDef.CreateField("MMNUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            ' MMDATA has no AllowZeroLength, so it takes Null but not an empty string.
            Fld = MyDef.CreateField("MMDATA", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("MMCODMOV", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("MMCODCLI", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("MMCODFOR", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("MMNUMDOC", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MMNUMDOC").AllowZeroLength = True

            Fld = MyDef.CreateField("MMDATDOC", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MMDATDOC").AllowZeroLength = True

            ' MMSC1, MMSC2 and MMSC3 are 16-bit integers.
            Fld = MyDef.CreateField("MMSC1", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MMSC2", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MMSC3", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            ' MMIND is 8-character text and is indexed by MMIND02 below.
            Fld = MyDef.CreateField("MMIND", DAO.DataTypeEnum.dbText, 8)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MMIND").AllowZeroLength = True


            MyDb1.TableDefs.Append(MyDef)

            InxDef = MyDef.CreateIndex("MMIND01")
            With InxDef
                .Fields = "MMNUM"
            End With
            MyDef.Indexes.Append(InxDef)
            InxDef = MyDef.CreateIndex("MMIND02")
            With InxDef
                .Fields = "MMIND"
            End With
            MyDef.Indexes.Append(InxDef)

            'creazione tabella dei righi
            MyDef = MyDb1.CreateTableDef("MMDATI")
            ' In MMDATI the number column is MDNUM, which MDIND01 below indexes, while the
            ' warehouse column is named MMMAG.
            Fld = MyDef.CreateField("MDNUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MMMAG", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MMMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("MDART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MDART").AllowZeroLength = True
            Fld = MyDef.CreateField("MDDES", DAO.DataTypeEnum.dbText, 40)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MDDES").AllowZeroLength = True

            Fld = MyDef.CreateField("MDUM", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MDUM").AllowZeroLength = True
            Fld = MyDef.CreateField("MDPRE", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MDQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MDSC1", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MDSC2", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MDIMO", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            ' MDRIF holds 15 characters and does not get AllowZeroLength, so it accepts Null but
            ' not an empty string.
            Fld = MyDef.CreateField("MDRIF", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            ' MMIVA is 4-character text, the same size as ELCOD in ELEIVA.
            Fld = MyDef.CreateField("MMIVA", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MMIVA").AllowZeroLength = True

            MyDb1.TableDefs.Append(MyDef)
            InxDef = MyDef.CreateIndex("MDIND01")
            With InxDef
                .Fields = "MDNUM"
            End With
            MyDef.Indexes.Append(InxDef)


            ' Same shape as the TAGCOL table in CreaFatture, with MT instead of FT prefixes and no
            ' index.
            MyDef = MyDb1.CreateTableDef("TAGCOL")
            Fld = MyDef.CreateField("MTNUM", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("MTMAG", DAO.DataTypeEnum.dbText, 2)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MTMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("MTART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MTART").AllowZeroLength = True
            Fld = MyDef.CreateField("MTTAG", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MTTAG").AllowZeroLength = True
            Fld = MyDef.CreateField("MTCOL", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("MTCOL").AllowZeroLength = True
            Fld = MyDef.CreateField("MTQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)

            ' The three tables are left empty.
            MyDb1.Close()

        End If

    End Sub

    ''' <summary>
    ''' Creates geadb.mdb with only the TBPAG table, if the file does not exist yet.
    ''' </summary>
    Sub CreaPagamenti()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("TBPAG")
            Fld = MyDef.CreateField("PACOD", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PACOD").AllowZeroLength = True
            Fld = MyDef.CreateField("PADES", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PADES").AllowZeroLength = True
            ' PARAT is a 16-bit Integer, and PASCA is a single character that may be empty.
            Fld = MyDef.CreateField("PARAT", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("PASCA", DAO.DataTypeEnum.dbText, 1)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("PASCA").AllowZeroLength = True

            MyDb1.TableDefs.Append(MyDef)
            '''''''--------costruzione id sul campo pacod

            InxDef = MyDef.CreateIndex("PAIND1")
            With InxDef
                .Fields = "PACOD"
            End With
            MyDef.Indexes.Append(InxDef)

            MyDb1.Close()

        End If

    End Sub
    ''' <summary>
    ''' Creates geadb.mdb with eleven small tables, some with a single-column non-unique index, and
    ''' then has CreaTbMovMag add its four rows. Both steps happen only when the file is new.
    ''' </summary>
    Sub CreaTabelle()


        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\geadb.mdb"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout

            ' CAUCC gets no index, and neither do GRUPPO or LAVORAZIONE, which follow with a
            ' single column each.
            MyDef = MyDb1.CreateTableDef("CAUCC")
            Fld = MyDef.CreateField("TBCOD", DAO.DataTypeEnum.dbText, 10)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBCOD").AllowZeroLength = True
            Fld = MyDef.CreateField("TBDES", DAO.DataTypeEnum.dbText, 25)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBDES").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)


            MyDef = MyDb1.CreateTableDef("GRUPPO")
            Fld = MyDef.CreateField("TBDES", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBDES").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            MyDef = MyDb1.CreateTableDef("LAVORAZIONE")
            Fld = MyDef.CreateField("TBLAV", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBLAV").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' MATERIALI is indexed on its 15-character TBCOD by MATIND.
            MyDef = MyDb1.CreateTableDef("MATERIALI")
            Fld = MyDef.CreateField("TBCOD", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBCOD").AllowZeroLength = True
            Fld = MyDef.CreateField("TBMAT", DAO.DataTypeEnum.dbText, 30)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBMAT").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)
            InxDef = MyDef.CreateIndex("MATIND")
            With InxDef
                .Fields = "TBCOD"
            End With
            MyDef.Indexes.Append(InxDef)

            ' NDDT2 has a 4-character TBCODAZI with an Integer TBNUM beside it, and IND01 indexes
            ' TBCODAZI.
            MyDef = MyDb1.CreateTableDef("NDDT2")
            Fld = MyDef.CreateField("TBCODAZI", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBCODAZI").AllowZeroLength = True
            Fld = MyDef.CreateField("TBNUM", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIF", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIF").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)
            InxDef = MyDef.CreateIndex("IND01")
            With InxDef
                .Fields = "TBCODAZI"
            End With
            MyDef.Indexes.Append(InxDef)


            ' NUMDDT, NUMFAT, NUMPRE, TBNUMMOV and NOTACC share one shape: a 16-bit Integer column
            ' and a 4-character text column. Of these, only NUMFAT gets an index.
            MyDef = MyDb1.CreateTableDef("NUMDDT")
            Fld = MyDef.CreateField("TBNUMDDT", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIFDDT", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIFDDT").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            MyDef = MyDb1.CreateTableDef("NUMFAT")
            Fld = MyDef.CreateField("TBNUMFAT", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIFFAT", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIFFAT").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' FAIND indexes the text column TBRIFFAT, not the number column, and allows
            ' duplicates.
            InxDef = MyDef.CreateIndex("FAIND")
            With InxDef
                .Fields = "TBRIFFAT"
            End With
            MyDef.Indexes.Append(InxDef)


            MyDef = MyDb1.CreateTableDef("NUMPRE")
            Fld = MyDef.CreateField("TBNUMPRE", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIFPRE", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIFPRE").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            ' TABIDRO has 15-character TBELE indexed by TBINDIDRO, with 16-bit TBFAT, TBLIS and
            ' TBDIV and a Long TBPRE.
            MyDef = MyDb1.CreateTableDef("TABIDRO")
            Fld = MyDef.CreateField("TBELE", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBELE").AllowZeroLength = True
            Fld = MyDef.CreateField("TBFAT", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBLIS", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("TBPRE", DAO.DataTypeEnum.dbLong)
            MyDef.Fields.Append(Fld)

            Fld = MyDef.CreateField("TBDIV", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)
            InxDef = MyDef.CreateIndex("TBINDIDRO")
            With InxDef
                .Fields = "TBELE"
            End With
            MyDef.Indexes.Append(InxDef)


            ' TBMOVMAG is the table that CreaTbMovMag fills. TBDESMOV holds at most 15 characters.
            MyDef = MyDb1.CreateTableDef("TBMOVMAG")
            Fld = MyDef.CreateField("TBCODMOV", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBDESMOV", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBDESMOV").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            MyDef = MyDb1.CreateTableDef("TBNUMMOV")
            Fld = MyDef.CreateField("TBNUMMOV", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIF", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIF").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)

            MyDef = MyDb1.CreateTableDef("NOTACC")
            Fld = MyDef.CreateField("TBNUMACC", DAO.DataTypeEnum.dbInteger)
            MyDef.Fields.Append(Fld)
            Fld = MyDef.CreateField("TBRIFACC", DAO.DataTypeEnum.dbText, 4)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TBRIFACC").AllowZeroLength = True
            MyDb1.TableDefs.Append(MyDef)


            ' Closing before CreaTbMovMag lets it open the file through its own OpenDatabase call.
            MyDb1.Close()
            ' Runs only when this routine has just created geadb.mdb, so the four rows are added
            ' once per new file.
            CreaTbMovMag()

        End If
    End Sub
    ''' <summary>
    ''' Creates TAGCOL.MDB, a file of its own, with one TAGCOL table keyed by TCKEY. It does nothing
    ''' if the file already exists.
    ''' </summary>
    Sub CreaTagCol()

        Dim Dbase As String
        Dim MyDb As DAO.Database
        Dim MyWs As DAO.Workspace
        Dim MyDef As DAO.TableDef
        Dim Fld As DAO.Field
        Dim InxDef As DAO.Index
        Dim nomedir As String
        nomedir = Dir(Percorso & Trim(G_azi) & Trim(G_ann), FileAttribute.Directory)
        If Len(Trim(nomedir)) = 0 Then
            MkDir(Percorso & Trim(G_azi) & Trim(G_ann))
        End If
        ' TAGCOL.MDB is separate from geadb.mdb, so this TAGCOL table exists alongside the TAGCOL
        ' tables that CreaFatture or CreaMovMag may put in geadb.mdb.
        Dbase = Percorso & Trim(G_azi) & Trim(G_ann) & "\TAGCOL.MDB"
        nomedir = Dir(Dbase, Microsoft.VisualBasic.FileAttribute.Normal)
        If Len(Trim(nomedir)) = 0 Then

            MyWs = DAODBEngine_definst.Workspaces(0)
            MyDb = MyWs.Databases(0)
            Dim MyDb1 As DAO.Database
            MyDb1 = MyWs.CreateDatabase(Dbase, DAO.LanguageConstants.dbLangGeneral, DAO.DatabaseTypeEnum.dbEncrypt)
            MyDb1.QueryTimeout = MyDb.QueryTimeout


            MyDef = MyDb1.CreateTableDef("TAGCOL")
            ' TCMAG is the one text field created without a size argument, so its length is left
            ' to the engine default.
            Fld = MyDef.CreateField("TCMAG", DAO.DataTypeEnum.dbText)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TCMAG").AllowZeroLength = True
            Fld = MyDef.CreateField("TCART", DAO.DataTypeEnum.dbText, 15)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TCART").AllowZeroLength = True
            ' TCKEY holds 27 characters and is the column indexed below.
            Fld = MyDef.CreateField("TCKEY", DAO.DataTypeEnum.dbText, 27)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TCKEY").AllowZeroLength = True
            Fld = MyDef.CreateField("TCTAG", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TCTAG").AllowZeroLength = True

            Fld = MyDef.CreateField("TCCOL", DAO.DataTypeEnum.dbText, 5)
            MyDef.Fields.Append(Fld)
            MyDef.Fields("TCCOL").AllowZeroLength = True
            Fld = MyDef.CreateField("TCQTA", DAO.DataTypeEnum.dbDouble)
            MyDef.Fields.Append(Fld)
            MyDb1.TableDefs.Append(MyDef)
            ' The index has the same name as its table. It sets no Unique flag, so TCKEY values
            ' may repeat.
            InxDef = MyDef.CreateIndex("TAGCOL")
            With InxDef
                .Fields = "TCKEY"
            End With
            MyDef.Indexes.Append(InxDef)
            MyDb1.Close()

        End If

    End Sub
    ''' <summary>
    ''' Adds four fixed rows, with codes 10, 20, 30 and 40, to TBMOVMAG in geadb.mdb. CreaTabelle
    ''' calls it right after creating that file. The table has no index, so a second call adds the
    ''' same four rows again.
    ''' </summary>
    Sub CreaTbMovMag()

        Dim conn As String = Percorso & Trim(G_azi) & Trim(G_ann)
        ' Opened with no options, so the file is opened shared and writable. geadb.mdb must
        ' already contain TBMOVMAG, or OpenRecordset on the next lines fails.
        Dim xDB1 As DAO.Database = DAODBEngine_definst.OpenDatabase(conn & "\geadb.mdb")
        Dim ctrlB As DAO.Recordset
        ctrlB = xDB1.OpenRecordset("TBMOVMAG")


        ' TBCODMOV is a 16-bit Integer, so these codes are stored as numbers, unlike the text
        ' ELCOD that CreaCausali fills.
        ctrlB.AddNew()
        ctrlB.Fields("TBCODMOV").Value = 10
        ctrlB.Fields("TBDESMOV").Value = "ACQUISTO"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("TBCODMOV").Value = 20
        ctrlB.Fields("TBDESMOV").Value = "VENDITA"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("TBCODMOV").Value = 30
        ' "TRAS. MAGAZZINO" is exactly 15 characters, the full width of TBDESMOV. One more
        ' character would exceed the field size and make Update fail.
        ctrlB.Fields("TBDESMOV").Value = "TRAS. MAGAZZINO"
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ctrlB.AddNew()
        ctrlB.Fields("TBCODMOV").Value = 40
        ' "ORDINE A FORNI." is also exactly 15 characters.
        ctrlB.Fields("TBDESMOV").Value = "ORDINE A FORNI."
        ctrlB.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        ' The recordset and then the database are closed here, and each seeded row was written
        ' by its own Update call.
        ctrlB.Close()
        ' The file is released only after its recordset has been closed.
        xDB1.Close()
    End Sub

End Module
