Imports WindowsApplication1

''' <summary>Aktuelle Prüfung und Übersicht im Hauptfenster, mit der Grenzwertprüfung (check_ergebnis).</summary>
Public Class PrüfungTests

    ''' <summary>Beispieldaten (Prüfung 6) mit Prüfdatum wie vom Programm geschrieben, dazu Prüfer 7, Prüfgerät 8,
    ''' Prüfling 9 ohne Schutzklasse, Kunde 12 mit Prüfling 13 (SK II) und die Prüfungen 10 und 11.</summary>
    Private Shared Sub Anlegen(ByVal db As Datenbank)
        DatenbankTests.Beispieldaten(db)
        ' Has no WHERE clause, so it changes every Prüfung row present at this point, before the
        ' rows below are added.
        db.Wert("UPDATE Prüfung SET Prüfdatum = '2025-12-01 10:00:00.000'")
        db.Wert("INSERT INTO Prüfer (Name, ID) VALUES ('Prüfer Zwei', 7)")
        db.Wert("INSERT INTO Prüfgerät (ID, Bezeichnung, Typ, Seriennummer) VALUES (8, 'Tester B', 'TV460', 'SN-8')")
        db.Wert("INSERT INTO Prüfling (Scannernummer, Bezeichnung, Hersteller, Prüfintervall, Kunde, ID, KundenID) VALUES ('SCAN-9', 'Bohrmaschine', 'Hersteller Y', 12, 'K-100', 9, 2)")
        db.Wert("INSERT INTO Kunde (Kundennummer, Name, Strasse, PLZ, Ort, ID) VALUES ('K-200', 'Beispiel AG', 'Allee 5', '11111', 'Beispielstadt', 12)")
        ' SCAN-13 carries SK II, which later conflicts with the examination's SK I.
        db.Wert("INSERT INTO Prüfling (Scannernummer, Bezeichnung, Hersteller, Schutzklasse, Prüfintervall, Kunde, ID, KundenID) VALUES ('SCAN-13', 'Monitor', 'Hersteller Z', 'SK II', 24, 'K-200', 13, 12)")
        ' The examinations carry different dates (2025, 2026 and 2024 for 6, 10 and 11), so the
        ' date filter can separate them.
        db.Wert("INSERT INTO Prüfung (Prüfdatum, [R-ISO], [GW_R-ISO], ID, Sichtprüfung_OK, Funktionsprüfung_OK, Prüfung_OK, Prüfer_ID, Prüfling_ID, Prüfgerät_ID, Prüfnorm, SK, Prüfungsnummer, Bemerkung) VALUES ('2026-02-01 10:00:00.000', 250, 2, 10, 1, 1, 1, 7, 13, 8, 'VDE 0751', 'SK II', 'P-10', 'Notiz')")
        db.Wert("INSERT INTO Prüfung (Prüfdatum, [R-PE], [GW_R-PE], ID, Sichtprüfung_OK, Funktionsprüfung_OK, Prüfung_OK, Prüfer_ID, Prüfling_ID, Prüfgerät_ID, Prüfnorm, SK, Prüfungsnummer) VALUES ('2024-01-01 10:00:00.000', 0.5, 0.3, 11, 1, 1, 0, 3, 5, 4, 'VDE 0701-0702', 'SK I', 'P-11')")
        ' Sets the value in table ID to 13, the highest ID inserted above.
        db.Wert("UPDATE ID SET ID = 13")
    End Sub

    ''' <summary>Klickt mit der linken Maustaste in eine Zelle, über die Fensternachrichten wie ein Benutzer.</summary>
    Private Shared Sub Klicken(ByVal g As DataGridView, ByVal spalte As Integer, ByVal zeile As Integer, ByVal doppelt As Boolean)
        ' Centre of the cell's displayed rectangle in the grid's client coordinates. A cell that
        ' is not displayed gives an empty rectangle.
        Dim r As Rectangle = g.GetCellDisplayRectangle(spalte, zeile, False)
        ' lParam packs y into the high word and x into the low word. For example, X=100, Width=40,
        ' Y=22, Height=20 gives x=120 and y=32, so lParam = 32<<16 Or 120 = 2097272.
        Dim lp As New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        ' WndProc is protected, so it is invoked by reflection. The grid then runs its own mouse
        ' handling as for a real click.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' These are the Windows left-button down, up and double-click messages. A double-click is
        ' sent as down, up, double-click, up, the sequence the system delivers.
        For Each n As Integer In If(doppelt, {&H201, &H202, &H203, &H202}, {&H201, &H202})
            ' wParam 1 marks the left button as held for down and double-click messages; the
            ' release message gets 0.
            wndProc.Invoke(g, {Message.Create(g.Handle, n, New IntPtr(If(n = &H202, 0, 1)), lp)})
        Next
    End Sub

    ''' <summary>Spalte der Übersicht je Zeile.</summary>
    Private Shared Function Spalte(ByVal f As Form_main, ByVal name As String) As Object()
        ' Returns the cell values of the named column in display order.
        Return f.Prüfung_ÜbersichtDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value).ToArray()
    End Function

    <Fact>
    Public Sub Prüfer_Prüfgerät_Prüfling_wählen_Scannernummer_und_Prüfung_löschen()
        Using db As New Datenbank()
            Anlegen(db)
            ' Only examination 6 remains, so each SELECT below reads that single row.
            db.Wert("DELETE FROM Prüfung WHERE ID <> 6")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             ' Every message is answered Yes and its text is recorded; the order
                             ' is checked at the end.
                             Using a As New Antworten()
                                 f.Show()
                                 f.TabControl2.SelectedTab = f.TabPage_prüfung
                                 f.Prüfer_ändern.PerformClick()
                                 Assert.Same(f.TabPage_prüfer, f.TabControl1.SelectedTab)
                                 ' Row 1 is the second entry, which the assertion below expects to
                                 ' be Prüfer Zwei, Tester B and Bohrmaschine.
                                 f.DataGridView_prüfer.CurrentCell = f.DataGridView_prüfer.Rows(1).Cells(0)
                                 f.ToolStripButton_prüfer_übernehmen.PerformClick()
                                 f.Prüfgerät_ändern_Btn.PerformClick()
                                 f.DataGridView_prüfgerät.CurrentCell = f.DataGridView_prüfgerät.Rows(1).Cells(0)
                                 f.ToolStripButton_prüfgerät_übernehmen.PerformClick()
                                 f.Prüfling_ändern_btn.PerformClick()
                                 Assert.Same(f.TabPage_prüflinge, f.TabControl2.SelectedTab)
                                 f.DataGridView_prüfling.CurrentCell = f.DataGridView_prüfling.Rows(1).Cells(0)
                                 f.Übernehmen_Pl_btn.PerformClick()
                                 Assert.Same(f.TabPage_prüfung, f.TabControl2.SelectedTab)
                                 Assert.Equal({"Prüfer Zwei", "Tester B", "Bohrmaschine", "SCAN-9"}, {f.PrüferTextBox.Text, f.PrüfgerätTextBox.Text, f.PrüflingTextBox.Text, f.TextBox_aktprüpfung_scanner.Text})
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Saving must store the IDs 7, 8 and 9 of the chosen entries.
                                 Assert.Equal({7, 8, 9}, {db.Wert("SELECT Prüfer_ID FROM Prüfung"), db.Wert("SELECT Prüfgerät_ID FROM Prüfung"), db.Wert("SELECT Prüfling_ID FROM Prüfung")}.Select(Function(o) CInt(o)))
                                 Assert.Equal("SK I", db.Wert("SELECT Schutzklasse FROM Prüfling WHERE ID = 9"))

                                 ' Typing a scanner number looks up the Prüfling at once. SK II
                                 ' differs from the examination's SK I, which raises the mismatch
                                 ' message, yet Prüfling_ID is still set to 13.
                                 f.ScannerTextBox.Text = "SCAN-13"
                                 Assert.Equal("Monitor", f.PrüflingTextBox.Text)
                                 Assert.Equal(13, f.TvtdbDataSet.Prüfung(0).Prüfling_ID)
                                 ' An unknown number raises the not-found message.
                                 f.ScannerTextBox.Text = "SCAN-0"
                                 ' The delete confirmation is answered Yes. Saving then removes
                                 ' the row, so the count below is 0.
                                 f.ToolStripButton_aktprüfung_prüfunglöschen.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Exactly four messages in this order. Only the text after "|" is
                                 ' compared.
                                 Assert.Equal({"Für den Prüfling ist keine Schutzklasse eingetragen. Soll die Schutzklasse der Prüfung übernommen werden?",
                                               "Die Schutzklasse des Prüflings (SK II) stimmt nicht mit der Schutzklasse der Prüfung überein: SK I",
                                               "Kein Prüfling mit dieser Scannernummer gefunden.",
                                               "Soll der Datensatz wirklich gelöscht werden?"}, a.Texte.Select(Function(t) t.Split("|"c)(1)))
                             End Using
                             Assert.Equal(0, CInt(db.Wert("SELECT COUNT(*) FROM Prüfung")))
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Grenzwerte_färben_Messwerte_und_entscheiden_bestanden()
        Using db As New Datenbank()
            DatenbankTests.Beispieldaten(db)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = DruckTests.Hauptfenster()
                             ' Values sit at even positions and their limits at the odd position
                             ' after them: R-PE, R-ISO, I-ERS, I-ABL.
                             Dim paare = {f.R_PETextBox, f.R_PEGWTextBox, f.R_ISOTextBox, f.R_ISOGWTextBox, f.I_ERSTextBox, f.I_ERSGWTextBox, f.I_ABLTextBox, f.I_ABLGWTextBox}
                             Dim prüfen = Function(werte As String()) As String
                                              For i As Integer = 0 To 7
                                                  paare(i).Text = werte(i)
                                              Next
                                              ' Maps each value box's colour to "rot", "grau" or
                                              ' "?", then appends the result label. Example: "grau
                                              ' grau grau grau bestanden".
                                              Return String.Join(" ", {f.R_PETextBox, f.R_ISOTextBox, f.I_ERSTextBox, f.I_ABLTextBox}.Select(Function(t) If(t.BackColor = Color.Red, "rot", If(t.BackColor = Color.LightGray, "grau", "?")))) & " " & f.Label_aktprüpfung_ergebnis1.Text
                                          End Function
                             ' R-PE, I-ERS, I-ABL sind Obergrenzen, R-ISO eine Untergrenze; ein leeres Paar bleibt grau und zählt nicht
                             Assert.Equal("grau grau grau grau bestanden", prüfen({"0,3", "0,3", "2", "2", "3,5", "3,5", "", "3,5"}))
                             ' eine angefangene Eingabe ist noch keine Zahl: das Paar bleibt grau
                             Assert.Equal("grau grau grau grau bestanden", prüfen({"-", "0,3", "2", "2", "3,5", "3,5", "", "3,5"}))
                             ' 0,31 above the limit 0,3 turns R-PE red. R-ISO 2 at its limit 2
                             ' passes, so the limits include equality. I-ABL with an empty limit
                             ' stays grey.
                             Assert.Equal("rot grau grau grau nicht bestanden", prüfen({"0,31", "0,3", "2", "2", "3,5", "3,5", "0,1", ""}))
                             ' R-ISO 1,9 is below its lower limit 2 and turns red. I-ERS 3,5 equal
                             ' to 3,5 passes.
                             Assert.Equal("grau rot grau grau nicht bestanden", prüfen({"0,2", "0,3", "1,9", "2", "3,5", "3,5", "0,1", "3,5"}))
                             ' 3,6 above 3,5 marks both I-ERS and I-ABL red, while R-ISO 300 stays
                             ' well above its limit.
                             Assert.Equal("grau grau rot rot nicht bestanden", prüfen({"0,2", "0,3", "300", "2", "3,6", "3,5", "3,6", "3,5"}))
                             ' A failed result is shown in red, and the next case shows a passed
                             ' result in green.
                             Assert.Equal(Color.Red, f.Label_aktprüpfung_ergebnis1.ForeColor)
                             Assert.Equal("grau grau grau grau bestanden", prüfen({"0,2", "0,3", "300", "2", "0,1", "3,5", "0,1", "3,5"}))
                             Assert.Equal(Color.Green, f.Label_aktprüpfung_ergebnis1.ForeColor)
                             ' beide Häkchen nötig; jedes Setzen oder Entfernen prüft neu, das Ergebnis steht in der Prüfung
                             f.CheckBox_aktprüpfung_sichtprüfungok.Checked = False
                             Assert.Equal("nicht bestanden", f.Label_aktprüpfung_ergebnis1.Text)
                             ' The result is written into the first Prüfung row at once, without
                             ' saving.
                             Assert.False(f.TvtdbDataSet.Prüfung(0).Prüfung_OK)
                             f.CheckBox_aktprüpfung_sichtprüfungok.Checked = True
                             Assert.Equal("bestanden", f.Label_aktprüpfung_ergebnis1.Text)
                             f.CheckBox_aktprüpfung_funktionsprüfungok.Checked = False
                             Assert.Equal("nicht bestanden", f.Label_aktprüpfung_ergebnis1.Text)
                             ' Order: Funktionsprüfung, Sichtprüfung, then the overall result.
                             Assert.Equal({False, True, False}, {f.TvtdbDataSet.Prüfung(0).Funktionsprüfung_OK, f.TvtdbDataSet.Prüfung(0).Sichtprüfung_OK, f.TvtdbDataSet.Prüfung(0).Prüfung_OK})
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RISO_über_200_und_Norm_751_zeigen_ihre_Hinweise()
        Using db As New Datenbank()
            DatenbankTests.Beispieldaten(db)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = DruckTests.Hauptfenster()
                             Dim sichtbar = Function() {f.RISO_200_TextBox.Visible, f.Label_aktprüpfung_patientenableitstrom.Visible, f.Label_aktprüpfung_geraeteableitstrom.Visible}
                             Assert.Equal({False, False, False}, sichtbar())
                             ' 200,1 shows the hint while 200 does not, so the threshold is
                             ' strictly greater than 200.
                             f.R_ISOTextBox.Text = "200,1"
                             ' With this norm text, both leakage-current labels appear as well.
                             f.NormTextBox.Text = "VDE 0751-1"
                             Assert.Equal({True, True, True}, sichtbar())
                             f.R_ISOTextBox.Text = "200"
                             f.NormTextBox.Text = "VDE 0701-0702"
                             Assert.Equal({False, False, False}, sichtbar())
                             ' leere Messwertfelder (I-ABL, I-ERS) hindern unter Mono nicht am Beenden
                             f.ToolStripButton_menü_beenden.PerformClick()
                             ' Closing through the menu must dispose the form.
                             Assert.True(f.IsDisposed)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Übersicht_listet_markiert_filtert_und_öffnet_Prüfung()
        Using db As New Datenbank()
            Anlegen(db)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             Using a As New Antworten()
                                 f.Show()
                                 f.TabControl2.SelectedTab = f.TabPage_prüfung
                                 f.TabControl3.SelectedTab = f.TabPage_übersicht
                                 ' The first click leaves Panel1 hidden and lists all three
                                 ' examinations.
                                 f.PrüfungÜbersichtFilterBtn.PerformClick()
                                 Assert.False(f.Panel1.Visible)
                                 Assert.Equal({"P-6", "P-10", "P-11"}, Spalte(f, "PrüfNr"))
                                 ' Takes columns 3 to 13 of the second row, P-10. The date appears
                                 ' as dd.MM.yyyy, and the column before "SK II" is an empty
                                 ' string.
                                 Dim zeile = f.Prüfung_ÜbersichtDataGridView.Rows(1).Cells.Cast(Of DataGridViewCell).Skip(3).Take(11).Select(Function(c) c.Value).ToArray()
                                 Assert.Equal({"Monitor", "Beispiel AG, Beispielstadt", "01.02.2026", True, "VDE 0751", "Prüfer Zwei", "Notiz", "Hersteller Z", "", "SK II", "SCAN-13"}, zeile)

                                 f.ToolStripButton_allemarkieren.PerformClick()
                                 Assert.Equal("3", f.SeriendruckAnzahlLabel.Text)
                                 f.ToolStripButton_markierungaufheben.PerformClick()
                                 Assert.Equal("0", f.SeriendruckAnzahlLabel.Text)
                                 ' A single click in column 0 of row 2 marks only P-11. Unmarked
                                 ' rows hold Nothing, not False.
                                 Klicken(f.Prüfung_ÜbersichtDataGridView, 0, 2, False)
                                 Assert.Equal("1", f.SeriendruckAnzahlLabel.Text)
                                 Assert.Equal({Nothing, Nothing, True}, Spalte(f, "Seriendruck"))

                                 ' The second click is followed by setting the filter controls.
                                 f.PrüfungÜbersichtFilterBtn.PerformClick()
                                 f.ComboBox1.SelectedIndex = 1
                                 f.ComboBox2.SelectedIndex = 1
                                 f.ComboBox3.SelectedIndex = 1
                                 f.DateTimePicker.Value = New Date(2025, 1, 1)
                                 f.anwendenBtn.PerformClick()
                                 ' The three combo choices and the 2025 date together leave only
                                 ' P-10.
                                 Assert.Equal({"P-10"}, Spalte(f, "PrüfNr"))
                                 ' A double-click in column 2 of the only row opens that
                                 ' examination in the current-examination tab.
                                 Klicken(f.Prüfung_ÜbersichtDataGridView, 2, 0, True)
                                 Assert.Same(f.TabPage_aktprüfung, f.TabControl3.SelectedTab)
                                 Assert.Equal("P-10", f.PrüfnummerTextBox.Text)
                                 ' No message may appear anywhere in this sequence.
                                 Assert.Empty(a.Texte)
                             End Using
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Übersicht_listet_auch_eine_einzelne_Prüfung()
        Using db As New Datenbank()
            DatenbankTests.Beispieldaten(db)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = DruckTests.Hauptfenster()
                             f.TabControl3.SelectedTab = f.TabPage_übersicht
                             f.PrüfungÜbersichtFilterBtn.PerformClick()
                             ' The sample data alone holds one examination, and the overview must
                             ' still list it.
                             Assert.Equal({"Wasserkocher"}, Spalte(f, "Prüfling"))
                             f.ToolStripButton_allemarkieren.PerformClick()
                             ' Marking all counts that single row.
                             Assert.Equal("1", f.SeriendruckAnzahlLabel.Text)
                             f.Close()
                         End Sub)
        End Using
    End Sub
End Class
