' Reads installed-version data from the Windows Installer registry and keeps activation and
' version values in a fixed INI file through the kernel32 profile-string API. IniRead and IniWrite
' wrap that API, and the leggi_*, keyupdate, ActivationDate, Update, ver0 and ver_cod members are
' thin wrappers over them with fixed section and key names. The activation key stored under
' ActivationKey is decoded by leggi_activd, QCOD2, demo and leggi_cod3, each doing per-character
' ASCII arithmetic on positions of that string. QCOD and leggi2 build an eight-character string
' from a network adapter's MAC address via WMI, while upd and read store and restore today's date
' as three letters in a second INI file.
Imports System.Management
Imports System.IO
Imports System.Data
Imports System.Drawing.Printing
Imports DAO
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Class versione
    Dim Name As String = "Dipe"
    ''' <summary>
    ''' Offset subtracted per character in QCOD2's decoding loop, in place of the 1 used by
    ''' leggi_activd.
    ''' </summary>
    Dim idprog As Integer = 11
    ''' <summary>
    ''' Copies at most nSize characters into lpReturnedString and returns the count copied without
    ''' the terminator, which is why IniRead preallocates a buffer and trims it to that count.
    ''' </summary>
    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer


    Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Scans each product under the LocalSystem Installer UserData key and returns the
    ''' DisplayVersion of the first product whose DisplayName matches; if nothing matches, the
    ''' initial "00.00.00" is returned unless a failed read cleared it.
    ''' </summary>
    Public Function leggiver()
        Dim versionedata As String = "00.00.00"
        Dim temp As String
        Dim is64bit As Boolean
        is64bit = False
        is64bit = Environment.Is64BitOperatingSystem
        ' Shows a wait cursor for the registry scan; it is put back to default just before
        ' returning.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


        ' On 64-bit Windows the 64-bit view is opened explicitly, so a 32-bit process still sees
        ' the native Installer keys and not the redirected ones.
        If is64bit = True Then

            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, RegistryView.Registry64)
            Dim x64registrysearchkeyNames As String() = root.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products").GetSubKeyNames
            Dim s1 As String
            For Each s1 In x64registrysearchkeyNames
                Dim partialkey As Microsoft.Win32.RegistryKey = root.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & Trim(s1) & "\InstallProperties")
                temp = ""
                ' partialkey is Nothing when a product has no InstallProperties subkey, so
                ' GetValue throws and versionedata is cleared; a scan that then finds no match
                ' returns an empty string instead of "00.00.00".
                Try
                    temp = partialkey.GetValue("DisplayName")
                Catch ex As Exception
                    versionedata = ""
                End Try

                ' For the first matching product, its DisplayVersion is returned, or the text
                ' "Versione non disponibile" if that read throws.
                If temp = "DIPE" Then
                    versionedata = ""
                    Try
                        versionedata = partialkey.GetValue("DisplayVersion")
                    Catch ex As Exception
                        versionedata = "Versione non disponibile"
                    End Try
                    Exit For
                End If
                My.Computer.Registry.LocalMachine.Close()
            Next
        Else
            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, RegistryView.Registry32)
            Dim x32SoftwareKeyNames As String() = root.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products").GetSubKeyNames
            Dim s2 As String

            For Each s2 In x32SoftwareKeyNames
                ' Here the value is read by full path through My.Computer.Registry and not through
                ' root; a missing key yields Nothing, which compares equal to an empty string.
                temp = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & s2 & "\InstallProperties", "DisplayName", Nothing)
                If temp = "Dipe" Then
                    temp = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & s2 & "\InstallProperties"
                    versionedata = My.Computer.Registry.GetValue(temp, "DisplayVersion", Nothing)
                    Exit For
                End If
                My.Computer.Registry.LocalMachine.Close()
            Next
        End If

        Cursor.Current = Cursors.Default
        Return (versionedata)

    End Function
    ''' <summary>
    ''' Compares the installed version from leggiver with the CurrentVersion registry value as
    ''' strings, character by character, so the order is only numeric for equal-width zero-padded
    ''' fields: "01.10.00" &gt; "01.09.00". Returns True when the installed version is not greater
    ''' (equal included); a missing registry value compares as empty, so any non-empty installed
    ''' version gives False.
    ''' </summary>
    Public Function aggiornamento()
        Dim up As Boolean = False
        Dim ver As String = leggiver()
        Dim ver1 As String
        ver1 = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\GalmeTec\DIPE", "CurrentVersion", Nothing)
        If ver > ver1 Then
            up = False
        Else
            up = True
        End If
        Return up
    End Function
    ''' <summary>
    ''' Reads into a 255-space buffer and returns only the characters the API reported. A zero count
    ''' means the key was empty or absent and lpDefault was empty; with bRaiseError it throws, with
    ''' a message that depends on whether the file exists, otherwise it returns an empty string.
    ''' </summary>
    Friend Function IniRead(ByVal Filename As String, _
                    ByVal Section As String, _
                    ByVal Key As String, _
                   Optional ByVal lpDefault As String = "", _
                   Optional ByVal bRaiseError As Boolean = False) As String
        'Lettura file INI
        Dim sRet As String = New String(" "c, 255)
        Dim nLenRet As Integer, sErrMsg As String
        nLenRet = GetPrivateProfileString(Section, Key, lpDefault, sRet, sRet.Length, Filename)
        If nLenRet = 0 Then
            'non c‘è stata alcuna lettura
            If bRaiseError = True Then
                If IO.File.Exists(Filename) = False Then
                    sErrMsg = "Impossibile aprire il file INI" & Filename
                Else
                    sErrMsg = "La sezione o la chiave sono errate oppure l’accesso" & _
                              " al file non è consentito"
                End If
                Throw New Exception(sErrMsg)
            End If
        End If
        Return sRet.Substring(0, nLenRet)
    End Function
    ''' <summary>
    ''' Returns False when WritePrivateProfileString reports failure (zero), and throws instead only
    ''' when bRaiseError is True.
    ''' </summary>
    Friend Function IniWrite(ByVal Filename As String, _
                  ByVal Section As String, _
                  ByVal Key As String, _
                  ByVal Value As String, _
                  Optional ByVal bRaiseError As Boolean = False) As Boolean
        'Scrittura file INI
        Dim nRet As Integer, sErrMsg As String

        nRet = WritePrivateProfileString(Section, Key, Value, Filename)
        If nRet = 0 And bRaiseError = True Then
            If IO.File.Exists(Filename) = False Then
                sErrMsg = "Impossibile aprire il file INI" & Filename
            Else
                sErrMsg = "Accesso al file non consentito"
            End If
            Throw New Exception(sErrMsg)
        End If
        Return IIf(nRet = 0, False, True)
    End Function
    Public Function leggi_id()
        Dim chiave As String

        chiave = IniRead("c:\brinebex.net\arc\progdip.ini", "id", "cid")
        Return chiave
    End Function
    ''' <summary>
    ''' Seeds the version key with "01.01.01" when it reads empty, then reads it again so the caller
    ''' gets what is actually stored; if the write fails, the second read still returns empty.
    ''' </summary>
    Public Function leggi_curver()
        Dim chiave As String
        chiave = IniRead("c:\brinebex.net\arc\progdip.ini", "CurrentVersion", "Versione")
        If chiave = "" Then
            IniWrite("c:\brinebex.net\arc\progdip.ini", "CurrentVersion", "Versione", "01.01.01")
        End If
        chiave = IniRead("c:\brinebex.net\arc\progdip.ini", "CurrentVersion", "Versione")
        Return chiave
    End Function
    Public Function leggi_activ()
        Dim chiave As String
        chiave = IniRead("c:\brinebex.net\arc\progdip.ini", "ActivationKey", "ActivationKey")
        Return chiave
    End Function
    ''' <summary>
    ''' Decodes the 17-character activation key. The first loop turns characters 1-8 into d1 in
    ''' reverse order, each shifted by 33 and by a position offset kvv1 (8 for i=1 down to 1), with
    ''' a fallback above 127. The second loop appends characters 9-16, each taken relative to the
    ''' matching character of the first half. Characters 9-16 of d1 are then read as a yyyyMMdd
    ''' block.
    ''' </summary>
    Public Function leggi_activd()
        Dim chr1 As String
        Dim chr2 As String
        Dim chr3 As String
        Dim vvv As Integer
        Dim kvv1 As Integer
        Dim dplea As Date
        Dim i, j, k, lk As Integer
        Dim din As String
        Dim dout As String
        Dim d1 As String
        Dim d2 As String
        Dim sk As String
        Dim ka As String
        Dim ka1 As String
        Dim car1 As String
        Dim car2 As String
        Dim car3 As String
        Dim leng As String
        din = leggi_activ()

        chr1 = ""
        car1 = din
        chr2 = ""
        car2 = ""
        car3 = ""
        d2 = ""
        chr2 = Mid(car1, 1, 8)
        chr3 = Mid(car1, 9, 8)
        lk = 10
        kvv1 = 0
        d1 = ""
        For i = 1 To 8
            chr1 = Mid(chr2, i, 1)
            vvv = Asc(chr1)
            kvv1 = 9 - i
            ' For i=1 (kvv1=8), a character with code 100 gives 100-33+127-8-1 = 185; that is
            ' above 127, so the fallback 100-8-1 = 91 is used.
            vvv = vvv - 33 + 127 - kvv1 - 1
            If vvv > 127 Then vvv = Asc(chr1) - kvv1 - 1
            chr1 = Chr(vvv)
            d1 = chr1 + Trim(d1)

        Next
        For i = 1 To 8
            chr1 = Mid(chr3, i, 1)
            vvv = Asc(chr1) + 33
            car2 = Mid(chr2, i, 1)
            kvv1 = Asc(car2)
            ' Each appended character has the code of chr3(i) + 33 - code of chr2(i); for example,
            ' 80 and 65 give 48, the digit '0'.
            vvv = vvv - kvv1
            chr1 = Chr(vvv)
            d1 = Trim(d1) + chr1
        Next

        ' Uses the same formula as demo: the 17th character's code plus 33 minus the first's,
        ' turned into a character in sk.
        chr1 = Asc(Mid(car1, 17, 1)) + 33 - Asc(Mid(car1, 1, 1))
        sk = Chr(chr1)

        dout = Mid(d1, 9, 8)
        ' Rearranges the block YYYYMMDD into DD/MM/YYYY; CDate parses it with the current culture,
        ' so text that is not a date throws.
        dout = Mid(dout, 7, 2) & "/" & Mid(dout, 5, 2) & "/" & Mid(dout, 1, 4)
        dplea = CDate(dout)

        din = dout

        Return din
    End Function
    ''' <summary>
    ''' keyupdate, ActivationDate, Update and ver0 each overwrite one fixed key of the INI file with
    ''' the given text and ignore IniWrite's result.
    ''' </summary>
    Public Sub keyupdate(ByVal chiave As String)

        IniWrite("c:\brinebex.net\arc\progdip.ini", "ActivationKey", "ActivationKey", chiave)

    End Sub
    Public Sub ActivationDate(ByVal chiave As String)

        IniWrite("c:\brinebex.net\arc\progdip.ini", "ActivationDate", "ActivationDate", chiave)

    End Sub
    Public Sub Update(ByVal chiave As String)

        IniWrite("c:\brinebex.net\arc\progdip.ini", "Update", "Update", chiave)

    End Sub
    Public Sub ver0(ByVal chiave As String)

        IniWrite("c:\brinebex.net\arc\progdip.ini", "CurrentVersion", "Versione", chiave)

    End Sub
    ''' <summary>
    ''' Returns an empty string when no activation key is stored. Otherwise it decodes characters
    ''' 1-8 like leggi_activd's first loop, but subtracts idprog (11) instead of 1; the result comes
    ''' out in reverse order.
    ''' </summary>
    Public Function QCOD2()
        Dim vvv As Integer
        Dim chr1 As String

        Dim kvv1 As Integer
        Dim lk As Integer
        Dim d1 As String
        Dim d2 As String
        Dim car1 As String
        Dim car2 As String


        car1 = leggi_activ()

        If Trim(car1) = "" Then
            QCOD2 = ""
            Exit Function

        End If
        chr1 = ""
        car2 = ""
        d2 = ""
        d2 = Mid(car1, 1, 8)

        lk = 10
        kvv1 = 0
        d1 = ""
        For i = 1 To 8

            chr1 = Mid(d2, i, 1)
            vvv = Asc(chr1)
            kvv1 = 9 - i
            ' For i=8 (kvv1=1), a character with code 60 gives 60-33+127-1-11 = 142, which is
            ' above 127, so 60-1-11 = 48 is used.
            vvv = vvv - 33 + 127 - kvv1 - idprog
            If vvv > 127 Then vvv = Asc(chr1) - kvv1 - idprog
            chr1 = Chr(vvv)
            d1 = chr1 + Trim(d1)

        Next
        QCOD2 = d1
    End Function
    ''' <summary>
    ''' Queries WMI for all network adapters and keeps the MAC of the first one whose PNPDeviceID
    ''' starts with "PCI\"; if none does, the last adapter's MAC remains. A null property makes
    ''' ToString throw, which is caught and leaves an empty value.
    ''' </summary>
    Public Function QCOD()
        Dim mac As String
        Dim c As Integer
        Dim pnp As String
        Dim norm As String
        Dim clausole As String
        Dim clausole1 As String
        Dim clausole2 As String
        Dim pcise As String
        Dim lun As Integer
        Dim query As New ManagementObjectSearcher("select * from Win32_NetworkAdapter")
        Dim queryCollection As Management.ManagementObjectCollection = query.Get()
        c = 1
        mac = ""
        For Each m As ManagementObject In queryCollection
            Try
                mac = m("MACAddress").ToString.Trim(" ")
            Catch x As Exception
                mac = ""
            End Try
            mac = Trim(mac)
            Try
                pnp = m("PNPDeviceID").ToString.Trim(" ")
            Catch x As Exception
                pnp = ""
            End Try
            norm = pnp
            Try

                pcise = m("PhysicalAdapter").ToString.Trim(" ")
            Catch x As Exception
                pcise = ""
            End Try


            clausole = Mid(norm, 1, 4)
            If clausole = "PCI\" Then
                Exit For
            End If
            c = c + 1
        Next

        lun = Len(mac)

        norm = ""
        ' Keeps the first four octets of a colon-separated MAC without separators:
        ' "AA:BB:CC:DD:EE:FF" gives "AABBCCDD", and an empty MAC gives an empty string.
        norm = Mid(mac, 1, 2) & Mid(mac, 4, 2) & Mid(mac, 7, 2) & Mid(mac, 10, 2)
        mac = norm

        Return mac

    End Function

    ''' <summary>
    ''' Writes any key name under the ActivationDate section, where leggi_cod3 reads Code1 and
    ''' Code3.
    ''' </summary>
    Public Sub ver_cod(ByVal chiave As String, ByVal valore As String)
        IniWrite("c:\brinebex.net\arc\progdip.ini", "ActivationDate", chiave, valore)
    End Sub
    ''' <summary>
    ''' Divides Code1 by the code of the key's first character to get an index i, then divides Code3
    ''' by the code of the key character at position i+1. Double results assigned to Integer are
    ''' rounded: Code1 = 650 with a first-character code of 65 gives i = 11, so character 12 is
    ''' used.
    ''' </summary>
    Public Function leggi_cod3()
        Dim cod3 As Integer
        Dim cod4 As String
        Dim vvv, cod2 As Integer
        Dim codice As String
        Dim chr1, chr3 As String
        Dim i As Integer
        Dim app As New versione
        ' An empty or non-numeric Code1 makes the implicit conversion from string to Integer
        ' throw.
        cod2 = IniRead("c:\brinebex.net\arc\progdip.ini", "ActivationDate", "Code1")
        chr1 = IniRead("c:\brinebex.net\arc\progdip.ini", "ActivationKey", "ActivationKey")
        chr3 = Mid(chr1, 1, 1)
        vvv = Asc(chr3)
        i = 0
        i = cod2 / vvv + 1
        cod3 = IniRead("c:\brinebex.net\arc\progdip.ini", "ActivationDate", "Code3")
        cod4 = leggi_activ()
        chr3 = Mid(cod4, i + 1, 1)
        vvv = Asc(chr3)
        cod3 = cod3 / vvv
        ' Str puts a leading space before non-negative numbers, and Trim removes it.
        codice = Trim(Str(cod3))
        Return codice
    End Function
    ''' <summary>
    ''' Returns "X" unless the key has exactly 17 characters. Otherwise it returns the character
    ''' whose code is the 17th character's code + 33 - the first's; for example, 'B' (66) and 'A'
    ''' (65) give 34, a double quote.
    ''' </summary>
    Public Function demo()
        Dim din As String
        Dim dout As String
        Dim kvv As Integer
        din = leggi_activ()
        If din = "" Or Len(din) <> 17 Then
            dout = "X"
            Return dout
        End If
        kvv = Asc(Mid(din, 17, 1)) + 33 - Asc(Mid(din, 1, 1))
        dout = Chr(kvv)
        Return dout
    End Function
    ''' <summary>
    ''' Uses the same adapter selection and MAC trimming as QCOD and returns the same
    ''' eight-character string.
    ''' </summary>
    Public Function leggi2()
        Dim mac As String
        Dim c As Integer
        Dim pnp As String
        Dim norm As String
        Dim clausole As String
        Dim clausole1 As String
        Dim clausole2 As String
        Dim pcise As String
        Dim lun As Integer
        Dim query As New ManagementObjectSearcher("select * from Win32_NetworkAdapter")
        Dim queryCollection As Management.ManagementObjectCollection = query.Get()
        c = 1
        mac = ""
        For Each m As ManagementObject In queryCollection
            Try
                mac = m("MACAddress").ToString.Trim(" ")
            Catch x As Exception
                mac = ""
            End Try
            mac = Trim(mac)
            Try
                pnp = m("PNPDeviceID").ToString.Trim(" ")
            Catch x As Exception
                pnp = ""
            End Try
            norm = pnp
            Try

                pcise = m("PhysicalAdapter").ToString.Trim(" ")
            Catch x As Exception
                pcise = ""
            End Try


            clausole = Mid(norm, 1, 4)
            If clausole = "PCI\" Then
                Exit For
            End If
            c = c + 1
        Next

        lun = Len(mac)

        norm = ""
        norm = Mid(mac, 1, 2) & Mid(mac, 4, 2) & Mid(mac, 7, 2) & Mid(mac, 10, 2)
        mac = norm

        Return mac

    End Function
    ''' <summary>
    ''' Stores today's date as three letters in Code5 of the second INI file, with day, month and
    ''' year-2000 each offset by 65: day 5 becomes 'F' (70), month 3 becomes 'D' (68).
    ''' </summary>
    Public Sub upd()
        Dim code5 As String
        Dim c1, c2, c3 As Integer
        Dim scrivo As New versione


        Dim data As String = DateTime.Today.ToString()

        c1 = DateTime.Today.Day
        c2 = DateTime.Today.Month
        c3 = DateTime.Today.Year
        c3 = c3 - 2000
        code5 = Chr(c1 + 65) & Chr(c2 + 65) & Chr(c3 + 65)

        ' The key is first blanked with spaces and then written with code5; only the second value
        ' remains.
        scrivo.IniWrite("c:\brinebex.net\arc\progoromono.ini", "ActivationDate", "Code5", "               ")


        scrivo.IniWrite("c:\brinebex.net\arc\progoromono.ini", "ActivationDate", "Code5", code5)

    End Sub
    ''' <summary>
    ''' Reverses upd by subtracting 65 from each of the three stored characters and joining them as
    ''' day/month/two-digit year without padding, so "FDY" gives "5/3/24"; an empty Code5 makes Asc
    ''' throw.
    ''' </summary>
    Public Function read()
        Dim code5 As String
        Dim c1, c2, c3 As Integer
        Dim legge As New versione

        code5 = IniRead("c:\brinebex.net\arc\progoromono.ini", "ActivationDate", "Code5")
        c1 = Asc(Mid(code5, 1, 1)) - 65
        c2 = Asc(Mid(code5, 2, 1)) - 65
        c3 = Asc(Mid(code5, 3, 1)) - 65
        code5 = c1.ToString & "/" & c2.ToString & "/" & c3.ToString
        Return code5
    End Function

End Class
