Imports System.IO.Ports

Module Module1
    ' Serielle Schnittstelle zum VDE-Tester: 9600 8N1, Befehl = ein Buchstabe + CR, Antwort = Buchstabe + ":" + Inhalt + CR
    Public SerialPort1 As New SerialPort With {.BaudRate = 9600, .NewLine = vbCr, .ReadTimeout = 500, .WriteTimeout = 500}

    ' Fragt jeden Port nach der Version und liefert den ersten, der antwortet (sonst Nothing)
    Public Function GetSerialPort() As String
        Form_main.port = Nothing
        For Each p As String In SerialPort.GetPortNames()
            If Senden(p, "V", False) IsNot Nothing Then
                Form_main.port = p
                Form_main.ToolStripStatusLabel4.Text = Form_main.Label_Module1_atPort.Text & p
                Exit For
            End If
        Next
        Return Form_main.port
    End Function

    ' Typ an Stelle 2 (5 Zeichen), Seriennummer an 8 (10), Software an 19 (8)
    Public Function getversion(ByVal port As String) As String
        Return Senden(port, "V")
    End Function

    Public Function getCalDatum(ByVal port As String) As String
        Return Mid(Senden(port, "K"), 3)
    End Function

    Public Function getAnzDatensatz(ByVal port As String) As Integer
        Return Val(Mid(Senden(port, "A"), 3))
    End Function

    Public Function getnextDatensatz(ByVal port As String) As Byte()
        Return System.Text.Encoding.ASCII.GetBytes(Senden(port, "N"))
    End Function

    Public Sub dellastDatensatz(ByVal port As String)
        Senden(port, "L")
    End Sub

    Public Sub delallDatensatz(ByVal port As String)
        Senden(port, "X")
    End Sub

    Private Function Senden(ByVal port As String, ByVal befehl As String, Optional ByVal melden As Boolean = True) As String
        Try
            If SerialPort1.IsOpen AndAlso SerialPort1.PortName <> port Then SerialPort1.Close()
            If Not SerialPort1.IsOpen Then
                SerialPort1.PortName = port
                SerialPort1.Open()
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.WriteLine(befehl)
            Return SerialPort1.ReadLine()
        Catch ex As Exception
            SerialPort1.Close()
            If melden Then MsgBox(Form_main.Label_Module1_error.Text & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
            Return Nothing
        End Try
    End Function
End Module
