'import Excel from VDE-Tester


Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
''' <summary>
''' Lets the user pick an .xlsx file, reads its first worksheet through Excel interop and appends
''' each data row to a table stored with BinaryFormatter in "openDS.tvt" in the working directory.
''' When that file already exists, its deserialized table replaces the empty one built here, so each
''' import adds to earlier ones. After saving, the dialog closes, switches tabs on Form_main and
''' opens DatenholenDialog modally. Exceptions inside the import are reported in a message box.
''' </summary>
Public Class ImportDialog
    Private Sub Button_Schliessen_Click(sender As System.Object, e As System.EventArgs) Handles Button_Schliessen.Click
        Me.Close()
    End Sub

    Private Sub Button_Import_Click(sender As System.Object, e As System.EventArgs) Handles Button_Import.Click
        Dim filePath As String = ""
        OpenFileDialog.Filter = "Excel Dateien|*.xlsx"
        OpenFileDialog.ShowDialog()
        filePath = OpenFileDialog.FileName

        ' Only an empty FileName stops here; the dialog's result is not checked.
        If filePath = "" Then
            Return
        End If
        Import(filePath)
    End Sub


    Private Sub Import(ByVal fullPath As String)
        ' This one formatter, with OpenDSBinder as its binder, both reads and writes openDS.tvt.
        Dim objBinaryFormatter As New BinaryFormatter() With {.Binder = New OpenDSBinder()}
        Dim fs As FileStream
        Label_bittewarten.Visible = True
        Dim table = New DataTable
        table.Clear()
        table.Columns.Clear()
        table.Columns.Add(New DataColumn("DSNr"))

        table.Columns.Add(New DataColumn("Scanner"))
        table.Columns.Add(New DataColumn("SK"))
        table.Columns.Add(New DataColumn("Norm"))
        table.Columns.Add(New DataColumn("RPE"))
        table.Columns.Add(New DataColumn("IABL"))
        table.Columns.Add(New DataColumn("IERS"))
        table.Columns.Add(New DataColumn("RISO"))
        Try

            Dim Scanner As String
            Dim Norm As String
            Dim SK As String
            Dim RPE As String
            Dim RISO As String
            Dim IABL As String
            Dim IERS As String


            'Exists TestDS?
            If System.IO.File.Exists("openDS.tvt") = True Then
                fs = New FileStream("openDS.tvt", FileMode.Open, FileAccess.Read)
                ' The stored table replaces the one built above, so its column layout and existing
                ' rows are kept and new rows are appended after them.
                table = objBinaryFormatter.Deserialize(fs)
                fs.Close()
            End If

            Dim app As Microsoft.Office.Interop.Excel.Application
            Dim workbook As Microsoft.Office.Interop.Excel.Workbook
            Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet

            app = New Microsoft.Office.Interop.Excel.Application
            workbook = app.Workbooks.Open(fullPath)

            worksheet = app.ActiveWorkbook.Sheets(1)
            ' validate format
            If worksheet.Range("A1").Value <> "Datensatznummer" Then
                workbook.Close()
                app.Quit()
                Label_bittewarten.Visible = False
                MsgBox("Falsches Format", MsgBoxStyle.Critical)
                Return
            End If

            Dim row As Long
            ' Row 1 holds the headers. A sheet with only a header row runs no iterations, and the
            ' unchanged table is saved again.
            For row = 2 To worksheet.UsedRange.Rows.Count

                Dim newRow As DataRow
                newRow = table.NewRow()

                Dim DSNr = CType(worksheet.Cells(row, 1).Value, String)
                Scanner = CType(worksheet.Cells(row, 2).Value, String)
                Norm = CType(worksheet.Cells(row, 3).Value, String)
                SK = CType(worksheet.Cells(row, 4).Value, String)
                RPE = CType(worksheet.Cells(row, 5).Value, String)
                RISO = CType(worksheet.Cells(row, 6).Value, String)
                IABL = CType(worksheet.Cells(row, 7).Value, String)
                IERS = CType(worksheet.Cells(row, 8).Value, String)

                ' Values are reordered to match the table, for example sheet column 4 (SK) becomes
                ' table column 3 and sheet column 6 (RISO) becomes the last column.
                table.Rows.Add(DSNr, Scanner, SK, Norm, RPE, IABL, IERS, RISO)

            Next


            ' FileMode.Create overwrites the file with the whole combined table.
            fs = New FileStream("openDS.tvt", FileMode.Create)
            objBinaryFormatter.Serialize(fs, table)
            fs.Close()

            workbook.Close()
            app.Quit()


            Label_bittewarten.Visible = False

            Me.Close()
            MsgBox("Excel Import Ok. Daten müssen nun eingepflegt werden.", vbOKOnly)
            Form_main.TabControl2.SelectedTab = Form_main.TabPage_prüfung
            Form_main.TabControl3.SelectedTab = Form_main.TabPage_aktprüfung
            DatenholenDialog.ShowDialog()

        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            Label_bittewarten.Visible = False
            MsgBox("Excel Import Error : " & ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

End Class
