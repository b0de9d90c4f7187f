' Reads the installed product version and keeps licence data in INI files through the Win32
' profile-string API. leggiver looks up the installed version in the Windows Installer registry,
' and aggiornamento compares it with a version stored in the registry. IniRead and IniWrite wrap
' the API calls, and the small helpers built on them read and write fixed sections of progcrm.ini.
' The remaining functions derive values from the activation key stored there by arithmetic on
' character codes. QCOD rebuilds the MAC-based code, and upd and read store and restore today's
' date as three letters in progoromono.ini.
Imports Microsoft.Win32
Imports System.IO
Imports DAO
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Management
Imports System.Resources
Imports System.ComponentModel

Public Class versione
    Private Name As String
    ''' <summary>
    ''' Offset subtracted per character in QCOD2; leggi_activd uses 1 in the same place.
    ''' </summary>
    Private idprog As Integer = 10
    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" _
   (ByVal lpApplicationName As String,
   ByVal lpKeyName As String,
   ByVal lpDefault As String,
   ByVal lpReturnedString As String,
   ByVal nSize As Integer,
   ByVal lpFileName As String) As Integer


    Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" _
       (ByVal lpApplicationName As String,
        ByVal lpKeyName As String,
        ByVal lpString As String,
        ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Returns "00.00.00" when no installer entry has DisplayName "CRM", and the DisplayVersion of
    ''' the first one that does.
    ''' </summary>
    Function leggiver()
        Dim chiave As String

        Dim currentVersion As String = "00.00.00"
        Dim bitné As Boolean
        bitné = Environment.Is64BitOperatingSystem

        Cursor.Current = Cursors.WaitCursor
        ' A 64-bit OS opens the 64-bit registry view explicitly; otherwise the 32-bit view
        ' supplies the subkey names.
        If bitné Then
            Dim regKey64 As Microsoft.Win32.RegistryKey
            regKey64 = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)

            For Each subkey As String In _
   regKey64.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products").GetSubKeyNames()

                Dim regKey As Microsoft.Win32.RegistryKey


                'Aprire sottochiave per apertura nome 

                regKey = regKey64.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & Trim(subkey) & "\InstallProperties")

                chiave = ""
                Try
                    ' A product without an InstallProperties subkey leaves regKey Nothing and
                    ' throws here; currentVersion then becomes "", so a later miss returns ""
                    ' instead of "00.00.00".
                    chiave = regKey.GetValue("DisplayName")
                Catch ex As Exception
                    currentVersion = ""
                End Try

                If chiave = "CRM" Then
                    currentVersion = ""
                    Try
                        currentVersion = regKey.GetValue("DisplayVersion")
                    Catch ex As Exception
                        currentVersion = "Versione non disponibile"
                    End Try
                    Exit For
                Else
                    My.Computer.Registry.LocalMachine.Close()
                End If


            Next
        Else
            Dim regKey32 As Microsoft.Win32.RegistryKey
            regKey32 = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32)
            For Each subkey As String In _
regKey32.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products").GetSubKeyNames()
                ' Values in this branch are read through My.Computer.Registry; a missing key
                ' returns Nothing, which compares unequal to "CRM".
                chiave = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & subkey & "\InstallProperties", "DisplayName", Nothing)


                If chiave = "CRM" Then

                    chiave = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\" & subkey & "\InstallProperties"
                    currentVersion = My.Computer.Registry.GetValue(chiave, "DisplayVersion", Nothing)

                    Exit For
                Else
                    My.Computer.Registry.LocalMachine.Close()
                End If
            Next

        End If
        Cursor.Current = Cursors.Default
        leggiver = currentVersion
    End Function


    Function aggiornamento()
        Dim anno95 As Boolean = False
        Dim ver0 As String
        Dim ver_dir As String
        ver0 = leggiver()
        ver_dir = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\GalmeTec\CRM", "CurrentVersion", Nothing)


        ' Plain string comparison. Zero-padded versions of equal width order correctly: "01.02.00"
        ' > "01.01.05" returns False. The result is True when the installed version is not newer,
        ' including equal versions.
        If ver0 > ver_dir Then anno95 = False Else anno95 = True
        aggiornamento = anno95

    End Function

    Friend Function IniRead(ByVal Filename As String, ByVal Section As String, ByVal Key As String,
    Optional ByVal lpDefault As String = "", Optional ByVal bRaiseError As Boolean = False) As String
        Const nBufferSize As Integer = 255
        ' 255-character buffer that the API fills; longer values are cut to fit.
        Dim sReturnedString As String = New String(" "c, nBufferSize)
        Dim nRetValue As Integer
        nRetValue = GetPrivateProfileString(Section, Key, lpDefault, sReturnedString, sReturnedString.Length, Filename)
        ' A missing key returns lpDefault with its length, so zero means an empty result; an error
        ' is raised only when bRaiseError is set.
        If nRetValue = 0 Then
            If bRaiseError Then
                Dim sMsg As String
                If Not IO.File.Exists(Filename) Then _
                        sMsg = "Impossibile aprire il file INI" & Filename _
                Else sMsg = "La sezione o la chiave sono errate oppure l’accesso al file non è consentito"
                Throw New Exception(sMsg)
            End If
        End If
        ' Keeps only the characters the API copied, dropping the padding spaces.
        IniRead = sReturnedString.Substring(0, nRetValue)
    End Function

    Friend Function IniWrite(ByVal Filename As String, ByVal Section As String, ByVal Key As String,
  ByVal Value As String, Optional ByVal bRaiseError As Boolean = False) As Boolean
        Dim nRetValue As Integer
        nRetValue = WritePrivateProfileString(Section, Key, Value, Filename)
        If nRetValue = 0 And bRaiseError Then
            Dim sMsg As String
            If Not IO.File.Exists(Filename) Then _
                    sMsg = "Impossibile aprire il file INI" & Filename _
            Else sMsg = "Accesso al file non consentito"
            Throw New Exception(sMsg)
        End If
        ' The API returns nonzero on success.
        IniWrite = IIf(nRetValue = 0, False, True)
    End Function

    Function leggi_id() As Object
        Dim id As String
        id = IniRead("c:\gea.net\arc\progcrm.ini", "id", "cid")
        leggi_id = id
    End Function
    Function leggi_curver() As Object
        Dim versione As String
        versione = IniRead("c:\gea.net\arc\progcrm.ini", "CurrentVersion", "Versione")
        ' Seeds "01.01.01" when the key is missing or empty, then re-reads so the caller sees the
        ' stored value.
        If versione = "" Then Call IniWrite("c:\gea.net\arc\progcrm.ini", "CurrentVersion", "Versione", "01.01.01")
        versione = IniRead("c:\gea.net\arc\progcrm.ini", "CurrentVersion", "Versione")
        leggi_curver = versione
    End Function


    Function leggi_activ() As Object
        Dim chiave As String
        chiave = IniRead("c:\gea.net\arc\progcrm.ini", "ActivationKey", "ActivationKey")
        leggi_activ = chiave
    End Function
    Function leggi_activd() As Object
        Dim chiave As String
        chiave = leggi_activ()


        Dim stringa1, stringa2, stringa3 As String
        Dim valore, valore2, iz, contando As Integer
        Dim part5, part1, part2, stringa As String
        Dim newdat As Date

        stringa = chiave
        stringa1 = ""
        part1 = ""

        ' in part 1 caratteri 1-8 della chiave attivazione

        part1 = Mid(stringa, 1, 8)
        ' The key is treated as two 8-character halves: part1 is characters 1-8, part2 characters
        ' 9-16.
        part2 = Mid(stringa, 9, 8)

        contando = 10
        Dim diff As Integer
        diff = 0
        part5 = ""
        ' Each part1 character c at position iz becomes c+93-(9-iz), or c-(9-iz)-1 when that
        ' exceeds 127, and is prepended, so the output is reversed: "A" at iz=1 gives 150, then
        ' 65-9=56, "8".
        For iz = 1 To 8
            stringa1 = Mid(part1, iz, 1)

            valore = Asc(stringa1)
            diff = 9 - iz
            valore = valore - 33 + 127 - diff - 1
            If valore > 127 Then valore = Asc(stringa1) - diff - 1
            stringa1 = Chr(valore)
            part5 = stringa1 + Trim(part5)
        Next

        ' Each part2 character plus 33 minus the matching part1 character is appended:
        ' "b"(98)+33-"Q"(81)=50, "2".
        For iz = 1 To 8

            stringa1 = Mid(part2, iz, 1)

            valore = Asc(stringa1) + 33
            stringa2 = Mid(part1, iz, 1)
            valore2 = Asc(stringa2)
            valore = valore - valore2
            stringa1 = Chr(valore)
            part5 = Trim(part5) + stringa1
        Next
        stringa1 = Asc(Mid(stringa, 17, 1)) + 33 - Asc(Mid(stringa, 1, 1))

        stringa3 = Chr(stringa1)

        stringa2 = Mid(part5, 9, 8)
        ' Characters 9-16 of part5 are read as yyyymmdd and rearranged: "20240315" becomes
        ' "15/03/2024".
        stringa2 = Mid(stringa2, 7, 2) & "/" & Mid(stringa2, 5, 2) & "/" & Mid(stringa2, 1, 4)

        ' Converts with the current culture's date rules; text that isn't a valid date throws
        ' here.
        newdat = stringa2
        chiave = stringa2

        leggi_activd = chiave

    End Function

    Sub keyupdate(ByVal chiave As String)
        IniWrite("c:\gea.net\arc\progcrm.ini", "ActivationKey", "ActivationKey", chiave)
    End Sub

    Sub ActivationDate(ByVal chiave As String)
        IniWrite("c:\gea.net\arc\progcrm.ini", "ActivationDate", "ActivationDate", chiave)
    End Sub

    Sub Update(ByVal chiave As String)
        IniWrite("c:\gea.net\arc\progcrm.ini", "Update", "Update", chiave)
    End Sub

    Sub ver0(ByVal chiave As String)
        IniWrite("c:\gea.net\arc\progcrm.ini", "CurrentVersion", "Versione", chiave)
    End Sub
    '---------------------------------------------------------------------
    '----------------QCOD2 DECRIPTA CHIAVE TRASMESSA DA HD
    Function QCOD2() As Object
        Dim QTMP As String
        Dim QQ As String
        Dim QASCCHAR As String
        Dim QCOUNT1 As Integer
        Dim TMPDIF As Integer
        Dim ASCVAL As Integer
        Dim CHIAVE As String
        CHIAVE = leggi_activ()
        ' An empty or blank key returns "" without decoding.
        If Trim(CHIAVE) = "" Then
            QCOD2 = ""
            Exit Function
        End If

        QASCCHAR = ""
        QTMP = ""
        QTMP = Mid(CHIAVE, 1, 8)
        ASCVAL = 10
        TMPDIF = 0
        QQ = ""

        For QCOUNT1 = 1 To 8
            QASCCHAR = Mid(QTMP, QCOUNT1, 1)
            ASCVAL = Asc(QASCCHAR)
            TMPDIF = 9 - QCOUNT1
            ' Same transform as the first loop of leggi_activd, with idprog (10) in place of 1:
            ' "A" at position 1 gives 65+94-8-10=141, over 127, so 65-8-10=47, "/".
            ASCVAL = ASCVAL - 33 + 127 - TMPDIF - idprog
            If ASCVAL > 127 Then ASCVAL = Asc(QASCCHAR) - TMPDIF - idprog
            QASCCHAR = Chr(ASCVAL)
            QQ = QASCCHAR + Trim(QQ)
        Next
        QCOD2 = QQ
    End Function
    Function QCOD() As Object
        Dim newcode As String
        Dim Propvalue As String
        Dim mac As String
        Dim old1 As String
        Dim lun3 As Integer

        Dim contatore As Integer

        Dim Object_Namespace As New ManagementObjectSearcher("select * from Win32_NetworkAdapter")
        Dim obj As ManagementObject
        contatore = 1
        mac = ""
        For Each obj In Object_Namespace.Get

            Try
                Propvalue = obj.Item("MACAddress").ToString().Trim(" "c)
            Catch ex As Exception
                Propvalue = ""
            End Try
            mac = Trim(Propvalue)

            Try
                Propvalue = obj.Item("PNPDeviceID").ToString().Trim(" "c)
            Catch ex As Exception
                Propvalue = ""
            End Try

            old1 = Propvalue
            Try
                Propvalue = obj.Item("PhysicalAdapter").ToString().Trim(" "c)
            Catch ex As Exception
                Propvalue = ""
            End Try
            If Mid(old1, 1, 4) = "PCI\" Then Exit For
            contatore = contatore + 1
        Next obj


        lun3 = Len(mac)

        newcode = ""
        ' Same adapter scan and MAC slicing as leggi2 in ver_key.
        newcode = Mid(mac, 1, 2) + Mid(mac, 4, 2) + Mid(mac, 7, 2) + Mid(mac, 10, 2)
        QCOD = newcode

    End Function

    Sub ver_cod(ByVal chiave As String, ByVal valore As String)
        IniWrite("c:\gea.net\arc\progcrm.ini", "ActivationDate", chiave, valore)
    End Sub

    Function leggi_cod3() As Object
        Dim ASCVAL1 As Integer
        Dim ASCVAL2 As Integer
        Dim QTMP As String
        Dim QTMP3 As String
        Dim All_Struct As Versione
        Dim alfa As Integer
        All_Struct = New versione()
        ' Code1 is converted to an integer; an empty or non-numeric value throws.
        ASCVAL1 = IniRead("c:\gea.net\arc\progcrm.ini", "ActivationDate", "Code1")
        QTMP3 = IniRead("c:\gea.net\arc\progcrm.ini", "ActivationKey", "ActivationKey")



        QTMP3 = Mid(QTMP3, 1, 1)
        ASCVAL2 = Asc(QTMP3)
        ' Integer assignment rounds the quotient: Code1 360 with a key starting "H"(72) gives
        ' 5+1=6.
        alfa = (ASCVAL1 / ASCVAL2) + 1
        ASCVAL1 = IniRead("c:\gea.net\arc\progcrm.ini", "ActivationDate", "Code3")
        QTMP3 = leggi_activ()
        ' Uses the key character after position alfa, here position 7, as the divisor for Code3.
        QTMP3 = Mid(QTMP3, (alfa + 1), 1)
        ASCVAL2 = Asc(QTMP3)
        ASCVAL2 = (ASCVAL1 / ASCVAL2)

        ' Str puts a leading space before non-negative numbers, which Trim removes.
        QTMP = Trim(Str(ASCVAL2))
        leggi_cod3 = QTMP

    End Function
    Function demo() As Object
        Dim demo3 As Integer
        Dim chiave As String
        chiave = leggi_activ()
        ' controllo lunghezza chiave
        If chiave = "" Or Not Len(chiave) = 17 Then
            chiave = "X"
        Else
            ' Reached only for a 17-character key: character 17 plus 33 minus character 1, so
            ' "A"(65) and "b"(98) give 66, "B".
            demo3 = Asc(Mid(chiave, 17, 1)) + 33 - Asc(Mid(chiave, 1, 1))
            chiave = Chr(demo3)
        End If

        demo = chiave

    End Function
    Sub upd()
        Dim anno As Integer
        Dim StringaRitorno As String
        Dim giorno, mese As Integer
        Dim All_Struct As Versione
        Dim data As String
        All_Struct = New versione()

        data = Today.ToString
        giorno = Today.Day
        mese = Today.Month
        anno = Today.Year - 2000

        ' Day, month and two-digit year are each offset by 65: 5 March 2024 gives "F", "D" and "Y"
        ' (65+24), so "FDY".
        StringaRitorno = Chr(giorno + 65) + Chr(mese + 65) + Chr(anno + 65)

        ' Writes to progoromono.ini, not progcrm.ini; Code5 is blanked and then overwritten.
        All_Struct.IniWrite("c:\gea.net\arc\progoromono.ini", "ActivationDate", "Code5", "               ")
        All_Struct.IniWrite("c:\gea.net\arc\progoromono.ini", "ActivationDate", "Code5", StringaRitorno)

    End Sub

    Function read() As Object
        Dim anno As Integer
        Dim StringaRitorno As String
        Dim giorno, mese As Integer
        Dim All_Struct As Versione
        All_Struct = New versione()

        StringaRitorno = IniRead("c:\gea.net\arc\progoromono.ini", "ActivationDate", "Code5")
        ' Reverses upd by subtracting 65 from each letter: "FDY" gives "5/3/24", without zero
        ' padding. A missing Code5 leaves an empty string, and Asc then throws.
        giorno = Asc(Mid(StringaRitorno, 1, 1)) - 65
        mese = Asc(Mid(StringaRitorno, 2, 1)) - 65
        anno = Asc(Mid(StringaRitorno, 3, 1)) - 65
        StringaRitorno = giorno.ToString & "/" & mese.ToString & "/" & anno.ToString

        Return StringaRitorno
    End Function
End Class
