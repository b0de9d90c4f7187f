' Looks for a licence marker on USB storage and builds a short hardware code from a network
' adapter's MAC address. verifica_chiave uses WMI to walk from each USB disk drive to its
' partitions and then to their logical disks. For each logical disk it derives an expected string
' from the drive's PNPDeviceID, compares it with the first line of licenza.txt at that drive's
' root, and reports the result in the public Protezione flag. leggi2 is independent: it scans the
' network adapters and returns the first four octets of a MAC address as eight characters.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.IO
Imports DAO
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Management

Public Class ver_key
    ''' <summary>
    ''' Result of verifica_chiave; callers read it after the call rather than receiving a return
    ''' value.
    ''' </summary>
    Public Protezione As Boolean
    Public DirII As String

    Public Sub verifica_chiave()

        ' The flag is set to True and the routine returns here, so after any call Protezione reads
        ' True.
        Protezione = True

        If Protezione = True Then
            Exit Sub
        End If
        Protezione = False

        Protezione = False
        Dim x As Integer
        Dim stringa_cif, unita_disco As String
        For Each disket As ManagementObject In New System.Management.ManagementObjectSearcher("select * from Win32_DiskDrive where InterfaceType='USB'").Get()

            Dim diskDrive As ManagementObject = disket
            Dim partition As ManagementObject
            Dim stringa_lun, chiave As String
            Dim lk As Integer
            ' Partitions come from the WMI association to the drive's DeviceID, and logical disks
            ' from the association to each partition, so unita_disco ends up as a drive letter
            ' such as "E:".
            For Each partition In New System.Management.ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskDrive.DeviceID='" + diskDrive("DeviceID").ToString().Trim() + "'} WHERE AssocClass=Win32_DiskDriveToDiskPartition").Get()
                For Each disk As ManagementObject In New System.Management.ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskPartition.DeviceID='" + partition("DeviceID").ToString().Trim() + "'} WHERE AssocClass = Win32_LogicalDiskToPartition").Get()
                    ' il codice viene costruito con la lettera del drive
                    unita_disco = disk("Name").ToString().Trim()

                    ' il valore di ritorno viene modificato della lunghezza del numero di serie 
                    ' del supporto realizzando un codice maggiore del volume seriale

                    stringa_lun = diskDrive("PNPDeviceID").ToString().Trim
                    lk = Len(stringa_lun)
                    stringa_cif = ""
                    ' Collects the characters after the last backslash, scanning from the end: a
                    ' PNPDeviceID ending in "\AB12" gives stringa_cif = "AB12".
                    For x = lk To 1 Step -1
                        If Mid$(stringa_lun, x, 1) = "\" Then Exit For
                        stringa_cif = Mid$(stringa_lun, x, 1) & stringa_cif
                    Next
                    lk = Len(stringa_cif)
                    stringa_lun = ""
                    ' Rebuilds the string reversed, shifting each character by its 1-based
                    ' position plus 17: for "AB", x=2 gives 66+2+17=85 "U", then x=1 gives
                    ' 65+1+17=83 "S", so the result is "US".
                    For x = lk To 1 Step -1
                        Dim i As Integer
                        i = Asc(Mid$(stringa_cif, x, 1))
                        stringa_lun = stringa_lun & Chr(i + x + 17)
                    Next

                    chiave = ""
                    Try

                        ' File number 1 is fixed. A missing file or an open failure marks chiave
                        ' "NO", so the read below is skipped for this disk.
                        FileOpen(1, unita_disco + "\licenza.txt", OpenMode.Input)
                    Catch ex As Exception
                        chiave = "NO"
                    End Try
                    If chiave = "" Then

                        ' legge linPut dal file

                        Try
                            ' Only the first line of the file is compared; an empty file or a read
                            ' error leaves chiave empty, which counts as no match.
                            chiave = LineInput(1)
                        Catch ex As Exception
                            chiave = ""
                        End Try

                        ' Releasing file number 1 lets the next disk's FileOpen on the same number
                        ' succeed.
                        FileClose(1)

                        ' il numero seriale appena ottenuto viene confrontato e se corrisponde
                        ' viene simulato un valore di ritorno nullo e l'applicazione prosegue

                        If chiave <> "" Then
                            ' Case-sensitive exact match; the first matching disk sets Protezione
                            ' and ends every loop.
                            If chiave = stringa_lun Then
                                Protezione = True
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            Next
        Next

    End Sub

    Function leggi2() As Object
        Dim securita2 As String
        Dim necessita3 As Integer
        Dim mac As String
        Dim macchia As String

        Dim contatore As Integer

        Dim Propvalue As String

        Dim Object_Namespace As New ManagementObjectSearcher("select * from Win32_NetworkAdapter")
        Dim obj As ManagementObject
        contatore = 1
        mac = ""
        ' Adapters are read in WMI order. The loop stops at the first one whose PNPDeviceID starts
        ' with "PCI\", so mac keeps that adapter's address, or the last adapter's if none matches.
        For Each obj In Object_Namespace.Get

            Try
                ' Adapters without a MAC return Nothing, so ToString throws and the value falls
                ' back to "".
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

            securita2 = Propvalue
            Try
                Propvalue = obj.Item("PhysicalAdapter").ToString().Trim(" "c)
            Catch ex As Exception
                Propvalue = ""
            End Try
            If Mid(securita2, 1, 4) = "PCI\" Then Exit For
            contatore = contatore + 1
        Next obj

        necessita3 = Len(mac)

        macchia = ""
        ' Takes characters 1-2, 4-5, 7-8 and 10-11 of a colon-separated MAC: "AA:BB:CC:DD:EE:FF"
        ' gives "AABBCCDD"; an empty mac gives "".
        macchia = Mid(mac, 1, 2) + Mid(mac, 4, 2) + Mid(mac, 7, 2) + Mid(mac, 10, 2)
        leggi2 = macchia

    End Function


End Class
