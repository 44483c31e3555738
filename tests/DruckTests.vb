Imports System.IO
Imports WindowsApplication1

''' <summary>Prüfprotokoll, Seriendruck und Druckeinstellung über den PDF-Drucker (cups-pdf).</summary>
Public Class DruckTests

    ''' <summary>Firma mit rotem Logo, Kunde, Prüfer, Prüfgerät, ein Prüfling und anzahl Prüfungen (IDs ab 10, nur die erste bestanden).</summary>
    Private Shared Sub Anlegen(ByVal db As Datenbank, ByVal anzahl As Integer)
        ' Anlegen uses the same ID scheme as Beispieldaten: Firma 1, Kunde 2, Prüfer 3, Prüfgerät
        ' 4 and Prüfling 5, all linked to each other.
        db.Wert("INSERT INTO Firma (Name, Strasse, PLZ, Ort, Telefon, Fax, ID) VALUES ('Elektro Sonne', 'Hauptstr. 1', '12345', 'Lichtstadt', '0123-4', '0123-5', 1)")
        db.Wert("INSERT INTO Kunde (Kundennummer, Name, Strasse, PLZ, Ort, ID) VALUES ('K-7', 'Bäckerei Korn', 'Mühlweg 3', '54321', 'Mehlheim', 2)")
        db.Wert("INSERT INTO Prüfer (Name, ID) VALUES ('Erika Prüf', 3)")
        db.Wert("INSERT INTO Prüfgerät (ID, Bezeichnung, Typ, [SW-Version], Kalibrierdatum, Seriennummer) VALUES (4, 'Tester A', 'TV460', '1.2', '2024-05-01', 'SN-4711')")
        db.Wert("INSERT INTO Prüfling (Scannernummer, Bezeichnung, Hersteller, Schutzklasse, Seriennummer, Prüfintervall, Standort, Kunde, ID, KundenID) VALUES ('S-1', 'Wasserkocher', 'Heizgut', 'SK I', 'WK-99', 12, 'Küche', 'K-7', 5, 2)")
        ' The loop gives Prüfungen the IDs 10 to 9+anzahl, so 8 yields IDs 10..17 and 0 yields
        ' none. Only ID 10 has R-PE 0.2, under the 0.3 limit, and Prüfung_OK 1. All the others
        ' have 0.5 and Prüfung_OK 0. Each Prüfungsnummer is "P-" followed by its ID.
        For i As Integer = 10 To 9 + anzahl
            db.Wert("INSERT INTO Prüfung (Prüfdatum, [I-ABL], [R-PE], [I-ERS], Bemerkung, ID, Sichtprüfung_OK, Funktionsprüfung_OK, Prüfung_OK, Prüfer_ID, Prüfling_ID, Prüfnorm, [R-ISO], Prüfgerät_ID, [GW_I-ABL], [GW_R-ISO], [GW_R-PE], [GW_I-ERS], Prüfungsnummer, SK) " &
                    "VALUES ('2024-03-01', 0.25, " & If(i = 10, "0.2", "0.5") & ", 0.4, 'Kabel erneuert', " & i & ", 1, 1, " & If(i = 10, 1, 0) & ", 3, 5, 'VDE 0701-0702', 55, 4, 3.5, 1, 0.3, 3.5, 'P-" & i & "', 'SK I')")
        Next
        ' The counter is set to 100, above every Prüfung ID inserted, even for large anzahl values
        ' up to 90.
        db.Wert("UPDATE ID SET ID = 100")
        ' The logo is binary, so it goes in as a command parameter over a separate connection
        ' built from db.Verbindung rather than through the SQL text of db.Wert.
        Using logo As New Bitmap(20, 20), png As New MemoryStream(), c As New SqlClient.SqlConnection(db.Verbindung), cmd As New SqlClient.SqlCommand("UPDATE Firma SET Logo = @logo", c)
            ' The 20x20 bitmap is plain red and saved as PNG bytes; RandUndLogo later samples the
            ' printed logo for exactly this colour.
            Graphics.FromImage(logo).Clear(Color.Red)
            logo.Save(png, Imaging.ImageFormat.Png)
            cmd.Parameters.AddWithValue("@logo", png.ToArray())
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>cups-pdf schreibt nach ~/PDF des Benutzers laut passwd (in CI: HOME_ORIG).</summary>
    Private Shared ReadOnly PdfOrdner As String = Path.Combine(If(Environment.GetEnvironmentVariable("HOME_ORIG"), Environment.GetEnvironmentVariable("HOME")), "PDF")

    Private Shared Function PdfDateien() As HashSet(Of String)
        ' The snapshot of existing PDF paths is compared against later by NeuesPdf. A missing
        ' folder counts as an empty set, so the first print still shows up as new.
        Return If(Directory.Exists(PdfOrdner), New HashSet(Of String)(Directory.GetFiles(PdfOrdner, "*.pdf")), New HashSet(Of String))
    End Function

    ''' <summary>Text der Seiten einer PDF-Datei (leer, solange sie noch geschrieben wird).</summary>
    Private Shared Function Seiten(ByVal pdf As String) As String()
        ' The "-" target makes pdftotext write the text to its output, with form feed (character
        ' 12) between pages. Dropping blank pieces keeps a trailing form feed from counting as a
        ' page, and an unfinished file yields no pages at all.
        Return Ausführen("pdftotext", "-q -layout """ & pdf & """ -").Split(ChrW(12)).Where(Function(s) s.Trim() <> "").ToArray()
    End Function

    ''' <summary>Wartet auf eine neue, fertige PDF-Datei.</summary>
    Private Shared Function NeuesPdf(ByVal vorher As HashSet(Of String)) As String
        ' Polls every 200 ms for up to 15 seconds. A new file counts only once it yields at least
        ' one page of text, so a PDF still being written is passed over until it is complete.
        Dim ende As Date = Date.Now.AddSeconds(15)
        Do While Date.Now < ende
            For Each d As String In PdfDateien().Except(vorher)
                If Seiten(d).Length > 0 Then Return d
            Next
            Threading.Thread.Sleep(200)
        Loop
        Throw New TimeoutException("kein neues PDF in " & PdfOrdner)
    End Function

    ''' <summary>Farbe eines Punkts auf Seite 1, in 1/100 Zoll.</summary>
    Private Shared Function Punkt(ByVal pdf As String, ByVal x As Integer, ByVal y As Integer) As Color
        ' At 100 dpi one pixel equals 1/100 inch, the unit of x and y. With -singlefile, pdftoppm
        ' appends ".png" to the given base name, and the same temp file is overwritten on every
        ' call.
        Dim bild As String = Path.Combine(Path.GetTempPath(), "druckpunkt")
        Ausführen("pdftoppm", "-r 100 -png -singlefile -f 1 -l 1 """ & pdf & """ " & bild)
        Using b As New Bitmap(bild & ".png")
            ' The bitmap is disposed right after reading the pixel, so the image file is free for
            ' the next call.
            Return b.GetPixel(x, y)
        End Using
    End Function

    ''' <summary>Rechter Rand der Kästen (Seitenbreite 827 - Rand 60) gezogen, Logo (600..710, 138..258) rot.</summary>
    Private Shared Sub RandUndLogo(ByVal pdf As String)
        ' x = 767 is the page width 827 minus the margin of 60. A brightness under 0.5 there means
        ' the box line was drawn. The point (650, 200) lies inside the logo area and must be
        ' exactly red.
        Assert.True(Punkt(pdf, 767, 100).GetBrightness() < 0.5)
        Assert.Equal(Color.Red.ToArgb(), Punkt(pdf, 650, 200).ToArgb())
    End Sub

    ''' <summary>Form_main wie beim Start, auf dem Reiter Prüfung (dort liegen die Druckknöpfe).</summary>
    Friend Shared Function Hauptfenster() As Form_main
        ' Hauptfenster returns the shown default instance with the Prüfung page selected, where
        ' the print buttons live.
        Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
        f.Show()
        f.TabControl2.SelectedTab = f.TabPage_prüfung
        Return f
    End Function

    Private Shared Function Meldung(ByVal t As String) As String
        ' Texte entries have the form "title|text", as "Druckvorschau|" shows. Meldung keeps only
        ' what follows the first '|'. Without any '|', IndexOf gives -1 and the whole string is
        ' returned.
        Return t.Substring(t.IndexOf("|"c) + 1)
    End Function

    Private Shared Sub Rad(ByVal c As Control, ByVal delta As Integer)
        ' OnMouseWheel is protected, so it is reached by reflection with NonPublic and Instance
        ' flags. A delta of 120 is one wheel notch, and a negative delta turns the wheel down.
        GetType(Control).GetMethod("OnMouseWheel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, delta)})
    End Sub

    <Fact>
    Public Sub Prüfprotokoll_Vorschau_Zoom_Drucken_und_Direktdruck()
        Using db As New Datenbank()
            Anlegen(db, 1)
            Dim vorher = PdfDateien()
            ' Filled from the preview dialog's UI thread and checked after Ui.Ausführen returns.
            Dim zoom As New List(Of Double)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             ' Windows other than DruckDialog, such as the print dialog, get their
                             ' accept button. For DruckDialog the steps are queued with
                             ' BeginInvoke, so they run later on the UI thread and not inside the
                             ' handler.
                             Dim vorschau = Sub(d As Form)
                                                Dim dd = TryCast(d, DruckDialog)
                                                If dd Is Nothing Then
                                                    d.AcceptButton.PerformClick()
                                                    Return
                                                End If
                                                dd.BeginInvoke(Sub()
                                                                   Dim p As PrintPreviewControl = dd.PrintPreviewControl1
                                                                   ' The refresh lets the preview lay out its page
                                                                   ' before the first zoom is read.
                                                                   p.Refresh()
                                                                   ' Expected trace from start zoom z: zoom-in gives
                                                                   ' z+0.05, the wheel down brings it back to z, and
                                                                   ' the wheel up plus zoom-out end at z again. After
                                                                   ' ZoomAll, AutoZoom is on and is recorded as 1.
                                                                   zoom.Add(p.Zoom)
                                                                   dd.ZoomInButton.PerformClick()
                                                                   zoom.Add(p.Zoom)
                                                                   Rad(p, -120)
                                                                   zoom.Add(p.Zoom)
                                                                   Rad(p, 120)
                                                                   dd.ZoomoutButton.PerformClick()
                                                                   zoom.Add(p.Zoom)
                                                                   dd.ZoomAllButton.PerformClick()
                                                                   zoom.Add(If(p.AutoZoom, 1, 0))
                                                                   ' The print button opens the print dialog, which the
                                                                   ' handler accepts.
                                                                   dd.DruckenButton.PerformClick()
                                                                   dd.ToolStripButton5.PerformClick()
                                                               End Sub)
                                            End Sub
                             Using a As New Antworten(DialogResult.OK, vorschau)
                                 f.ToolStripButton_druckvorschau.PerformClick()
                                 ' Exactly two windows appear, in order: the preview titled
                                 ' "Druckvorschau" with no text, then the dialog titled "Print".
                                 Assert.Equal({"Druckvorschau|", "Print|"}, a.Texte)
                             End Using
                             f.Close()
                         End Sub)
            Dim z As Double = zoom(0)
            ' z is taken from the first reading because the start zoom depends on the page and
            ' window size.
            Assert.Equal({z, z + 0.05, z, z, 1}, zoom)
            Dim pdf As String = NeuesPdf(vorher)
            RandUndLogo(pdf)
            Dim seite As String = Seiten(pdf).Single()
            ' The page must show company, customer, device and test data, with measurements in
            ' comma notation with units and the assembly version.
            For Each s As String In {"Prüfprotokoll", "Bäckerei Korn", "Mühlweg 3", "Elektro Sonne", "Hauptstr. 1", "P-10", "Erika Prüf", "TV460", "SN-4711", "Wasserkocher", "Heizgut", "WK-99", "01.03.2024",
                                     "0,2 Ohm", "0,3 Ohm", "55 MOhm", "0,25 mA", "3,5 mA", "Kabel erneuert", "bestanden", "Version " & GetType(Form_main).Assembly.GetName().Version.ToString()}
                Assert.Contains(s, seite)
            Next
            ' Only Prüfung 10 exists and it passed, so "bestanden" must appear without "nicht".
            Assert.DoesNotContain("nicht bestanden", seite)

            ' Direktdruck aus der Werkzeugleiste (ohne Dialog), auch nach einer Vorschau
            vorher = PdfDateien()
            ' Second run: a preview first, then direct print from the toolbar, which has to print
            ' without a dialog of its own.
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using a As New Antworten(DialogResult.OK)
                                 f.ToolStripButton_druckvorschau.PerformClick()
                                 f.ToolStripButton_druck.PerformClick()
                             End Using
                             f.Close()
                         End Sub)
            Assert.Contains("Wasserkocher", Seiten(NeuesPdf(vorher)).Single())
        End Using
    End Sub

    <Fact>
    Public Sub Druck_und_Seriendruck_melden_ohne_Prüfung()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using a As New Antworten(DialogResult.OK)
                                 f.ToolStripButton_druckvorschau.PerformClick()
                                 f.ToolStripButton_druck.PerformClick()
                                 f.TabControl3.SelectedTab = f.TabPage_übersicht
                                 f.SeriendruckVorschauButton.PerformClick()
                                 f.SeriendruckDruckButton.PerformClick()
                                 ' The expected texts are the form's own label texts: "no test"
                                 ' for both single-print buttons, then "no test selected" for both
                                 ' Seriendruck buttons.
                                 Assert.Equal({f.Label_keineprüfung.Text, f.Label_keineprüfung.Text, f.Label_keineprüfungausgewählt.Text, f.Label_keineprüfungausgewählt.Text}, a.Texte.Select(AddressOf Meldung))
                             End Using
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Seriendruck_Vorschau_sieben_je_Seite_Drucken()
        Using db As New Datenbank()
            ' Eight Prüfungen at seven per page give two pages, holding 7 and 1 entries.
            Anlegen(db, 8)
            Dim wahl As New List(Of Decimal)
            Dim pdf1, pdf2 As String
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             ' The "Print" dialog gets two copies, any other non-Seriendruck
                             ' window is accepted, and SeriendruckDialog runs the queued steps.
                             Dim vorschau = Sub(d As Form)
                                                Dim sd = TryCast(d, SeriendruckDialog)
                                                If d.Text = "Print" Then
                                                    ZweiExemplare(d)
                                                    Return
                                                ElseIf sd Is Nothing Then
                                                    d.AcceptButton.PerformClick()
                                                    Return
                                                End If
                                                sd.BeginInvoke(Sub()
                                                                   sd.PrintPreviewControl1.Refresh()
                                                                   ' The first opening records Maximum 2 and then sets
                                                                   ' page 2, which yields StartPage 1, so the page box
                                                                   ' counts from 1 and StartPage from 0. The second
                                                                   ' opening records 2 again and prints, giving {2, 1,
                                                                   ' 2}.
                                                                   wahl.Add(sd.NumericUpDown_Page.Maximum)
                                                                   If wahl.Count = 1 Then
                                                                       sd.NumericUpDown_Page.Value = 2
                                                                       wahl.Add(sd.PrintPreviewControl1.StartPage)
                                                                   Else
                                                                       sd.DruckenButton.PerformClick()
                                                                   End If
                                                                   ' Closing in both branches lets the click on the
                                                                   ' preview button return.
                                                                   sd.SchliessenButton.PerformClick()
                                                               End Sub)
                                            End Sub
                             ' Filter der Übersicht: Norm und Prüfungen seit 2024 (Prüfer und Kunde sind die aktuellen)
                             f.TabControl3.SelectedTab = f.TabPage_übersicht
                             ' Filter on the first norm entry with a start date, then apply it.
                             f.ComboBox3.SelectedIndex = 0
                             f.DateTimePicker.Value = #1/1/2024#
                             f.anwendenBtn.PerformClick()
                             ' Vorschau ohne Markierung; dann alle markieren, Vorschau schließen und aus der Übersicht drucken
                             Using a As New Antworten(DialogResult.OK, vorschau)
                                 f.SeriendruckVorschauButton.PerformClick()
                                 ' With nothing marked, the preview only shows the "no test
                                 ' selected" message and opens no dialog.
                                 Assert.Equal(f.Label_keineprüfungausgewählt.Text, Meldung(a.Texte.Single()))
                                 f.ToolStripButton_allemarkieren.PerformClick()
                                 ' All 8 filtered Prüfungen are now marked.
                                 Assert.Equal("8", f.SeriendruckAnzahlLabel.Text)
                                 ' This preview is the first opening seen by the handler, so it
                                 ' moves to page 2 and closes.
                                 f.SeriendruckVorschauButton.PerformClick()
                                 Dim vorher = PdfDateien()
                                 ' Printing from the overview writes pdf1. The last window text is
                                 ' the Seriendruck dialog's.
                                 f.SeriendruckDruckButton.PerformClick()
                                 pdf1 = NeuesPdf(vorher)
                                 Assert.Equal("Seriendruck|", a.Texte.Last())
                             End Using
                             ' aus der Vorschau drucken (über den Druckdialog, zwei Exemplare)
                             Using a As New Antworten(DialogResult.OK, vorschau)
                                 ' wahl already holds two values, so this preview prints from the
                                 ' dialog, and the print dialog is set to two copies.
                                 Dim vorher = PdfDateien()
                                 f.SeriendruckVorschauButton.PerformClick()
                                 pdf2 = NeuesPdf(vorher)
                                 Assert.Equal({"Seriendruck|", "Print|"}, a.Texte)
                             End Using
                             f.Close()
                             ' Clearing the default instance makes later code get a new
                             ' SeriendruckDialog.
                             WindowsApplication1.My.MyProject.Forms.SeriendruckDialog = Nothing
                         End Sub)
            ' Page count 2, then StartPage 1, then page count 2 again.
            Assert.Equal({2D, 1D, 2D}, wahl)
            RandUndLogo(pdf1)
            Dim blätter As String() = Seiten(pdf1)
            ' Splitting at "Wasserkocher" and subtracting one counts its occurrences, one per
            ' Prüfung, so the pages hold 7 and 1.
            Assert.Equal({7, 1}, blätter.Select(Function(b) b.Split({"Wasserkocher"}, StringSplitOptions.None).Length - 1))
            For Each s As String In {"Sammelprüfprotokoll", "Bäckerei Korn", "Elektro Sonne", "TV460", "SN-4711", "Erika Prüf", "Heizgut", "WK-99", "S-1 / Küche", "12 Monate", "01.03.2024", "Prüfung bestanden",
                                     "Version " & GetType(Form_main).Assembly.GetName().Version.ToString()}
                Assert.Contains(s, blätter(0))
            Next
            ' Page two holds one of IDs 11..17, all of which failed.
            Assert.Contains("Prüfung NICHT bestanden", blätter(1))
            ' Two copies repeat the whole run, giving pages 1, 2, 1, 2.
            Assert.Equal(blätter.Concat(blätter), Seiten(pdf2))
        End Using
    End Sub

    ''' <summary>Im Druckdialog (Monos "Print") zwei Exemplare einstellen und OK klicken.</summary>
    Private Shared Sub ZweiExemplare(ByVal d As Form)
        ' The recursive lambda is declared as Nothing first so that its body can call itself. It
        ' yields all nested controls depth-first, each before its children.
        Dim alle As Func(Of Control, IEnumerable(Of Control)) = Nothing
        alle = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(k) {k}.Concat(alle(k)))
        ' The first NumericUpDown in that order is set to 2 before the dialog is accepted.
        alle(d).OfType(Of NumericUpDown)().First().Value = 2
        d.AcceptButton.PerformClick()
    End Sub

    <Fact>
    Public Sub Druckeinstellung_gilt_für_den_Direktdruck()
        Using db As New Datenbank()
            Anlegen(db, 1)
            Dim vorher = PdfDateien()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             ' The first argument is omitted, and ZweiExemplare answers the print
                             ' settings dialog.
                             Using a As New Antworten(, AddressOf ZweiExemplare)
                                 f.ToolStripMenuItem_druckeinstellung.PerformClick()
                                 Assert.Equal({"Print|"}, a.Texte)
                             End Using
                             f.ToolStripButton_druck.PerformClick()
                             f.Close()
                             ' Clearing the default instance makes later tests start with a new
                             ' DruckDialog.
                             WindowsApplication1.My.MyProject.Forms.DruckDialog = Nothing
                         End Sub)
            Dim pdf = NeuesPdf(vorher)
            ' One Prüfung fills one page, so two pages means the two copies chosen in the settings
            ' carried over to direct print.
            Assert.Equal(2, Seiten(pdf).Length)
        End Using
    End Sub
End Class
