Imports System.IO
Imports WindowsApplication1

''' <summary>Programm 1 am simulierten VDE-Tester: Prüfgerät suchen, VDE-Tester-Dialog, Daten holen.</summary>
Public Class TesterTests
    Implements IDisposable

    ''' <summary>
    ''' Path of the file that stands in for the tester's memory, taken from the environment variable
    ''' VDETESTER_DATEI. The tests write it with Tester and read it back with ImTester to compare it
    ''' with what the program shows and deletes.
    ''' </summary>
    Friend Shared ReadOnly Datei As String = Environment.GetEnvironmentVariable("VDETESTER_DATEI")

    ''' <summary>Legt die im Tester gespeicherten Datensätze fest (Antworten auf "N" ohne "N:").</summary>
    Friend Shared Sub Tester(ByVal ParamArray datensätze() As String)
        ' Overwrites the file with five header lines and then the records. The dialog text checked
        ' later shows the second to fifth lines as type, serial number, software version and
        ' calibration date. Calling Tester() with no arguments leaves a tester with zero stored
        ' records.
        File.WriteAllLines(Datei, {"Test", "TVSIM", "0000012345", "V1.00.00", "15.03.2026"}.Concat(datensätze))
    End Sub

    Friend Shared Function ImTester() As String()
        ' Skip(5) must match the five header lines that Tester writes, so that only the records
        ' still stored in the tester come back.
        Return File.ReadAllLines(Datei).Skip(5).ToArray()
    End Function

    ''' <summary>
    ''' Öffnet über den Knopf einen modalen Dialog vom Typ T und bedient ihn in aktion; Meldungen bekommen "Ja" (im Dialog
    ''' über einen zweiten Zeitgeber: der erste tickt nicht, solange seine Reaktion läuft). Gibt die Texte der Meldungen zurück.
    ''' </summary>
    Friend Shared Function Bedienen(Of T As Form)(ByVal knopf As Action, ByVal aktion As Action(Of T)) As List(Of String)
        Dim fehler As Exception = Nothing
        Dim meldungen As New List(Of String)
        ' Records the message text and answers it with Yes. Setting DialogResult on a modal form
        ' closes it. Callers split the recorded text at "|" and use the second part as the message
        ' body.
        Dim melden As Action(Of Form) = Sub(m As Form)
                                            meldungen.Add(Antworten.TextVon(m))
                                            m.DialogResult = DialogResult.Yes
                                        End Sub
        Using a As New Antworten(DialogResult.Yes, Sub(f As Form)
                                                       If TypeOf f IsNot T Then
                                                           melden(f)
                                                           Return
                                                       End If
                                                       ' While aktion runs, this second Antworten answers
                                                       ' confirmations raised from inside the dialog. It
                                                       ' skips f itself, so the dialog under test is not
                                                       ' closed with Yes in the middle of aktion.
                                                       Using innen As New Antworten(DialogResult.Yes, Sub(g As Form) If g IsNot f Then melden(g))
                                                           Try
                                                               aktion(DirectCast(f, T))
                                                           Catch ex As Exception
                                                               fehler = ex
                                                           End Try
                                                       End Using
                                                       f.Close()
                                                   End Sub)
            ' The button opens the modal dialog, so this call returns only after the callback
            ' above has closed it.
            knopf()
            If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
            ' Holds every message answered, both those outside and those inside the dialog, in the
            ' order they were answered.
            Return meldungen
        End Using
    End Function

    Public Sub New()
        ' xUnit creates a new instance for each test, so every test starts without openDS.tvt in
        ' the working directory.
        File.Delete("openDS.tvt")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes openDS.tvt again and resets the simulated tester to an empty one with the
        ' standard header, so the next test does not see leftover records.
        File.Delete("openDS.tvt")
        Tester()
    End Sub

    <Fact>
    Public Sub Tester_suchen_legt_Prüfgerät_mit_Typ_Software_und_Kalibrierdatum_an()
        Tester()
        Using db As New Datenbank()
            db.Wert("INSERT INTO Prüfgerät (ID, Bezeichnung, Typ) VALUES (8, 'altes Gerät', 'PGT2')")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             f.ToolStripMenuItem_prüfgerät.PerformClick()
                             f.ToolStripButton_prüfgerät_vdetestersuchen.PerformClick()
                             Assert.Equal("TVSIM", f.ToolStripStatusLabel6.Text)
                             ' The found tester is added as a new, unsaved row of the binding
                             ' source.
                             Assert.True(CType(f.PrüfgerätBindingSource.Current, DataRowView).IsNew)
                             Assert.Equal({"TVSIM", "V1.00.00", "15.03.2026"}, {f.TypTextBox.Text, f.SW_VersionTextBox.Text, f.KalibrierdatumTextBox.Text})
                             Assert.NotNull(f.PictureBox_prüfgerät.Image)
                             ' ein zweites Gerät: AddNew übernimmt dabei das erste
                             f.ToolStripButton_prüfgerät_vdetestersuchen.PerformClick()
                             ' Antworten without arguments only collects messages here, and saving
                             ' is expected to raise none.
                             Using meldungen As New Antworten()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 Assert.Empty(meldungen.Texte)
                             End Using
                             f.DataGridView_prüfgerät.Refresh()
                             ' After saving, the grid must show exactly as many rows as the
                             ' binding source holds.
                             Assert.Equal(f.PrüfgerätBindingSource.Count, f.DataGridView_prüfgerät.Rows.Count)
                             f.Close()
                         End Sub)
            ' The first found device is expected under ID 1. The date stored as ISO text is cut to
            ' its first ten characters, so 15.03.2026 reads 2026-03-15. "Bild IS NOT NULL" yields
            ' 1 when a picture was saved.
            Assert.Equal("unser Tester|TVSIM|V1.00.00|2026-03-15|1", db.Wert("SELECT Bezeichnung || '|' || Typ || '|' || [SW-Version] || '|' || substr(Kalibrierdatum, 1, 10) || '|' || (Bild IS NOT NULL) FROM Prüfgerät WHERE ID = 1"))
            Assert.Equal("altes Gerät|PGT2", db.Wert("SELECT Bezeichnung || '|' || Typ FROM Prüfgerät WHERE ID = 8"))
        End Using
    End Sub

    <Fact>
    Public Sub Dialog_zeigt_Tester_und_löscht_letzten_und_alle_Datensätze()
        ' Three stored records, A, B and C, so the dialog should report 3 and then count down.
        Tester("A", "B", "C")
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim anzeige As New List(Of String)
                             ' fragen collects the confirmation questions that the two delete
                             ' commands raise. Each one is answered Yes, so the deletions actually
                             ' happen.
                             Dim fragen = Bedienen(Of VDETesterDialog)(AddressOf f.ToolStripButton_menü_VDETester.PerformClick,
                                 Sub(d)
                                     d.ToolStripButton_suchen.PerformClick()
                                     anzeige.Add(d.TextBox1.Text)
                                     Assert.True(d.DSlöschenBtn.Visible)
                                     d.ToolStripMenuItem_letzten.PerformClick()
                                     anzeige.Add(d.TextBox1.Text)
                                     ' Deleting the last record removes C, the final line of the
                                     ' file.
                                     Assert.Equal({"A", "B"}, ImTester())
                                     d.ToolStripMenuItem_alle.PerformClick()
                                     anzeige.Add(d.TextBox1.Text)
                                     Assert.Empty(ImTester())
                                 End Sub)
                             ' The complete text after a search, with each line ending in
                             ' vbNewLine. The port is the one the program reports for the
                             ' simulated tester.
                             Assert.Equal("Suche nach VDE-Tester ..." & vbNewLine & "Port: /dev/ttyUSB0" & vbNewLine & "Typ: TVSIM" & vbNewLine &
                                          "Software-Version: V1.00.00" & vbNewLine & "Seriennummer: 0000012345" & vbNewLine &
                                          "Kalibrierdatum: 15.03.2026" & vbNewLine & "Gespeicherte Datensätze: 3" & vbNewLine, anzeige(0))
                             Assert.EndsWith("Gespeicherte Datensätze: 2" & vbNewLine, anzeige(1))
                             Assert.EndsWith("Gespeicherte Datensätze: 0" & vbNewLine, anzeige(2))
                             Assert.Equal({"Soll der letzte im Tester gespeicherte Datensatz wirklich gelöscht werden?",
                                           "Sollen wirklich alle im Tester gespeicherten Datensätze gelöscht werden?"}, fragen.Select(Function(x) x.Split("|"c)(1)))
                             Assert.Equal("TVSIM", f.ToolStripStatusLabel6.Text)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Suche_meldet_nicht_gefunden_und_abgesteckt()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim anzeige As New List(Of String)
                             Dim meldungen = Bedienen(Of VDETesterDialog)(AddressOf f.ToolStripButton_menü_VDETester.PerformClick,
                                 Sub(d)
                                     ' Without the file the tester counts as not found, so the
                                     ' delete button stays hidden.
                                     File.Delete(Datei)
                                     d.ToolStripButton_suchen.PerformClick()
                                     anzeige.Add(d.TextBox1.Text)
                                     Assert.False(d.DSlöschenBtn.Visible)
                                     Tester()
                                     ' gefunden (Statuszeile), dann abgesteckt
                                     AddHandler f.ToolStripStatusLabel4.TextChanged, Sub() File.Delete(Datei)
                                     d.ToolStripButton_suchen.PerformClick()
                                     anzeige.Add(d.TextBox1.Text)
                                 End Sub)
                             Assert.Equal({"Suche nach VDE-Tester ..." & vbNewLine & "VDE-Tester wurde nicht gefunden." & vbNewLine,
                                           "Suche nach VDE-Tester ..." & vbNewLine & "VDE-Tester ist abgesteckt oder antwortet nicht." & vbNewLine}, anzeige)
                             ' Only the unplugged case raises a message. The not-found case just
                             ' writes to the text box.
                             Assert.StartsWith("Fehler bei der Kommunikation mit dem VDE-Tester" & vbNewLine, meldungen.Single().Split("|"c)(1))
                             ' After the failed exchange, the main form's port is expected to be
                             ' Nothing.
                             Assert.Null(f.port)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    Private Shared Function Zeilen(ByVal d As DatenholenDialog) As String()
        ' Joins the cell values of each grid row with "|". Empty cells give empty parts, so every
        ' row turns into one comparable string.
        Return d.OpenDSDGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    <Fact>
    Public Sub Daten_holen_behält_offene_Datensätze_bis_zum_Löschen()
        Tester("INV-00000000010100:007B7157C900FA900B4:001", "INV-00000000010211:0000805DC9002D9001E:002", "INV-00000000010330:005563039C000CA0015:003")
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim geholt, wieder, danach As String() : Dim text As String = ""
                             Bedienen(Of DatenholenDialog)(AddressOf f.ToolStripButton_menü_datenholen.PerformClick,
                                 Sub(d)
                                     d.ToolStripSplitButton_Datenholen.PerformButtonClick()
                                     geholt = Zeilen(d)
                                     text = d.TextBox.Text
                                 End Sub)
                             ' Fetching removes every record from the tester, as the final line of
                             ' the text also says.
                             Assert.Empty(ImTester())
                             Assert.Equal({"1|INV-000000000101|SK I|DIN VDE 0701-0702|0,123|0,18|0,25|55",
                                           "2|INV-000000000102|SK II|DIN EN 62353 (VDE 0751-1) Typ B|0|0,03|0,045|150",
                                           "3|INV-000000000103|SK I|DIN EN 62353 (VDE 0751-1) Typ BF|0,085|0,21|0,12|12,345"}, geholt)
                             Assert.Equal("VDE-Tester : TVSIM" & vbNewLine & "Lade 3 Datensätze vom VDE-Tester ..." & vbNewLine &
                                          "Die Datensätze wurden übertragen und im Tester gelöscht." & vbNewLine, text)
                             ' Opening the dialog a second time must show the same rows without
                             ' fetching, so fetched records stay open after the dialog closes.
                             Bedienen(Of DatenholenDialog)(AddressOf f.ToolStripButton_menü_datenholen.PerformClick,
                                 Sub(d)
                                     wieder = Zeilen(d)
                                     ' Selects the second row so that the delete button removes
                                     ' the record of INV-000000000102.
                                     d.OpenDSDGV.CurrentCell = d.OpenDSDGV.Rows(1).Cells(0)
                                     d.ToolStripButton_löschen.PerformClick()
                                 End Sub)
                             Assert.Equal(geholt, wieder)
                             Bedienen(Of DatenholenDialog)(AddressOf f.ToolStripButton_menü_datenholen.PerformClick, Sub(d) danach = Zeilen(d))
                             ' Only the selected record is gone, and the other two keep their
                             ' order.
                             Assert.Equal({geholt(0), geholt(2)}, danach)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Übernehmen_macht_Prüfung_mit_Grenzwerten_nach_Norm_und_SK()
        ' Norm (0 = 0701-0702, 1 = 751 B, 3 = 751 BF, D = 751 CF) und SK (0-2) stehen an Stelle 17 und 18 des Datensatzes
        Dim fälle = {"00", "11", "30", "D2", "02"}
        ' The index i becomes the sixteenth character and the code follows. For example i = 3 and
        ' "D2" give "SC-0000000000003D2:...:003".
        Tester(fälle.Select(Function(c, i) "SC-000000000000" & i & c & ":007B7157C900FA900B4:00" & i).ToArray())
        Using db As New Datenbank()
            db.Wert("INSERT INTO Prüfer (ID, Name) VALUES (7, 'Erika Muster')")
            db.Wert("INSERT INTO Prüfgerät (ID, Bezeichnung) VALUES (8, 'unser Tester')")
            db.Wert("INSERT INTO Prüfung (ID, Prüfer_ID, Prüfgerät_ID, Prüfdatum) VALUES (1, 7, 8, '2025-01-02 00:00:00.000')")
            db.Wert("UPDATE ID SET ID = 10")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim grenzwerte As New List(Of String)
                             For i As Integer = 0 To fälle.Length - 1
                                 Bedienen(Of DatenholenDialog)(AddressOf f.ToolStripButton_menü_datenholen.PerformClick,
                                     Sub(d)
                                         ' Only the first pass fetches from the tester. Later
                                         ' passes take row 0 again, which assumes each takeover
                                         ' removes its row, so the cases run in the order of
                                         ' fälle.
                                         If i = 0 Then d.ToolStripSplitButton_Datenholen.PerformButtonClick()
                                         d.OpenDSDGV.CurrentCell = d.OpenDSDGV.Rows(0).Cells(0)
                                         d.ToolStripButton_übernehmen.PerformClick()
                                         ' Taking over a record is expected to hide the dialog.
                                         Assert.False(d.Visible)
                                     End Sub)
                                 grenzwerte.Add(String.Join("|", f.SKTextBox.Text, f.R_PEGWTextBox.Text, f.R_ISOGWTextBox.Text, f.I_ERSGWTextBox.Text, f.I_ABLGWTextBox.Text))
                             Next
                             ' Limits in the order SK, R-PE, R-ISO, I-ERS, I-ABL for each case. An
                             ' empty part is a field the standard and class leave without a limit.
                             ' "00" and "02" differ only in SK, which changes every limit.
                             Assert.Equal({"SK I|0,3|1|3,5|3,5", "SK II||7|0,5|0,5", "SK I|0,3|2|5|0,5", "SK III||70||", "SK III||0,25||"}, grenzwerte)
                             ' The form shows the last case taken over, with the measured values
                             ' and the inspector and device of the existing check with ID 1.
                             Assert.Equal({"DIN VDE 0701-0702", "SC-0000000000004", "0,123", "55", "0,25", "0,18", "Erika Muster", "unser Tester"},
                                          {f.NormTextBox.Text, f.ScannerTextBox.Text, f.R_PETextBox.Text, f.R_ISOTextBox.Text, f.I_ERSTextBox.Text, f.I_ABLTextBox.Text, f.PrüferTextBox.Text, f.PrüfgerätTextBox.Text})
                             ' The one existing check plus one new check for each case.
                             Assert.Equal(1 + fälle.Length, f.TvtdbDataSet.Prüfung.Count)
                             Assert.Equal(15, f.TvtdbDataSet.Prüfung.Rows(5)("ID"))
                             f.Close()
                         End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Datensätze mit allen Codes: Norm (0, 1, 9, B, 3, D, 5), SK (0-2), Bereich R-ISO (6-8), I-ERS (0, 9, C, B = wie I-ABL),
    ''' I-ABL (0, 9, A); vorneweg fünf mit je einem unbekannten Code (Norm, SK, R-ISO, I-ABL, I-ERS).
    ''' </summary>
    Friend Shared ReadOnly Codes As String() = {
        Satz(8, "70", "0000700640000000000"), Satz(9, "03", "0000700640000000000"), Satz(10, "00", "0000500640000000000"),
        Satz(11, "00", "0000700640000010000"), Satz(12, "00", "0000700641000000000"),
        Satz(1, "00", "007B630390000500007"), Satz(2, "11", "000071388900FA900B4"), Satz(3, "92", "04D280064C000CA0015"),
        Satz(4, "B0", "000170001B0003A0005"), Satz(5, "31", "0000600009000090000"), Satz(6, "D2", "0000700640000000000"),
        Satz(7, "50", "0000700640000000000")}

    ''' <summary>
    ''' Builds a record with a 13-digit number after "SC-" and the two codes at characters 17 and
    ''' 18. The number appears again in hex at the end. For example Satz(10, "00", w) gives
    ''' "SC-000000000001000:" &amp; w &amp; ":00A".
    ''' </summary>
    Friend Shared Function Satz(ByVal nr As Integer, ByVal normSk As String, ByVal werte As String) As String
        Return "SC-" & nr.ToString("D13") & normSk & ":" & werte & ":" & nr.ToString("X3")
    End Function

    <Fact>
    Public Sub Daten_holen_dekodiert_Normen_SK_und_Bereiche_und_lässt_Unbekanntes_im_Tester()
        Tester(Codes)
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim geholt As String() = Nothing
                             ' meldungen collects the read errors. Each one is answered Yes, so
                             ' fetching carries on with the next record.
                             Dim meldungen = Bedienen(Of DatenholenDialog)(AddressOf f.ToolStripButton_menü_datenholen.PerformClick,
                                 Sub(d)
                                     d.ToolStripSplitButton_Datenholen.PerformButtonClick()
                                     geholt = Zeilen(d)
                                 End Sub)
                             Dim n As String = "DIN EN 62353 (VDE 0751-1) Typ "
                             ' Only records 1 to 7, whose codes are all known, reach the grid, in
                             ' the order they were stored.
                             Assert.Equal({"1|SC-0000000000001|SK I|DIN VDE 0701-0702|0,123|7|5|12,345",
                                           "2|SC-0000000000002|SK II|" & n & "B|0|0,18|0,25|50",
                                           "3|SC-0000000000003|SK III|" & n & "B|1,234|0,21|0,12|10",
                                           "4|SC-0000000000004|SK I|" & n & "BF|0,001|0,05|0,03|0,01",
                                           "5|SC-0000000000005|SK II|" & n & "BF|0|0|0|0",
                                           "6|SC-0000000000006|SK III|" & n & "CF|0|0|0|1",
                                           "7|SC-0000000000007|SK I|" & n & "CF|0|0|0|1"}, geholt)
                             ' One read error for each of the five records with an unknown code.
                             Assert.Equal(Enumerable.Repeat("Fehler beim Lesen eines Datensatzes aus dem Tester.", 5), meldungen.Select(Function(m) m.Split("|"c)(1)))
                             f.Close()
                         End Sub)
            ' The five unreadable records stay in the tester in their original order, while the
            ' seven decoded ones are removed.
            Assert.Equal(Codes.Take(5), ImTester())
        End Using
    End Sub
End Class
