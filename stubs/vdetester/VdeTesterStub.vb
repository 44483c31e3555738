' Steht für den VDE-Tester (Gerät an der seriellen Schnittstelle): beantwortet dessen ASCII-Befehle auf einem pty.
' Aufruf: VdeTesterStub DATENDATEI PTY (fehlt die Datei, antwortet er nicht). Datendatei: Zeile 1 Kommentar, 2-5 Typ, Seriennummer, Software,
' Kalibrierdatum, danach je Zeile ein gespeicherter Datensatz (die Antwort auf "N" ohne "N:").
' Befehl = ein Buchstabe + CR, Antwort = Buchstabe + ":" + Inhalt + CR.
Imports System.IO

Module VdeTesterStub
    Sub Main(ByVal args() As String)
        Dim zeilen As New List(Of String)(File.ReadAllLines(args(0)))
        Dim naechster As Integer = 0
        Dim zuletzt As Integer = -1
        Dim befehl As String = ""
        Using pty As New FileStream(args(1), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Do
                Dim b As Integer = pty.ReadByte()
                If b < 0 Then Exit Do
                If b <> 13 Then
                    If b <> 10 Then befehl &= ChrW(b)
                    Continue Do
                End If
                If Not File.Exists(args(0)) Then befehl = "" : Continue Do
                Dim antwort As String = ""
                Select Case befehl
                    Case "V" ' Version: Typ (5), Seriennummer (10), Software (8); neue Sitzung, Datei neu lesen
                        zeilen = New List(Of String)(File.ReadAllLines(args(0)))
                        naechster = 0
                        zuletzt = -1
                        antwort = zeilen(1) & ":" & zeilen(2) & ":" & zeilen(3)
                    Case "K" ' Kalibrierdatum
                        antwort = zeilen(4)
                    Case "A" ' Anzahl gespeicherter Datensätze
                        antwort = (zeilen.Count - 5).ToString
                    Case "N" ' nächster noch nicht gesendeter Datensatz
                        If 5 + naechster < zeilen.Count Then
                            antwort = zeilen(5 + naechster)
                            zuletzt = naechster
                            naechster += 1
                        End If
                    Case "L" ' zuletzt gesendeten Datensatz löschen, ohne gesendeten den neuesten
                        If zuletzt >= 0 Then
                            zeilen.RemoveAt(5 + zuletzt)
                            naechster -= 1
                            zuletzt = -1
                        ElseIf zeilen.Count > 5 Then
                            zeilen.RemoveAt(zeilen.Count - 1)
                        End If
                        File.WriteAllLines(args(0), zeilen)
                        antwort = (zeilen.Count - 5).ToString
                    Case "X" ' alle Datensätze löschen
                        zeilen.RemoveRange(5, zeilen.Count - 5)
                        naechster = 0
                        zuletzt = -1
                        File.WriteAllLines(args(0), zeilen)
                        antwort = "0"
                End Select
                Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(befehl & ":" & antwort & vbCr)
                pty.Write(bytes, 0, bytes.Length)
                befehl = ""
            Loop
        End Using
    End Sub
End Module
