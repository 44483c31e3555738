Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports ClosedXML.Excel
Imports WindowsApplication1
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>Export aller Prüfungen nach Excel und Text, Import einer Excel-Datei von Programm 2 in die offenen Datensätze.</summary>
Public Class ExcelTests

    ''' <summary>Beantwortet den Dateidialog mit dem Pfad und OK, ein anderes Fenster mit sonst, Meldungen mit OK.</summary>
    Private Shared Function Datei(ByVal dialog As FileDialog, ByVal pfad As String, Optional ByVal sonst As Action(Of Form) = Nothing) As Action(Of Form)
        ' Windows are told apart by their runtime type name. For a file dialog, the path is set on
        ' the passed FileDialog before OK, so the caller reads it from FileName. With no sonst,
        ' every other window is also answered OK.
        Return Sub(f As Form)
                   If f.GetType().Name = "DialogForm" Then
                       dialog.FileName = pfad
                       f.DialogResult = DialogResult.OK
                   ElseIf f.GetType().Name = "MessageBoxForm" OrElse sonst Is Nothing Then
                       f.DialogResult = DialogResult.OK
                   Else
                       sonst(f)
                   End If
               End Sub
    End Function

    <Fact>
    Public Sub Export_aller_Prüfungen_nach_Excel_und_Text()
        ' A GUID keeps the file names unique. The text file shares the base name with the
        ' workbook.
        Dim xlsx As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        Dim txt As String = Path.ChangeExtension(xlsx, ".txt")
        Using db As New Datenbank()
            DatenbankTests.Beispieldaten(db)
            ' Prüfling 7 and Prüfung 8 have no measurements and belong to Kunde 2, so the export
            ' has two data lines plus the header.
            db.Wert("INSERT INTO Prüfling (Scannernummer, Bezeichnung, Schutzklasse, ID, KundenID) VALUES ('SCAN-7', 'Bohrmaschine', 'SK II', 7, 2)")
            db.Wert("INSERT INTO Prüfung (ID, Prüfdatum, Prüfer_ID, Prüfling_ID, Prüfgerät_ID, Prüfnorm, SK) VALUES (8, '2026-12-02 00:00:00.000', 3, 7, 4, 'DIN EN 62353 Typ B', 'SK II')")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             ' zweite Prüfung aktuell, beide in der Übersicht markiert
                             f.TabControl2.SelectedTab = f.TabPage_prüfung
                             f.TabControl3.SelectedTab = f.TabPage_übersicht
                             f.PrüfungÜbersichtFilterBtn.PerformClick()
                             f.ToolStripButton_allemarkieren.PerformClick()
                             Assert.Equal("2", f.SeriendruckAnzahlLabel.Text)
                             ' Position 1 makes the second Prüfung current. It is checked again
                             ' after the export.
                             f.PrüfungBindingSource.Position = 1
                             f.ToolStripMenuItem_export.PerformClick()
                             Dim d As ExportDialog = WindowsApplication1.My.MyProject.Forms.ExportDialog
                             Using meldungen As New Antworten(, Datei(d.SaveFileDialog, xlsx))
                                 d.Button_exp2Excel.PerformClick()
                                 ' Each export shows two windows: the save dialog with empty text,
                                 ' then the success message. Split("|")(1) keeps only the text
                                 ' part.
                                 Assert.Equal({"", "Excel Export Ok."}, meldungen.Texte.Select(Function(t) t.Split("|"c)(1)))
                             End Using
                             ' The '#' separator makes the field boundaries easy to check below.
                             d.TextBox_seperator.Text = "#"
                             Using meldungen As New Antworten(, Datei(d.SaveFileDialog, txt))
                                 d.Button_exp2ascii.PerformClick()
                                 Assert.Equal({"", "ASCII Export Ok."}, meldungen.Texte.Select(Function(t) t.Split("|"c)(1)))
                             End Using
                             d.Close()
                             ' die Ausfuhr leert die Übersicht mit ihren Markierungen; Zähler und aktuelle Prüfung stimmen
                             Assert.Equal({"0", "0"}, {f.Prüfung_ÜbersichtDataGridView.Rows.Count.ToString, f.SeriendruckAnzahlLabel.Text})
                             Assert.Equal(1, f.PrüfungBindingSource.Position)
                             f.Close()
                         End Sub)
        End Using
        ' Three lines: the header, then one line per Prüfung, first Prüfling 5 and then Prüfling
        ' 7.
        Dim zeilen = File.ReadAllLines(txt)
        Assert.Equal(3, zeilen.Length)
        Assert.StartsWith("Prüfling ID#Scannernummer#Bezeichnung#", zeilen(0))
        Assert.EndsWith("#Sichtprüfung#Funktionsprüfung#Ergebnis#", zeilen(0))
        Assert.StartsWith("5#SCAN-5#Wasserkocher#Hersteller X#SK I#", zeilen(1))
        Assert.Contains("#2#K-100#Muster GmbH#Weg 2#54321#Kundenort#", zeilen(1))
        ' Empty values keep their separators, so columns without data show up as adjacent '#'
        ' characters.
        Assert.Contains("#3#Prüfer Eins##4#Tester A#TV460###SN-4#6#", zeilen(1))
        Assert.Contains("#DIN VDE 0701-0702#", zeilen(1))
        Assert.StartsWith("7#SCAN-7#Bohrmaschine#", zeilen(2))
        Assert.Contains("#Muster GmbH#", zeilen(2))
        ' Prüfdatum appears as text in day.month.year order with the time.
        Assert.Contains("#8#02.12.2026 00:00:00#DIN EN 62353 Typ B#", zeilen(2))
        ' Die Mappe hält dieselben Zeilen, die Kopfzeile fett.
        Using mappe As New XLWorkbook(xlsx)
            Dim blatt = mappe.Worksheet(1)
            ' Each sheet row from 1 to the last used row is rebuilt from columns 1..45 with '#'
            ' after every cell, and must equal the matching text line. So both files hold the same
            ' 45 fields per row.
            Assert.Equal(zeilen, Enumerable.Range(1, blatt.LastRowUsed().RowNumber()).Select(Function(z) String.Concat(blatt.Row(z).Cells(1, 45).Select(Function(c) c.GetString() & "#"))))
            ' The header is bold up to column 45, and data rows are not bold.
            Assert.True(blatt.Cell(1, 45).Style.Font.Bold)
            Assert.False(blatt.Cell(2, 1).Style.Font.Bold)
        End Using
        File.Delete(xlsx)
        File.Delete(txt)
    End Sub

    ''' <summary>
    ''' Eine Prüfung, deren Prüfling fehlt, hat keinen Kunden (nicht den der Zeile davor); eine Prüfung ohne Prüfling
    ''' bricht die Ausfuhr mit der Fehlermeldung ab, es wird nichts geschrieben und kein Erfolg gemeldet.
    ''' </summary>
    <Fact>
    Public Sub Export_ohne_Prüfling_ohne_fremden_Kunden_und_bei_Fehler_ohne_Datei()
        Dim txt As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        ' ausfuhr runs a full text export to txt and returns every window text recorded while it
        ' ran.
        Dim ausfuhr = Function() As String()
                          Dim texte As String() = Nothing
                          Ui.Ausführen(Sub()
                                           Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                                           f.Show()
                                           f.ToolStripMenuItem_export.PerformClick()
                                           Dim d As ExportDialog = WindowsApplication1.My.MyProject.Forms.ExportDialog
                                           d.TextBox_seperator.Text = "#"
                                           Using meldungen As New Antworten(, Datei(d.SaveFileDialog, txt))
                                               d.Button_exp2ascii.PerformClick()
                                               texte = meldungen.Texte.ToArray()
                                           End Using
                                           d.Close()
                                           f.Close()
                                       End Sub)
                          Return texte
                      End Function
        Using db As New Datenbank()
            DatenbankTests.Beispieldaten(db)
            ' Prüfung 8 refers to Prüfling 99, which does not exist.
            db.Wert("INSERT INTO Prüfung (ID, Prüfdatum, Prüfer_ID, Prüfling_ID, Prüfgerät_ID, Prüfnorm, SK) VALUES (8, '2026-12-02 00:00:00.000', 3, 99, 4, 'DIN VDE 0701-0702', 'SK I')")
            Assert.EndsWith("|ASCII Export Ok.", ausfuhr()(1))
            ' The third line starts with 99 followed by empty Prüfling and customer fields,
            ' instead of the Kunde values of Prüfung 6 on the line before.
            Assert.StartsWith("99##########0##########3#Prüfer Eins#", File.ReadAllLines(txt)(2))
            ' Deleting the file first means the later existence check shows nothing new was
            ' written.
            File.Delete(txt)
            ' Prüfling_ID NULL on Prüfung 6 has to stop the export. Two texts are expected: the
            ' save dialog and a message starting "Fehler|".
            db.Wert("UPDATE Prüfung SET Prüfling_ID = NULL WHERE ID = 6")
            Dim texte As String() = ausfuhr()
            Assert.Equal(2, texte.Length)
            Assert.StartsWith("Fehler|", texte(1))
            Assert.False(File.Exists(txt))
        End Using
    End Sub

    ''' <summary>Schreibt eine Mappe über den Excel-Stand-in, wie Dialog_Fortschritt.Export_2_Excel in Programm 2.</summary>
    Private Shared Sub Mappe(ByVal pfad As String, ByVal ParamArray zeilen As String()())
        ' Excel interop builds a workbook with one sheet. Value zeilen(i)(j) goes to row i+1,
        ' column j+1.
        Dim app As New Excel.Application With {.SheetsInNewWorkbook = 1}
        Dim buch As Excel.Workbook = app.Workbooks.Add()
        For i As Integer = 0 To zeilen.Length - 1
            For j As Integer = 0 To zeilen(i).Length - 1
                buch.Worksheets(1).Cells(i + 1, j + 1).Value = zeilen(i)(j)
            Next
        Next
        ' The first row is bold and the workbook is saved, closed and Excel quit.
        buch.Worksheets(1).Cells(1, 1).EntireRow.Font.Bold = True
        buch.SaveAs(pfad)
        buch.Close()
        app.Quit()
    End Sub

    <Fact>
    Public Sub Import_von_Programm_2_in_offene_Datensätze_und_falsches_Format()
        ' This file has the wrong header row and must be rejected. The correct file's name is
        ' derived with a ".2.xlsx" ending.
        Dim falsch As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        Dim richtig As String = Path.ChangeExtension(falsch, ".2.xlsx")
        Mappe(falsch, {"Prüfling ID", "Scannernummer"}, {"5", "SCAN-5"})
        ' Two records, 12 and 13, in the header layout the import accepts.
        Mappe(richtig, {"Datensatznummer", "Scannernummer", "Pruefnorm", "Schutzklasse", "MW R-PE [Ohm]", "MW R-ISO [MOhm]", "MW I-ABL [mA]", "MW I-ERS [mA]"},
              {"12", "0000000000004711", "DIN VDE 0701-0702", "SK I", "0,123", "50", "0,25", "0,05"},
              {"13", "0000000000004712", "DIN EN 62353 Typ BF", "SK II", "0", "20", "0,1", "0,5"})
        ' ein offener Datensatz vom Tester liegt schon vor
        Dim offen As New DataTable
        ' One open record is serialized with BinaryFormatter to openDS.tvt in the working
        ' directory. It reappears as the first row of the grid shown by DatenholenDialog.
        For Each spalte In {"DSNr", "Scanner", "SK", "Norm", "RPE", "IABL", "IERS", "RISO"}
            offen.Columns.Add(spalte)
        Next
        offen.Rows.Add("1", "INV-000000000101", "SK I", "DIN VDE 0701-0702", "0,1", "0,2", "0,3", "40")
        ' The Finally block deletes this file even if an assertion fails.
        Using s As FileStream = File.Create("openDS.tvt")
            Call New BinaryFormatter().Serialize(s, offen)
        End Using
        Dim gezeigt As String() = Nothing
        Try
            Using db As New Datenbank()
                Ui.Ausführen(Sub()
                                 Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                                 f.Show()
                                 f.ImportToolStripMenuItem_Import.PerformClick()
                                 Dim d As ImportDialog = WindowsApplication1.My.MyProject.Forms.ImportDialog
                                 ' Daten holen öffnet sich, während das Hauptfenster noch auf einer anderen Seite steht: Datensatz 12 übernehmen
                                 Dim datenholen = Sub(dh As Form)
                                                      ' The shown rows are captured as '|'-joined cell
                                                      ' values for the check at the end.
                                                      Dim g As DataGridView = CType(dh, DatenholenDialog).OpenDSDGV
                                                      gezeigt = g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
                                                      ' Row index 1 is record 12, the row to take over.
                                                      g.CurrentCell = g.Rows(1).Cells(0)
                                                      ' While taking it over, every other window is
                                                      ' answered Yes.
                                                      Using New Antworten(, Sub(m As Form) If m IsNot dh Then m.DialogResult = DialogResult.Yes)
                                                          CType(dh, DatenholenDialog).ToolStripButton_übernehmen.PerformClick()
                                                      End Using
                                                  End Sub
                                 ' A wrong header gives the file dialog text and then "Falsches
                                 ' Format", without opening DatenholenDialog.
                                 Using meldungen As New Antworten(, Datei(d.OpenFileDialog, falsch, datenholen))
                                     d.Button_Import.PerformClick()
                                     Assert.Equal({"", "Falsches Format"}, meldungen.Texte.Select(Function(t) t.Split("|"c)(1)))
                                 End Using
                                 ' der Dateidialog ist dasselbe Fenster wie eben: neue Antworten
                                 Using meldungen As New Antworten(, Datei(d.OpenFileDialog, richtig, datenholen))
                                     ' Three windows appear: the file dialog, the success message,
                                     ' then DatenholenDialog, whose text is empty.
                                     d.Button_Import.PerformClick()
                                     Assert.Equal({"", "Excel Import Ok. Daten müssen nun eingepflegt werden.", ""}, meldungen.Texte.Select(Function(t) t.Split("|"c)(1)))
                                 End Using
                                 ' The import dialog is disposed after a successful import.
                                 Assert.True(d.IsDisposed)
                                 ' Saving writes the taken-over values into Prüfung.
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 f.Close()
                                 WindowsApplication1.My.MyProject.Forms.DatenholenDialog = Nothing
                             End Sub)
                ' The SQL joins the fields with ||. R-PE "0,123" ends up as 0.123 and R-ISO "50"
                ' as 50.0, while the limits 0.3 and 1.0 are not taken from the workbook.
                Assert.Equal("DIN VDE 0701-0702|SK I|0.123|0.3|50.0|1.0", db.Wert("SELECT Prüfnorm || '|' || SK || '|' || [R-PE] || '|' || [GW_R-PE] || '|' || [R-ISO] || '|' || [GW_R-ISO] FROM Prüfung"))
            End Using
        Finally
            ' Runs even when an assertion fails, so no files remain in the temp or working
            ' directory.
            File.Delete("openDS.tvt")
            File.Delete(falsch)
            File.Delete(richtig)
        End Try
        ' Spalten des Dialogs: DSNr, Scanner, SK, Norm, R-PE, I-ABL, I-ERS, R-ISO
        Assert.Equal({"1|INV-000000000101|SK I|DIN VDE 0701-0702|0,1|0,2|0,3|40",
                      "12|0000000000004711|SK I|DIN VDE 0701-0702|0,123|0,25|0,05|50",
                      "13|0000000000004712|SK II|DIN EN 62353 Typ BF|0|0,1|0,5|20"}, gezeigt)
    End Sub
End Class
