' Exports the records behind the main form's test grid to an Excel workbook or to a separated text
' file. Each export button asks for a target path through the shared SaveFileDialog and, if one
' was chosen, calls its export method. That method first calls GetData, which builds a one-table
' DataSet of string columns by walking the test grid. For each test row, GetData looks up the
' linked device, customer, tester and test instrument by ID in Form_main's binding sources and
' reads the matching grid rows. Both exports write a header line of column names, then one line
' per DataSet row, and report success or the error text in a message box.
Imports System.Data
Imports Microsoft.Office.Interop
Imports System.IO

Public Class ExportDialog

#Region "Form Event Handlers"

    ''' <summary>
    ''' OK only closes the dialog; exporting happens only through the two export buttons.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Close()
    End Sub


    'Export To Excel
    Private Sub Button_exp2Excel_Click(sender As Object, e As EventArgs) Handles Button_exp2Excel.Click
        Dim path As String

        ' Filter and FileName are set on every click because one SaveFileDialog serves both
        ' exports; clearing FileName makes a cancelled dialog leave an empty path.
        SaveFileDialog.Filter = "Excel Dateien|*.xlsx"
        SaveFileDialog.FileName = ""
        SaveFileDialog.ShowDialog()
        path = SaveFileDialog.FileName

        ' An empty path means the dialog was cancelled or no name was given, so nothing is
        ' exported.
        If path <> "" Then
            Export_2_Excel(path)
        End If
    End Sub

    'Export To Text
    Private Sub Button_exp2ascii_Click(sender As Object, e As EventArgs) Handles Button_exp2ascii.Click
        Dim path As String

        SaveFileDialog.Filter = "Text Dateien|*.txt"
        SaveFileDialog.FileName = ""
        SaveFileDialog.ShowDialog()
        path = SaveFileDialog.FileName

        ' As with Excel, a cancelled dialog leaves FileName empty and the text export is skipped.
        If path <> "" Then
            Export_2_ASCII(path)
        End If
    End Sub
#End Region

#Region "Export Methods"

    'Export to Excel
    Private Sub Export_2_Excel(fullPath As String)
        ' GetData has already shown its own error when it returns Nothing, so the export just
        ' stops here.
        Dim dSet = GetData()
        If dSet Is Nothing Then Return
        Dim i, j As Integer

        ' The progress bar is only shown and hidden around the export; its value is not changed
        ' here.
        ProgressBar_Export.Visible = True
        Dim excelApp As Excel.Application = Nothing
        Dim xlWorkBook As Excel.Workbook = Nothing

        Try
            ' Excel is started late-bound through COM; if no instance can be created, the
            ' exception is reported by the Catch block below.
            excelApp = CreateObject("Excel.Application", "")
            If excelApp Is Nothing Then
                MsgBox("Excel nicht installiert.", MsgBoxStyle.Critical)
                Return
            End If
            'Ok, good to go...

            With excelApp
                ' A new workbook then starts with a single sheet, which Worksheets(1) below picks
                ' up.
                .SheetsInNewWorkbook = 1
            End With
            ' Passing Type.Missing lets Excel create the workbook from its default template.
            xlWorkBook = excelApp.Workbooks.Add(Type.Missing)

            Dim xlWorkSheet As Excel.Worksheet
            xlWorkSheet = xlWorkBook.Worksheets(1)

            'Write first line
            With xlWorkSheet
                Dim cell As Excel.Range
                ' Row 1 holds the column names; Excel cells are 1-based, so DataSet column j goes
                ' to sheet column j + 1, and the whole row is made bold.
                For j = 0 To dSet.Tables(0).Columns.Count - 1
                    cell = .Cells(1, j + 1)
                    cell.Value = dSet.Tables(0).Columns(j).ColumnName
                    cell.EntireRow.Font.Bold = True
                Next
            End With

            'Write rest of lines
            With xlWorkSheet
                Dim cell As Excel.Range
                ' Data starts in row 2 below the header, so DataSet row i, column j goes to cell
                ' (i + 2, j + 1); the first row's "Prüfling ID" lands in A2. Cells are filled one
                ' COM call at a time, column by column.
                For j = 0 To dSet.Tables(0).Columns.Count - 1
                    For i = 0 To dSet.Tables(0).Rows.Count - 1
                        cell = .Cells(i + 2, j + 1)
                        cell.Value = dSet.Tables(0).Rows(i).ItemArray(j)
                    Next
                Next
            End With

            'Close workbook
            xlWorkBook.SaveAs(fullPath)
            ' After SaveAs the workbook is marked as saved, so Close does not ask whether to save
            ' changes.
            xlWorkBook.Saved = True
            xlWorkBook.Close()
            ' Quit ends the Excel instance created for this export.
            excelApp.Quit()

            ProgressBar_Export.Visible = False
            MsgBox("Excel Export Ok.")
        Catch ex As Exception
            ' After an error too, for example a locked target file, the workbook is closed and Excel quits.
            If xlWorkBook IsNot Nothing Then xlWorkBook.Saved = True : xlWorkBook.Close()
            If excelApp IsNot Nothing Then excelApp.Quit()
            ' The progress bar is hidden on the error path too, before the message is shown.
            ProgressBar_Export.Visible = False
            MsgBox("Excel Export: " & ex.Message)
        End Try
    End Sub ' Export_2_Excel

    'Export to ASCII
    Private Sub Export_2_ASCII(fullPath As String)
        ' Same early stop as the Excel export when GetData fails.
        Dim dSet = GetData()
        If dSet Is Nothing Then Return
        Dim i, j As Integer
        Dim sw As StreamWriter = Nothing

        ProgressBar_Export.Visible = True

        Try
            ' Passing False for append means an existing file at the path is overwritten.
            sw = New StreamWriter(fullPath, False)

            For j = 0 To dSet.Tables(0).Columns.Count - 1
                ' Every name is followed by the separator, so the header line also ends with one;
                ' with separator ";" and columns A and B, the line is "A;B;".
                sw.Write(dSet.Tables(0).Columns(j).ColumnName + TextBox_seperator.Text)
            Next
            sw.WriteLine()

            For i = 0 To dSet.Tables(0).Rows.Count - 1
                For j = 0 To dSet.Tables(0).Columns.Count - 1
                    ' Data rows use the same layout as the header: each field is followed by the
                    ' separator, and each DataSet row becomes one line.
                    sw.Write(dSet.Tables(0).Rows(i).ItemArray(j) + TextBox_seperator.Text)
                Next
                sw.WriteLine()
            Next
            ' Close flushes the buffered text to the file, so it runs before the success message.
            sw.Close()

            ProgressBar_Export.Visible = False
            MsgBox("ASCII Export Ok.")
        Catch ex As Exception
            ' On error the writer is closed to release the file; lines written before the error
            ' stay in it.
            If sw IsNot Nothing Then sw.Close()
            ProgressBar_Export.Visible = False
            MsgBox("ASCII Export: " + ex.Message)
        End Try
    End Sub ' Export_2_ASCII ende

    'Get Data
    Private Function GetData() As DataSet
        ' The returned DataSet holds one table, and both export methods read only Tables(0). If an
        ' error occurs, Nothing is returned and nothing is exported.
        Dim dataSet As New DataSet
        Try
            ' Tables.Add without a name creates and adds a table with a default name; the exports
            ' reach it only as Tables(0).
            Dim table As DataTable = dataSet.Tables.Add
            Dim tableColumn As DataColumnCollection = table.Columns
            ' The IDs are Integer, so each grid cell value is converted on assignment; a value
            ' that cannot be converted throws and ends in the Catch block.
            Dim pruefung_id, pruefling_id, kunden_id, pruefer_id, pruefgeraet_id As Integer
            Dim norm As String

            ' The current position is saved and restored at the end because MoveFirst changes it;
            ' on an error the Catch returns before the restore.
            Dim currentIndex As Integer = Form_main.PrüfungBindingSource.Position
            ' Every export also clears the overview grid and resets SeriendruckAnzahl and its
            ' label on the main form.
            Form_main.Prüfung_ÜbersichtDataGridView.Rows.Clear()
            Form_main.SeriendruckAnzahl = 0
            Form_main.SeriendruckAnzahlLabel.Text = Form_main.SeriendruckAnzahl.ToString

            Form_main.PrüfungBindingSource.MoveFirst()
            'Spalten hinzufügen
            tableColumn.Add("Prüfling ID", GetType(String))
            tableColumn.Add("Scannernummer", GetType(String))
            tableColumn.Add("Bezeichnung", GetType(String))
            tableColumn.Add("Hersteller", GetType(String))
            tableColumn.Add("Schutzklasse", GetType(String))
            tableColumn.Add("Leistung", GetType(String))
            tableColumn.Add("Seriennummer", GetType(String))
            tableColumn.Add("Prüfinterval", GetType(String))
            tableColumn.Add("Standort", GetType(String))
            tableColumn.Add("Bemerkung", GetType(String))
            tableColumn.Add("Kunde ID", GetType(String))
            tableColumn.Add("Kundenummer", GetType(String))
            tableColumn.Add("Kundenname", GetType(String))
            tableColumn.Add("Strasse", GetType(String))
            tableColumn.Add("PLZ", GetType(String))
            tableColumn.Add("Ort", GetType(String))
            tableColumn.Add("Telefon", GetType(String))
            tableColumn.Add("Fax", GetType(String))
            tableColumn.Add("Kontaktperson", GetType(String))
            tableColumn.Add("Info", GetType(String))
            tableColumn.Add("Prüfer ID", GetType(String))
            tableColumn.Add("Prüfer Name", GetType(String))
            tableColumn.Add("Prüfer Bemerkung", GetType(String))
            tableColumn.Add("Prüfgerät ID", GetType(String))
            tableColumn.Add("Prüfgerät Bezeichnung", GetType(String))
            tableColumn.Add("Typ", GetType(String))
            tableColumn.Add("SV-Version", GetType(String))
            tableColumn.Add("Kalibrierdatum", GetType(String))
            tableColumn.Add("Prüfgerät Seriennummer", GetType(String))
            tableColumn.Add("Prüfung ID", GetType(String))
            tableColumn.Add("Prüfdatum", GetType(String))
            tableColumn.Add("Prüfnorm", GetType(String))
            tableColumn.Add("MW I-ABL [mA]", GetType(String))
            tableColumn.Add("MW R-PE [Ohm]", GetType(String))
            tableColumn.Add("MW I-ERS [mA]", GetType(String))
            tableColumn.Add("MW R-ISO [MOhm]", GetType(String))
            tableColumn.Add("GW I-ABL [mA]", GetType(String))
            tableColumn.Add("GW R-ISO [MOhm]", GetType(String))
            tableColumn.Add("GW R-PE [Ohm]", GetType(String))
            tableColumn.Add("GW I-ERS [mA]", GetType(String))
            tableColumn.Add("Prüfnummer", GetType(String))
            tableColumn.Add("Prüfung Bemerkung", GetType(String))
            tableColumn.Add("Sichtprüfung", GetType(String))
            tableColumn.Add("Funktionsprüfung", GetType(String))
            tableColumn.Add("Ergebnis", GetType(String))

            'Verarbeiten der Daten
            If Form_main.PrüfungBindingSource.Count > 0 Then
                ' The loop count comes from the binding source, but the values come from row i of
                ' PrüfungDataGridView, so the grid rows must be in the binding source's order.
                For i As Integer = 0 To Form_main.PrüfungBindingSource.Count - 1
                    Dim newRowAdded As DataRow = table.NewRow
                    Dim pos As Int32
                    ' Cells 0 to 3 of a test row hold the test, device, tester and instrument IDs
                    ' that drive the lookups below.
                    pruefung_id = Form_main.PrüfungDataGridView.Rows(i).Cells(0).Value
                    pruefling_id = Form_main.PrüfungDataGridView.Rows(i).Cells(1).Value
                    pruefer_id = Form_main.PrüfungDataGridView.Rows(i).Cells(2).Value
                    pruefgeraet_id = Form_main.PrüfungDataGridView.Rows(i).Cells(3).Value
                    norm = Form_main.PrüfungDataGridView.Rows(i).Cells(5).Value

                    'Prüfling hinzufügen
                    kunden_id = 0
                    ' Find returns the list index of the first item with that ID, or -1, and the
                    ' index is reused as a row number in DataGridView_prüfling.
                    pos = Form_main.PrüflingBindingSource.Find("ID", pruefling_id)
                    ' Table with test.dgv
                    newRowAdded("Prüfling ID") = pruefling_id.ToString

                    ' If the device is not found, its columns stay empty and kunden_id stays 0,
                    ' and the customer lookup then searches for ID 0.
                    If pos > -1 Then
                        newRowAdded("Scannernummer") = Form_main.DataGridView_prüfling.Rows(pos).Cells(1).Value.ToString
                        newRowAdded("Bezeichnung") = Form_main.DataGridView_prüfling.Rows(pos).Cells(2).Value.ToString
                        newRowAdded("Hersteller") = Form_main.DataGridView_prüfling.Rows(pos).Cells(3).Value.ToString
                        newRowAdded("Schutzklasse") = Form_main.DataGridView_prüfling.Rows(pos).Cells(4).Value.ToString
                        newRowAdded("Leistung") = Form_main.DataGridView_prüfling.Rows(pos).Cells(5).Value.ToString
                        newRowAdded("Seriennummer") = Form_main.DataGridView_prüfling.Rows(pos).Cells(6).Value.ToString
                        newRowAdded("Prüfinterval") = Form_main.DataGridView_prüfling.Rows(pos).Cells(7).Value.ToString
                        ' Cell 8 of the device grid is not exported, so Standort comes from cell
                        ' 9.
                        newRowAdded("Standort") = Form_main.DataGridView_prüfling.Rows(pos).Cells(9).Value.ToString
                        newRowAdded("Bemerkung") = Form_main.DataGridView_prüfling.Rows(pos).Cells(10).Value.ToString
                        ' Cell 11 of the device row gives the customer ID, which links the test to
                        ' its customer.
                        kunden_id = Form_main.DataGridView_prüfling.Rows(pos).Cells(11).Value
                    End If
                    ' Table with tester_order.dgv
                    newRowAdded("Kunde ID") = kunden_id
                    'Kunde hinzufügen
                    pos = Form_main.KundeBindingSource.Find("ID", kunden_id)
                    ' Customer fields are filled only when the ID is found; otherwise those
                    ' columns stay empty while "Kunde ID" still holds the ID.
                    If pos > -1 Then
                        newRowAdded("Kundenummer") = Form_main.DataGridView_kunde.Rows(pos).Cells(1).Value.ToString
                        newRowAdded("Kundenname") = Form_main.DataGridView_kunde.Rows(pos).Cells(2).Value.ToString
                        newRowAdded("Strasse") = Form_main.DataGridView_kunde.Rows(pos).Cells(3).Value.ToString
                        newRowAdded("PLZ") = Form_main.DataGridView_kunde.Rows(pos).Cells(4).Value.ToString
                        newRowAdded("Ort") = Form_main.DataGridView_kunde.Rows(pos).Cells(5).Value.ToString
                        newRowAdded("Telefon") = Form_main.DataGridView_kunde.Rows(pos).Cells(6).Value.ToString
                        newRowAdded("Fax") = Form_main.DataGridView_kunde.Rows(pos).Cells(7).Value.ToString
                        newRowAdded("Kontaktperson") = Form_main.DataGridView_kunde.Rows(pos).Cells(8).Value.ToString
                        newRowAdded("Info") = Form_main.DataGridView_kunde.Rows(pos).Cells(9).Value.ToString
                    End If
                    ' The ID columns are String columns, so an Integer such as 7 is stored as "7".
                    newRowAdded("Prüfer ID") = pruefer_id
                    'Prüfer hinzufügen
                    pos = Form_main.PrüferBindingSource.Find("ID", pruefer_id)
                    If pos > -1 Then
                        ' The tester grid is read from cell 0 onward, while the other lookups
                        ' start at cell 1.
                        newRowAdded("Prüfer Name") = Form_main.DataGridView_prüfer.Rows(pos).Cells(0).Value.ToString
                        newRowAdded("Prüfer Bemerkung") = Form_main.DataGridView_prüfer.Rows(pos).Cells(1).Value.ToString
                    End If
                    newRowAdded("Prüfgerät ID") = pruefgeraet_id
                    'Prüfgerät hinzufügen
                    pos = Form_main.PrüfgerätBindingSource.Find("ID", pruefgeraet_id)
                    ' Instrument fields come from cells 1 to 5 of the row found for the instrument
                    ' ID.
                    If pos > -1 Then
                        newRowAdded("Prüfgerät Bezeichnung") = Form_main.DataGridView_prüfgerät.Rows(pos).Cells(1).Value.ToString
                        newRowAdded("Typ") = Form_main.DataGridView_prüfgerät.Rows(pos).Cells(2).Value.ToString
                        newRowAdded("SV-Version") = Form_main.DataGridView_prüfgerät.Rows(pos).Cells(3).Value.ToString
                        newRowAdded("Kalibrierdatum") = Form_main.DataGridView_prüfgerät.Rows(pos).Cells(4).Value.ToString
                        newRowAdded("Prüfgerät Seriennummer") = Form_main.DataGridView_prüfgerät.Rows(pos).Cells(5).Value.ToString
                    End If
                    newRowAdded("Prüfung ID") = pruefung_id
                    'Prüfung hinzufügen
                    pos = Form_main.PrüfungBindingSource.Find("ID", pruefung_id)
                    ' The test is looked up again by its own ID; with unique IDs, pos reads the
                    ' same grid row as i.
                    If pos > -1 Then
                        newRowAdded("Prüfdatum") = Form_main.PrüfungDataGridView.Rows(pos).Cells(4).Value.ToString
                        newRowAdded("Prüfnorm") = Form_main.PrüfungDataGridView.Rows(pos).Cells(5).Value.ToString
                        newRowAdded("MW I-ABL [mA]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(6).Value.ToString
                        newRowAdded("MW R-PE [Ohm]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(7).Value.ToString
                        newRowAdded("MW I-ERS [mA]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(8).Value.ToString
                        newRowAdded("MW R-ISO [MOhm]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(9).Value.ToString
                        ' Cells 10 to 12 go to columns near the end of the table, because
                        ' placement follows the column list, not the order of assignment.
                        newRowAdded("Sichtprüfung") = Form_main.PrüfungDataGridView.Rows(pos).Cells(10).Value.ToString
                        newRowAdded("Funktionsprüfung") = Form_main.PrüfungDataGridView.Rows(pos).Cells(11).Value.ToString
                        newRowAdded("Ergebnis") = Form_main.PrüfungDataGridView.Rows(pos).Cells(12).Value.ToString
                        newRowAdded("GW I-ABL [mA]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(13).Value.ToString
                        newRowAdded("GW R-ISO [MOhm]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(14).Value.ToString
                        newRowAdded("GW R-PE [Ohm]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(15).Value.ToString
                        newRowAdded("GW I-ERS [mA]") = Form_main.PrüfungDataGridView.Rows(pos).Cells(16).Value.ToString
                        newRowAdded("Prüfnummer") = Form_main.PrüfungDataGridView.Rows(pos).Cells(17).Value.ToString
                        newRowAdded("Prüfung Bemerkung") = Form_main.PrüfungDataGridView.Rows(pos).Cells(18).Value.ToString
                    End If
                    ' Alles hinzufügen
                    table.Rows.Add(newRowAdded)
                Next ' Alle Prüfaufträge
            End If
            ' Restoring the saved position puts the main form's current test back where the user
            ' left it.
            Form_main.PrüfungBindingSource.Position = currentIndex
        Catch ex As Exception
            ' The error is shown in a message box, and no partly filled DataSet goes to the export.
            MessageBox.Show(ex.Message, "Fehler")
            ' Returning Nothing makes both export methods stop without writing anything.
            Return Nothing
        End Try
        ' On success the DataSet holds one row per test in binding-source order.
        Return dataSet
    End Function

#End Region

End Class
