''' <summary>
''' Windows form that shows a code from the versione helper and accepts an activation key, recording
''' activation through a chain of versione calls. On load it shows the code from leggi2 beside a
''' four-character code derived from it. The activate button stores the key, passes back the
''' activation date read from leggi_activd, writes fixed version values, then calcode saves four
''' numbers from the key and current year. P_attiva is False after loading and True only once every
''' step finishes. ckey decodes a key into a support start date and reports whether a year from it
''' has passed.
''' </summary>
Public Class attivaprog

    Public P_attiva As Boolean = False

    Private Sub attivaprog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        P_attiva = False
        Dim ver As Utility.versione

        ver = New Utility.versione()

        Dim cod1, cod2 As String
        Dim c As String

        cod1 = ver.leggi2()
        cod2 = ""
        ' Characters 2, 4, 6 and 8 of cod1 are each moved up one character code, so ABCDEFGH gives
        ' CEGI; a cod1 shorter than eight characters makes Asc throw.
        c = Chr(Asc(Mid(cod1, 2, 1)) + 1)
        cod2 = cod2 + c
        c = Chr(Asc(Mid(cod1, 4, 1)) + 1)
        cod2 = cod2 + c
        c = Chr(Asc(Mid(cod1, 6, 1)) + 1)
        cod2 = cod2 + c
        c = Chr(Asc(Mid(cod1, 8, 1)) + 1)
        cod2 = cod2 + c

        lbl_codice.Text = cod1
        lbl_codice2.Text = cod2

    End Sub

    Private Sub btn_ativa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ativa.Click

        Dim strdata As String
        Dim ver As Utility.versione
        ' A blank or whitespace-only key stops here before any versione call, so nothing is
        ' written and P_attiva stays False.
        If Trim(ch_att.Text) = "" Then
            MsgBox("Inserire chiave", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If

        ver = New Utility.versione()

        ver.keyupdate(ch_att.Text)

        strdata = ver.leggi_activd()
        ver.ActivationDate(strdata)

        ver.Update("0000")
        ver.ver0("01.01.01")

        calcode(ch_att.Text)

        MsgBox("Installazione attivata. Riavviare il programma.", MsgBoxStyle.OkOnly, "")

        P_attiva = True
    End Sub

    Private Sub ckey()

        Dim c As String = ""
        Dim ch As String
        Dim ch1 As String
        Dim charac As Integer
        Dim charac1 As Integer
        Dim secondo As String
        Dim data_assistenza As Date
        Dim primo As Integer
        Dim cod As String = ""
        Dim lunghezza As Integer
        Dim primo1 As String
        Dim secondo1 As String

        cod = Mid(ch_att.Text, 1, 8)
        'codice1
        secondo = Mid(ch_att.Text, 9, 8)

        'codice2

        primo = 1

        Dim archk As String

        lunghezza = 0

        archk = ""

        ' Characters are prepended, so archk holds this half reversed; for i = 1 the code rises by
        ' 85, or if that passes 127 drops by 9, so A becomes 8.
        For i = 1 To 8
            ch = Mid(cod, i, 1)
            charac = Asc(ch)
            lunghezza = 9 - i
            charac = charac - 33 + 127 - lunghezza - 1
            If charac > 127 Then
                charac = Asc(ch) - lunghezza - 1
            End If
            ch = Chr(charac)
            archk = ch + Trim(archk)
        Next

        ' Each character is the key's character at position i + 8 plus 33 minus the one at i,
        ' appended as archk characters 9 to 16.
        For i = 1 To 8
            ch = Mid(secondo, i, 1)
            charac = Asc(ch) + 33
            ch1 = Mid(cod, i, 1)
            charac1 = Asc(ch1)
            charac = charac - charac1
            ch = Chr(charac)
            archk = Trim(archk) + ch
        Next

        'numero di caratteri da togliere
        ch = Asc(Mid(ch_att.Text, 17, 1)) + 33 - Asc(Mid(ch_att.Text, 1, 1))
        c = Chr(ch)

        'data inizio assistenza
        Dim str As String
        ' Characters 9 to 16 are read as yyyymmdd and rebuilt as dd/mm/yyyy, which CDate parses
        ' under the current culture.
        str = Mid(archk, 9, 8)
        str = Mid(str, 7, 2) + "/" + Mid(str, 5, 2) + "/" + Mid(str, 1, 4)

        data_assistenza = CDate(str)


        'data inizio + 1 anno --> data fine assistenza

        data_assistenza = data_assistenza.AddYears(1)

        If data_assistenza > Date.Today Then
            MsgBox("Data inizio " + CStr(data_assistenza) + vbCr + "Data fine " + CStr(Date.Today) + vbCr + "Assistenza valida")
        Else
            MsgBox("Data inizio " + CStr(data_assistenza) + vbCr + "Data fine " + CStr(Date.Today) + vbCr + "Assistenza scaduta")
        End If

        MsgBox(archk)

    End Sub

    Private Sub calcode(ByVal cod As String)

        Dim ver As Utility.versione
        Dim d As String
        Dim c As Integer
        Dim primo As Integer
        Dim primo1 As String
        Dim ris As Integer


        ver = New Utility.versione()
        d = Date.Today.Year
        ' primo is the year's last digit plus one, so a last digit of 7 reads key characters 8 and
        ' 9 for Code2 and Code3.
        primo = CInt(Mid(d, 4, 1) + 1)

        ' Each value is a factor from the year times a key character code; a last digit of 0 makes
        ' Code1 and Code4 zero.
        c = CInt(Mid(d, 4, 1))
        ris = Asc(Mid(cod, 1, 1))
        ris = c * ris
        ver.ver_cod("Code1", Trim(Str(ris)))

        c = CInt(Mid(d, 1, 2))
        primo1 = Mid(cod, primo, 1)
        ris = Asc(primo1)
        ris = c * ris
        ver.ver_cod("Code2", Trim(Str(ris)))

        c = CInt(Mid(d, 3, 2))
        primo1 = Mid(cod, primo + 1, 1)
        ris = Asc(primo1)
        ris = c * ris
        ver.ver_cod("Code3", Trim(Str(ris)))

        c = CInt(Mid(d, 4, 1))
        ris = Asc(Mid(cod, Len(cod), 1))
        ris = c * ris
        ver.ver_cod("Code4", Trim(Str(ris)))


    End Sub

End Class
