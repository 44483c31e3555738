''' <summary>
''' When the dialog is shown, it looks for a tester on a serial port, reads the tester's version and
''' record count, and then reads every record into a DataSet. The records are written either to a
''' separator-delimited text file or to an Excel workbook, depending on Form1.exporttyp. comport is
''' set once in the Shown handler and reused by each device call in GetData. The progress bar steps
''' through 5, 10, 15 and 20 during setup, then GetData spreads 75 more points across the records,
''' and it ends at 100. Each path through the Shown handler, whether it ends early or completes,
''' finishes by making the exit button visible.
''' </summary>
Public Class Dialog_Fortschritt
    ''' <summary>
    ''' Record count: the Shown handler fills it for the report line, and GetData reloads it and
    ''' counts it down to zero as it reads records.
    ''' </summary>
    Private dscount As Integer = 0
    ''' <summary>
    ''' Port name returned by GetSerialPort; every device call in the Shown handler and in GetData
    ''' passes it on.
    ''' </summary>
    Private comport As String = Nothing

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Cancel is the only result this dialog sets, whether the export finished or stopped
        ' early.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Dialog_Fortschritt_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ProgressBar.Value = 0
        ' The button stays hidden until one of the paths below finishes, so it cannot close the
        ' dialog while records are being read.
        Button_Exit.Visible = False
        RichTextBox.Clear()
        RichTextBox.AppendText("Export Format: " & Form1.exporttyp & vbCrLf)
        RichTextBox.AppendText("Datei: " & Form1.filename & vbCrLf)
        ProgressBar.Value = 5
        comport = GetSerialPort()
        ' In VB a string compared with Nothing is also equal when it is empty, so an empty port
        ' name counts as no tester found.
        If comport = Nothing Then
            RichTextBox.AppendText("Kein VDE-Tester gefunden!" & vbCrLf)
            ' Switching to Continuous before setting 100 makes the bar show a fully filled end
            ' state.
            ProgressBar.Style = ProgressBarStyle.Continuous
            ProgressBar.Value = 100
            Button_Exit.Visible = True
        Else
            RichTextBox.AppendText("VDE Tester gefunden an: " & comport & vbCrLf)
            ProgressBar.Value = 10
            Dim version As String = getversion(comport)
            If Not version = Nothing Then
                ' Substring(2, 5) needs a version string of at least seven characters; a shorter
                ' reply throws here.
                RichTextBox.AppendText("Typ: " & version.Substring(2, 5) & vbCrLf)
            Else
                version = Nothing
                RichTextBox.AppendText("Kommunikationsfehler !" & vbCrLf)
                ProgressBar.Style = ProgressBarStyle.Continuous
                ProgressBar.Value = 100
                Button_Exit.Visible = True
                Return
            End If


            ProgressBar.Value = 15
            dscount = getAnzDatensatz(comport)
            RichTextBox.AppendText(dscount.ToString & " Datensätze gefunden." & vbCrLf)
            ' With zero records the dialog stops here, so GetData and the export are never
            ' started.
            If dscount = 0 Then
                RichTextBox.AppendText("- Ende -" & vbCrLf)
                ProgressBar.Style = ProgressBarStyle.Continuous
                ProgressBar.Value = 100
                Button_Exit.Visible = True
                Return
            End If
            ProgressBar.Value = 20
            RichTextBox.AppendText("Bitte warten während Daten aus dem Gerät gelesen werden ..." & vbCrLf)

            ' The check is a case-sensitive substring match, so any export type text containing
            ' "Excel" selects the workbook and everything else selects the text file.
            If Form1.exporttyp.Contains("Excel") = True Then
                Export_2_Excel(Form1.filename)
            Else
                Export_2_ASCII(Form1.filename)
            End If

            RichTextBox.AppendText("- Fertig - " & vbCrLf)
            ProgressBar.Value = 100
            Button_Exit.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Builds one table of eight string columns and reads records one at a time; each record buffer
    ''' holds ASCII characters at fixed offsets, which are decoded into the columns. A valid record
    ''' is added to the table and then deleted on the device. Any exception shows a message and
    ''' returns the rows collected so far.
    ''' </summary>
    Private Function GetData() As DataSet
        Dim ret As New DataSet

        Dim ok As Boolean = True
        Try
            ' Add a new table to the DataSet.
            Dim table As DataTable
            table = ret.Tables.Add()
            ' Access the table's Columns collection.
            Dim columns As DataColumnCollection = table.Columns
            ' Add new columns of type String.
            columns.Add("Datensatznummer", GetType(String))
            columns.Add("Scannernummer", GetType(String))
            columns.Add("Pruefnorm", GetType(String))
            columns.Add("Schutzklasse", GetType(String))
            columns.Add("MW R-PE [Ohm]", GetType(String))
            columns.Add("MW R-ISO [MOhm]", GetType(String))
            columns.Add("MW I-ABL [mA]", GetType(String))
            columns.Add("MW I-ERS [mA]", GetType(String))


            dscount = getAnzDatensatz(comport)

            ' Example: with 10 records the step is 7.5, so starting from 20 the bar reaches 95
            ' after the last record.
            Dim progressstep As Decimal = (75 / dscount)
            Dim progress As Decimal = ProgressBar.Value

            Dim teiler As Decimal
            Dim _value As String

            Dim row As DataRow
            While Not dscount = 0
                row = table.NewRow()
                ok = True
                progress = progress + progressstep
                ' Convert.ToInt32 rounds halves to even, so 27.5 becomes 28 and 42.5 becomes 42.
                ProgressBar.Value = Convert.ToInt32(progress)
                dscount -= 1
                Dim buffer As Byte() = getnextDatensatz(comport)
                ' ASCII Code in HEX übersetzen.
                _value = Chr(buffer(41)) & Chr(buffer(42)) & Chr(buffer(43))
                ' Example: the characters "0", "1", "A" form "01A", which parses as hexadecimal
                ' 26.
                row("Datensatznummer") = Convert.ToInt32(_value, 16).ToString
                _value = ""
                ' Bytes 2 through 17 are copied character by character, giving a 16-character
                ' scanner number.
                For i As Integer = 2 To 17
                    _value = _value & Chr(buffer(i))
                Next
                row("Scannernummer") = _value
                _value = ""

                ' Any unrecognised code sets ok to False, so this record is neither added
                ' nor deleted.
                Select Case buffer(18)
                    Case Asc("0")
                        _value = "DIN VDE 0701-0702"
                    ' The codes 1 and 9, 3 and B, and 5 and D each produce the same standard text.
                    Case Asc("1")
                        _value = "DIN EN 62353 Typ B"
                    Case Asc("3")
                        _value = "DIN EN 62353 Typ BF"
                    Case Asc("5")
                        _value = "DIN EN 62353 Typ CF"
                    Case Asc("9")
                        _value = "DIN EN 62353 Typ B"
                    Case Asc("B")
                        _value = "DIN EN 62353 Typ BF"
                    Case Asc("D")
                        _value = "DIN EN 62353 Typ CF"
                    Case Else
                        _value = "DIN VDE unknown"
                        ok = False
                End Select
                row("Pruefnorm") = _value

                ' Protection-class codes "0", "1" and "2" map to SK I, SK II and SK III.
                Select Case buffer(19)
                    Case Asc("0")
                        _value = "SK I"
                    Case Asc("1")
                        _value = "SK II"
                    Case Asc("2")
                        _value = "SK III"
                    Case Else
                        _value = "SK unknown"
                        ok = False
                End Select
                row("Schutzklasse") = _value

                _value = Chr(buffer(21)) & Chr(buffer(22)) & Chr(buffer(23)) & Chr(buffer(24))
                ' Four hex digits divided by 1000; for example "03E8" is 1000 and is stored as
                ' "1". The Double result is formatted with the current culture's decimal
                ' separator.
                row("MW R-PE [Ohm]") = (Convert.ToInt32(_value, 16) / 1000).ToString

                ' The range code at offset 25 selects the divisor for the insulation value; for
                ' example "7" with "1388" (5000) gives 50.
                Select Case buffer(25)
                    Case Asc("6")
                        teiler = 1000D
                    Case Asc("7")
                        teiler = 100D
                    Case Asc("8")
                        teiler = 10D
                    Case Else
                        ok = False
                        teiler = 1D
                End Select

                _value = Chr(buffer(26)) & Chr(buffer(27)) & Chr(buffer(28)) & Chr(buffer(29))
                row("MW R-ISO [MOhm]") = (Convert.ToInt32(_value, 16) / teiler).ToString

                ' The range code at offset 35 selects the divisor for the leakage value; for
                ' example "A" with "0064" (100) gives 1.
                Select Case buffer(35)
                        ' x10^0
                    Case Asc("0")
                        teiler = 1D
                        ' x10^3
                    Case Asc("9")
                        teiler = 1000D
                        ' x10^2
                    Case Asc("A")
                        teiler = 100D
                    Case Else
                        ok = False
                        teiler = 1D
                End Select

                _value = Chr(buffer(36)) & Chr(buffer(37)) & Chr(buffer(38)) & Chr(buffer(39))
                row("MW I-ABL [mA]") = (Convert.ToInt32(_value, 16) / teiler).ToString

                Select Case buffer(30)
                    ' "B" leaves teiler as set by the I-ABL range, so that divisor is reused here.
                    Case Asc("B")
                    Case Asc("9")
                        teiler = 1000D
                    Case Asc("C")
                        teiler = 100D
                    Case Asc("0")
                        teiler = 1D
                    Case Else
                        ok = False
                        teiler = 1D
                End Select

                ' Because code "B" depends on the divisor chosen for I-ABL above, that block must
                ' run before this one.
                _value = Chr(buffer(31)) & Chr(buffer(32)) & Chr(buffer(33)) & Chr(buffer(34))
                row("MW I-ERS [mA]") = (Convert.ToInt32(_value, 16) / teiler).ToString

                ' A row is added only when every code matched, and the record is deleted on the
                ' device only after its row is in the table.
                If ok = True Then
                    table.Rows.Add(row)
                    dellastDatensatz(comport)
                End If
            End While

        Catch ex As Exception
            ' The exception ends the loop, and the caller still exports whatever rows were added
            ' before it.
            MessageBox.Show(ex.Message, "Fehler", MessageBoxButtons.OK)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Overwrites the file (append is False) with a header line and one line per row. Every field,
    ''' the last one included, is followed by the separator text from Form1, so each line ends with
    ''' a separator.
    ''' </summary>
    Private Sub Export_2_ASCII(ByVal fullPath As String)
        Dim ds As DataSet = GetData()
        Dim file As System.IO.StreamWriter = Nothing

        Try
            file = New System.IO.StreamWriter(fullPath, False)

            ' Write column headings 
            For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                file.Write(ds.Tables(0).Columns(i).ColumnName & Form1.TextBox_seperator.Text)
            Next
            file.WriteLine()

            ' Write row Data
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    file.Write(ds.Tables(0).Rows(i).ItemArray(j) + Form1.TextBox_seperator.Text)
                Next
                file.WriteLine()
            Next

            ' Closing flushes the buffered text to disk; the Catch block closes the writer as well
            ' when writing fails.
            file.Close()

        Catch ex As Exception
            If file IsNot Nothing Then file.Close()
            MsgBox("ASCII Export: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Starts Excel through late-bound COM, writes the column names in bold into row 1 and the data
    ''' from row 2 downward, filling column by column, then saves to the given path and quits Excel.
    ''' </summary>
    Private Sub Export_2_Excel(ByVal fullPath As String)
        Dim ds As DataSet = GetData()

        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = Nothing

        ' Start Excel and get Application object
        Try
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet

            'Start a new workbook in Excel.
            oExcel = CreateObject("Excel.Application")

            'Check if Excel object was created
            If oExcel Is Nothing Then
                MsgBox("Excel nicht installiert.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            'Define range objects for later use
            Dim range1 As Microsoft.Office.Interop.Excel.Range
            Dim range2 As Microsoft.Office.Interop.Excel.Range

            With oExcel
                .SheetsInNewWorkbook = 1
                oBook = .Workbooks.Add
                oSheet = oBook.Worksheets(1)
            End With

            ' Write Column Name row
            With oSheet
                For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    ' Excel cells are 1-based, so table column i goes to sheet column i + 1, and
                    ' data row j goes to sheet row j + 2, below the header.
                    range1 = (.Cells(1, i + 1))
                    range1.Value = ds.Tables(0).Columns(i).ColumnName
                    range1.EntireRow.Font.Bold = True
                Next

                For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        range2 = (.Cells(j + 2, i + 1))
                        range2.Value = ds.Tables(0).Rows(j).ItemArray(i)
                    Next
                Next


            End With

            oBook.SaveAs(fullPath)

            ' Save and Close Workbook
            With oBook
                ' Setting Saved to True after SaveAs keeps Close from prompting to save again.
                .Saved = True
                .Close()
            End With

            ' Quit Excel Session
            With oExcel
                .Quit()
            End With

        Catch ex As Exception
            ' After an error too, for example a locked target file, the workbook is closed and Excel quits.
            If oBook IsNot Nothing Then oBook.Saved = True : oBook.Close()
            If oExcel IsNot Nothing Then oExcel.Quit()
            ' The same message is shown for every exception caught here, whatever its cause.
            MsgBox("Microsoft Excel ist nicht installiert!")
        End Try

    End Sub

End Class
