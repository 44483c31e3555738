Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports ClosedXML.Excel
Imports VDE_Tester_Export

''' <summary>Programm 2, VDE Tester Export Tool.</summary>
Public Class ExportToolTests

    <Fact>
    Public Sub Start_zeigt_Titel_mit_Version_und_Icon()
        Ui.Ausführen(Sub()
                         ' The My.Forms default instance belongs to the calling thread, so it is
                         ' taken inside the action that Ui.Ausführen runs. That way it is the same
                         ' form the UI thread shows.
                         Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                         f.Show()
                         Dim v As Version = GetType(Form1).Assembly.GetName().Version
                         Assert.Equal("VDE Tester Export Tool  v " & v.Major & "." & v.Minor, f.Text)
                         ' Only the pixel at 16,16 of the icon's bitmap is compared, as ARGB
                         ' values.
                         Assert.Equal(Color.White.ToArgb(), f.Icon.ToBitmap().GetPixel(16, 16).ToArgb())
                         f.Close()
                     End Sub)
    End Sub

    ''' <summary>
    ''' Start: der Dateidialog bekommt datei (Name eingeben, Speichern), Meldungen "Ja"; ist der Fortschrittsdialog fertig
    ''' ("Schliessen" sichtbar), werden seine Zeilen gelesen und er wird geschlossen.
    ''' </summary>
    Private Shared Function Exportieren(ByVal f As Form1, ByVal datei As String, ByVal meldungen As List(Of String)) As String()
        ' Stays Nothing unless the progress dialog reaches its finished state while the start
        ' click is still running. A caller that indexes the result would then fail.
        Dim zeilen As String() = Nothing
        ' Polling timer created on the UI thread. It starts only once the progress dialog has
        ' appeared, and it is disposed when the start click returns.
        Using warten As New Windows.Forms.Timer With {.Interval = 50}
            ' Each modal window that opens during the export comes here once. The checks run in
            ' order: first the progress dialog, then any window with an editable ComboBox, and
            ' otherwise the window is treated as a message and answered Yes.
            Using a As New Antworten(DialogResult.Yes, Sub(g As Form)
                                                           ' An editable drop-down ComboBox marks the save-file
                                                           ' dialog, where the file name is typed.
                                                           Dim name As ComboBox = g.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                                           If TypeOf g Is Dialog_Fortschritt Then
                                                               Dim d As Dialog_Fortschritt = g
                                                               ' The progress dialog cannot be answered at once,
                                                               ' because the export is still writing into it. The
                                                               ' tick handler waits until Button_Exit becomes
                                                               ' visible, which the assertions below treat as the
                                                               ' end of the run.
                                                               AddHandler warten.Tick, Sub()
                                                                                           If Not d.Button_Exit.Visible Then Return
                                                                                           ' Stopping first keeps a later tick from reading the
                                                                                           ' lines again or clicking a dialog that is already
                                                                                           ' closed.
                                                                                           warten.Stop()
                                                                                           ' The lines are taken before the click, because
                                                                                           ' closing the dialog ends access to its RichTextBox
                                                                                           ' contents.
                                                                                           zeilen = d.RichTextBox.Lines
                                                                                           d.Button_Exit.PerformClick()
                                                                                       End Sub
                                                               warten.Start()
                                                           ElseIf name IsNot Nothing Then
                                                               name.Text = datei
                                                               ' The accept button confirms the typed name, as
                                                               ' pressing Save would.
                                                               CType(g.AcceptButton, Button).PerformClick()
                                                           Else
                                                               ' Each message is recorded as "title|text", so tests
                                                               ' can assert that none appeared or exactly one.
                                                               meldungen.Add(Antworten.TextVon(g))
                                                               g.DialogResult = DialogResult.Yes
                                                           End If
                                                       End Sub)
                ' PerformClick returns only after the modal dialogs have closed. Their message
                ' loops keep both timers ticking, so zeilen is filled by the time the click
                ' returns.
                f.Button_start.PerformClick()
            End Using
        End Using
        Return zeilen
    End Function

    ''' <summary>
    ''' A GUID-based name in the temp folder keeps runs apart. The extension must include its dot,
    ''' for example ".xlsx".
    ''' </summary>
    Private Shared Function NeueDatei(ByVal endung As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & endung)
    End Function

    <Fact>
    Public Sub Excel_Export_schreibt_Datensätze_mit_fetter_Kopfzeile_und_löscht_sie_im_Tester()
        ' The three record strings are opaque inputs; the assertions state what the export must
        ' make of them.
        TesterTests.Tester("INV-00000000010100:007B7157C900FA900B4:001", "INV-00000000010211:0000805DC9002D9001E:002", "INV-00000000010330:005563039C000CA0015:003")
        Dim datei As String = NeueDatei(".xlsx")
        Try
            Ui.Ausführen(Sub()
                             ' The culture is set on the UI thread, where the export runs. The
                             ' expected cell texts such as "0,085" and "12,345" depend on the
                             ' comma as the decimal separator.
                             Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                             Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                             f.Show()
                             f.RadioButton_Excel.Checked = True
                             Dim meldungen As New List(Of String)
                             Dim zeilen As String() = Exportieren(f, datei, meldungen)
                             f.Close()
                             ' A successful export must not raise any message box.
                             Assert.Empty(meldungen)
                             ' The log ends with an empty entry, so the text ends with a line
                             ' break after "- Fertig - ", trailing space included.
                             Assert.Equal({"Export Format: Excel", "Datei: " & datei, "VDE Tester gefunden an: /dev/ttyUSB0", "Typ: TVSIM", "3 Datensätze gefunden.",
                                           "Bitte warten während Daten aus dem Gerät gelesen werden ...", "- Fertig - ", ""}, zeilen)
                         End Sub)
            ' After a successful export, no records are left in the tester.
            Assert.Empty(TesterTests.ImTester())
            Using mappe As New XLWorkbook(datei)
                Dim blatt As IXLWorksheet = mappe.Worksheet(1)
                ' One header row plus three records puts the last used row at 4.
                Assert.Equal(4, blatt.LastRowUsed().RowNumber())
                Assert.Equal({"Datensatznummer", "Scannernummer", "Pruefnorm", "Schutzklasse", "MW R-PE [Ohm]", "MW R-ISO [MOhm]", "MW I-ABL [mA]", "MW I-ERS [mA]"},
                             blatt.Row(1).Cells(1, 8).Select(Function(c) c.GetString()))
                ' Row 4 holds record 3. Cells are read as strings, so the number format under
                ' de-DE is part of the expectation.
                Assert.Equal({"3", "INV-000000000103", "DIN EN 62353 Typ BF", "SK I", "0,085", "12,345", "0,21", "0,12"}, blatt.Row(4).Cells(1, 8).Select(Function(c) c.GetString()))
                ' Only the header row is bold; a data row is checked as the counterexample.
                Assert.True(blatt.Row(1).Style.Font.Bold)
                Assert.False(blatt.Row(2).Style.Font.Bold)
            End Using
        Finally
            ' Runs even when an assertion fails, so no workbook is left in the temp folder.
            File.Delete(datei)
        End Try
    End Sub

    <Fact>
    Public Sub Text_Export_trennt_mit_dem_Trennzeichen_aus_dem_Textfeld()
        TesterTests.Tester("INV-00000000010100:007B7157C900FA900B4:001", "INV-00000000010211:0000805DC9002D9001E:002")
        Dim datei As String = NeueDatei(".txt")
        Try
            Ui.Ausführen(Sub()
                             Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                             Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                             f.Show()
                             f.RadioButton_ASCII.Checked = True
                             ' The separator is taken literally from the text box. Every field,
                             ' the last one included, is followed by it, so each line ends in "#".
                             f.TextBox_seperator.Text = "#"
                             Dim zeilen As String() = Exportieren(f, datei, New List(Of String))
                             f.Close()
                             ' Only the first log line is checked here; the rest of the test
                             ' checks the file.
                             Assert.Equal("Export Format: Text", zeilen(0))
                         End Sub)
            Assert.Empty(TesterTests.ImTester())
            ' The file starts directly with the header line. Whole values such as "55", "150" and
            ' "0" are written without decimal places.
            Assert.Equal({"Datensatznummer#Scannernummer#Pruefnorm#Schutzklasse#MW R-PE [Ohm]#MW R-ISO [MOhm]#MW I-ABL [mA]#MW I-ERS [mA]#",
                          "1#INV-000000000101#DIN VDE 0701-0702#SK I#0,123#55#0,18#0,25#",
                          "2#INV-000000000102#DIN EN 62353 Typ B#SK II#0#150#0,03#0,045#"}, File.ReadAllLines(datei))
        Finally
            File.Delete(datei)
        End Try
    End Sub

    ''' <summary>
    ''' Three runs on one form, each seeing a different tester state: none found, found and then
    ''' lost, and found with no records.
    ''' </summary>
    <Fact>
    Public Sub Meldungen_ohne_Tester_bei_Kommunikationsfehler_und_ohne_Datensätze()
        Dim datei As String = NeueDatei(".txt")
        Try
            Ui.Ausführen(Sub()
                             Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                             f.Show()
                             f.RadioButton_ASCII.Checked = True
                             Dim meldungen As New List(Of String)
                             ' Removing this file makes the first run find no tester. The message
                             ' then appears at log index 2, after the format and file lines.
                             File.Delete(TesterTests.Datei)
                             Assert.Equal("Kein VDE-Tester gefunden!", Exportieren(f, datei, meldungen)(2))
                             TesterTests.Tester()
                             ' gefunden, dann abgesteckt
                             Dim abstecken As EventHandler = Sub(s, e) If VDE_Tester_Export.My.MyProject.Forms.Dialog_Fortschritt.RichTextBox.Text.Contains("gefunden an") Then File.Delete(TesterTests.Datei)
                             AddHandler VDE_Tester_Export.My.MyProject.Forms.Dialog_Fortschritt.RichTextBox.TextChanged, abstecken
                             Assert.Equal("Kommunikationsfehler !", Exportieren(f, datei, meldungen)(3))
                             ' Detached so the third run is not cut off the same way.
                             RemoveHandler VDE_Tester_Export.My.MyProject.Forms.Dialog_Fortschritt.RichTextBox.TextChanged, abstecken
                             TesterTests.Tester()
                             ' Skip(4) passes the format, file, found-at and type lines. The two
                             ' lines that follow must show zero records and the end marker.
                             Assert.Equal({"0 Datensätze gefunden.", "- Ende -"}, Exportieren(f, datei, meldungen).Skip(4).Take(2))
                             f.Close()
                             ' Single() requires that exactly one message box appeared across all
                             ' three runs: the one from the communication error. Its text after
                             ' "|" begins with this sentence and a line break.
                             Assert.StartsWith("Fehler bei der Kommunikation mit dem VDE-Tester" & vbNewLine, meldungen.Single().Split("|"c)(1))
                         End Sub)
            ' None of the three runs created the export file.
            Assert.False(File.Exists(datei))
        Finally
            ' Restores a tester state for later tests, whatever failed above.
            TesterTests.Tester()
        End Try
    End Sub

    <Fact>
    Public Sub Export_dekodiert_Normen_SK_und_Bereiche_und_lässt_Unbekanntes_im_Tester()
        TesterTests.Tester(TesterTests.Codes)
        Dim datei As String = NeueDatei(".txt")
        Try
            Ui.Ausführen(Sub()
                             Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                             Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                             f.Show()
                             f.RadioButton_ASCII.Checked = True
                             ' A different separator from the other text test, checked across all
                             ' decoded fields.
                             f.TextBox_seperator.Text = ";"
                             Dim meldungen As New List(Of String)
                             Exportieren(f, datei, meldungen)
                             f.Close()
                             Assert.Empty(meldungen)
                         End Sub)
            ' Shared prefix of the expected standard names; only the suffix B, BF or CF differs
            ' between records.
            Dim n As String = "DIN EN 62353 Typ "
            ' Skip(1) drops the header. The seven lines fix the decoding of norm, protection class
            ' and measured values, including results of 0 and whole numbers without decimals.
            Assert.Equal({"1;SC-0000000000001;DIN VDE 0701-0702;SK I;0,123;12,345;7;5;",
                          "2;SC-0000000000002;" & n & "B;SK II;0;50;0,18;0,25;",
                          "3;SC-0000000000003;" & n & "B;SK III;1,234;10;0,21;0,12;",
                          "4;SC-0000000000004;" & n & "BF;SK I;0,001;0,01;0,05;0,03;",
                          "5;SC-0000000000005;" & n & "BF;SK II;0;0;0;0;",
                          "6;SC-0000000000006;" & n & "CF;SK III;0;1;0;0;",
                          "7;SC-0000000000007;" & n & "CF;SK I;0;1;0;0;"}, File.ReadAllLines(datei).Skip(1))
            ' What remains in the tester must equal the first five entries of Codes, in that
            ' order.
            Assert.Equal(TesterTests.Codes.Take(5), TesterTests.ImTester())
        Finally
            File.Delete(datei)
        End Try
    End Sub
End Class
