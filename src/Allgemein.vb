' Tracks a trial period and a license key in a small text file at the relative path
' "Windows\reset". The first line of that file holds a start date and the second holds a license
' key or is empty. Lizenz_Prüfen creates the file on first use and returns -1 when the stored key
' passes Lizenz_gültig; otherwise it returns the days elapsed since the start date. Lizenz_gültig
' checks a 19-character key by digit arithmetic and an XOR checksum. Sprache looks up localized
' text by name.
Option Explicit On 

Imports System.IO
Imports System.Resources


Module Allgemein
    Function Lizenz_Prüfen() As Integer
        Dim reader As StreamReader
        Dim writer As StreamWriter
        Dim Zeile As String
        Dim Startdattum As DateTime

        Try
            If File.Exists("Windows\reset") = False Then
                writer = File.CreateText("Windows\reset")
                writer.WriteLine(Date.Now)
                writer.WriteLine("")
                writer.Close()
            End If
            reader = File.OpenText("Windows\reset")
            Startdattum = reader.ReadLine
            Zeile = reader.ReadLine
            If Len(Zeile) = 0 Then
                ' With no key stored, the result is the whole days since the start date, so a
                ' start ten days ago gives 10.
                Lizenz_Prüfen = DateDiff(DateInterval.Day, Startdattum, Date.Now)
            Else
                If Lizenz_gültig(Zeile) Then
                    Lizenz_Prüfen = -1
                Else
                    Lizenz_Prüfen = DateDiff(DateInterval.Day, Startdattum, Date.Now)
                End If
            End If
            reader.Close()
        Catch ex As Exception
            ' Any read or parse failure rewrites the file with an empty key line. The start date
            ' read so far is kept unless it lies more than one calendar year back, which also
            ' replaces the unset default date with now. Errors here are swallowed, leaving the
            ' default result 0.
            Try
                reader.Close()
                If File.Exists("Windows\reset") Then
                    File.Delete("Windows\reset")
                End If
                writer = File.CreateText("Windows\reset")
                If IsDate(Startdattum) Then
                    If DateDiff(DateInterval.Year, Startdattum, Date.Now) > 1 Then Startdattum = Date.Now
                Else
                    Startdattum = Date.Now
                End If
                writer.WriteLine(Startdattum)
                writer.WriteLine("")
                writer.Close()
                Lizenz_Prüfen = DateDiff(DateInterval.Day, Startdattum, Date.Now)
            Catch : End Try
        End Try
    End Function
    Function Lizenz_gültig(ByVal Lizenz As String) As Boolean
        Dim Prüfbyte As Byte
        Dim Lizenzstring As String
        Dim Zählen As Integer
        Dim Prüfsumme As String
        Dim Lizenznummer As String
        Dim Kontrolle As String
        Dim Benutzernummer As String
        Dim Endnummer As String
        Dim B2 As String
        Dim B4 As String
        Dim B6 As String

        Try
            ' The layout is positions 1-2 control, 3-4, 5-6, 7-8, 9-12, 13-17 license number and
            ' 18-19 checksum.
            If Len(Lizenz) <> 19 Then
                Lizenz_gültig = False
                Exit Function
            End If

            Lizenznummer = Mid(Lizenz, 13, 5)

            ' The first two digits minus the last license digit must give "01", so a license
            ' ending in 4 needs "05" there; negative results fail the check.
            Kontrolle = Right("00" & CStr(CType(Mid(Lizenz, 1, 2), Integer) - CType(Right(Lizenznummer, 1), Integer)), 2)

            B2 = Mid(Lizenz, 3, 2)
            B4 = Right("00" & CStr(CType(Mid(Lizenz, 5, 2), Integer) - CType(Right(Lizenznummer, 1), Integer)), 2)
            B6 = Right("00" & CStr(CType(Mid(Lizenz, 7, 2), Integer) - CType(Right(Lizenznummer, 1), Integer)), 2)
            ' The four digits get the last two license digits added, so "0100" with a license
            ' ending in 23 gives "0123".
            Endnummer = Right("0000" & CStr(CType(Mid(Lizenz, 9, 4), Integer) + CType(Right(Lizenznummer, 2), Integer)), 4)
            Benutzernummer = B4 & B6 & Endnummer
            Prüfsumme = Right(Lizenz, 2)
            If Kontrolle <> "01" Then
                Lizenz_gültig = False
                Exit Function
            End If

            'Berechnung der Prüfsumme
            Lizenzstring = Kontrolle & B2 & Benutzernummer & Lizenznummer
            ' XORs the character codes of the rebuilt string. The checksum compares the last two
            ' decimal digits of that byte, so 137 must match "37" and 5 must match "05".
            Prüfbyte = Asc(Mid(Lizenzstring, 1, 1))
            For Zählen = 2 To Len(Lizenzstring)
                Prüfbyte = Prüfbyte Xor Asc(Mid(Lizenzstring, Zählen, 1))
            Next
            'Endeergebnis kontrollieren
            If Prüfsumme <> Right("00" & CStr(Prüfbyte), 2) Then
                Lizenz_gültig = False
                Exit Function
            End If

            Lizenz_gültig = True

        Catch ex As Exception
            ' Non-numeric digit groups make the conversions throw, which counts as invalid.
            Lizenz_gültig = False
        End Try
    End Function
    Function Sprache(ByVal TextBezeichnung As String) As String
        Dim rm As ResourceManager
        ' A new manager is built on each call, and GetString returns Nothing for an unknown name.
        rm = New ResourceManager("Reset.WinFormStrings", GetType(Reset).Assembly)
        Sprache = rm.GetString(TextBezeichnung)
    End Function
End Module
