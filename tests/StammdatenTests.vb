Imports WindowsApplication1

''' <summary>Stammdaten im Hauptfenster: Firma, Prüfer, Kunden, Prüflinge, Beenden, gemeinsamer ID-Zähler und Kundenfilter.
''' Meldungen werden beantwortet und geprüft (eine Fehlermeldung beim Speichern fällt so auf, statt die Oberfläche anzuhalten).</summary>
Public Class StammdatenTests
    ''' <summary>
    ''' Expected text of the delete confirmation; each Texte list is compared against this constant,
    ''' so any further or missing message makes the assertion fail.
    ''' </summary>
    Private Const Rückfrage As String = "VDE-Tester|Soll der Datensatz wirklich gelöscht werden?"

    ''' <summary>
    ''' Returns a shown main window; each test calls it before driving the form through its
    ''' controls.
    ''' </summary>
    Private Shared Function Hauptfenster() As Form_main
        ' ein Fenster, das ein gescheiterter Test offen ließ, soll den nächsten nicht stören
        For Each alt As Form_main In Application.OpenForms.OfType(Of Form_main)().ToList() : alt.Close() : Next
        ' The My.Forms default instance is recreated when the previous one has been disposed, so
        ' after Close the next call gets a fresh window that loads the data again.
        Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Counts customer grid rows without the placeholder row for new input, so the result equals
    ''' the number of customers the filter lets through.
    ''' </summary>
    Private Shared Function Anzahl(ByVal f As Form_main) As Integer
        Return f.DataGridView_kunde.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
    End Function

    <Fact>
    Public Sub Firma_anlegen_Logo_laden_löschen()
        Using db As New Datenbank()
            ' A GUID in the file name keeps parallel or repeated runs from sharing one logo file.
            Dim logo As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
            ' The odd 4×3 size lets the reloaded image be recognized later by its size.
            Using b As New Bitmap(4, 3)
                b.Save(logo, Imaging.ImageFormat.Png)
            End Using
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             ' Dateiauswahl wie der Benutzer: Dateiname eintragen, "Öffnen" klicken; andere Meldungen schließen
                             Using meldungen As New Antworten(DialogResult.OK, Sub(d)
                                                                                  ' Only an exact ComboBox (not a derived type) in
                                                                                  ' DropDown style counts as the file name box; a
                                                                                  ' dialog without it is treated as a plain message
                                                                                  ' and closed with OK.
                                                                                  Dim name = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                                                                                  If name Is Nothing Then d.DialogResult = DialogResult.OK : Return
                                                                                  name.Text = logo
                                                                                  ' Pressing the AcceptButton confirms the typed name
                                                                                  ' as a user would with "Öffnen".
                                                                                  CType(d.AcceptButton, Button).PerformClick()
                                                                              End Sub)
                                 f.ToolStripButton_firma_add.PerformClick()
                                 f.TextBox_firma_ort.Text = "Berlin"
                                 f.Button_firma_logoladen.PerformClick()
                                 f.ToolStripMenuItem_speichern.PerformClick()
                                 ' Exactly one dialog is recorded for add, logo load and save
                                 ' together; an extra message, for example an error while saving,
                                 ' makes this fail.
                                 Assert.Single(meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' The new company keeps its default name, gets ID 1 as the first row from the counter,
            ' and the counter itself is stored as 1.
            Assert.Equal("Firmenname eingeben|Berlin|1|1", db.Wert("SELECT Name || '|' || Ort || '|' || ID || '|' || (SELECT ID FROM ID) FROM Firma"))
            ' The logo column must hold a real blob, not a null or near-empty value; ifnull turns
            ' a missing logo into 0.
            Assert.True(CLng(db.Wert("SELECT ifnull(length(Logo), 0) FROM Firma")) > 60)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Assert.Equal("Berlin", f.TextBox_firma_ort.Text)
                             ' A new window reads the logo back from the database, so the 4×3 size
                             ' proves the image survived the save and load.
                             Assert.Equal(New Size(4, 3), f.PictureBox_firma_logo.Image.Size)
                             ' Answering No to the confirmation must leave the row in place,
                             ' checked by the count that follows.
                             Using nein As New Antworten(DialogResult.No)
                                 f.ToolStripButton_firma_löschen.PerformClick()
                                 Assert.Equal({Rückfrage}, nein.Texte)
                             End Using
                             Assert.Equal(1, f.FirmaBindingSource.Count)
                             ' With Yes, delete and save run inside one block, which still records
                             ' only the single confirmation.
                             Using ja As New Antworten(DialogResult.Yes)
                                 f.ToolStripButton_firma_löschen.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 Assert.Equal({Rückfrage}, ja.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' The delete reached the database only because the save ran before the window was
            ' closed.
            Assert.Equal(0L, CLng(db.Wert("SELECT COUNT(*) FROM Firma")))
            IO.File.Delete(logo)
        End Using
    End Sub

    <Fact>
    Public Sub Prüfer_anlegen_ändern_löschen()
        Using db As New Datenbank()
            ' Seeds one examiner and sets the shared counter to 3, so the next new row must get ID
            ' 4.
            db.Wert("INSERT INTO Prüfer (Name, ID) VALUES ('Alt', 3); UPDATE ID SET ID = 3")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.Yes)
                                 f.ToolStripMenuItem_prüfer.PerformClick()
                                 f.ToolStripButton_prüfer_add.PerformClick()
                                 f.TextBox_prüfer_name.Text = "Neu"
                                 ' The current cell moves back to the seeded row before the remark
                                 ' is typed, so "Elektriker" must land on "Alt" and the new row
                                 ' keeps an empty remark.
                                 f.DataGridView_prüfer.CurrentCell = f.DataGridView_prüfer.Rows(0).Cells(0)
                                 f.TextBox_prüfer_bemerkung.Text = "Elektriker"
                                 ' Verlassen des Reiters speichert
                                 f.TabControl1.SelectedTab = f.TabPage_firma
                                 ' Expected: "Alt" with the remark and ID 3, "Neu" without remark
                                 ' and ID 4 = counter 3 + 1; ifnull turns a null remark into an
                                 ' empty field.
                                 Assert.Equal("Alt|Elektriker|3,Neu||4", db.Wert("SELECT group_concat(Name || '|' || ifnull(Bemerkung, '') || '|' || ID) FROM (SELECT * FROM Prüfer ORDER BY ID)"))
                                 ' The counter is saved together with the rows.
                                 Assert.Equal(4, CInt(db.Wert("SELECT ID FROM ID")))
                                 ' Two rows show that adding and switching tabs created no
                                 ' duplicate or leftover row.
                                 Assert.Equal(2, f.DataGridView_prüfer.Rows.Count)
                                 f.TabControl1.SelectedTab = f.TabPage_prüfer
                                 ' The current row is still "Alt", so "Alt" is deleted after the
                                 ' Yes answer.
                                 f.ToolStripButton_prüfer_löschen.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 Assert.Equal({Rückfrage}, meldungen.Texte)
                             End Using
                             ' zweimal Neu: der erste neue Prüfer steht danach nur einmal in der Tabelle
                             f.ToolStripButton_prüfer_add.PerformClick()
                             f.ToolStripButton_prüfer_add.PerformClick()
                             ' Each binding source entry appears exactly once in the grid after
                             ' the double add.
                             Assert.Equal(f.PrüferBindingSource.Count, f.DataGridView_prüfer.Rows.Count)
                             f.Close()
                         End Sub)
            ' Only "Neu" remains: "Alt" was deleted and saved, and the two rows added afterwards
            ' were never saved before Close.
            Assert.Equal("Neu", db.Wert("SELECT group_concat(Name) FROM Prüfer"))
        End Using
    End Sub

    <Fact>
    Public Sub Kunden_anlegen_ändern_filtern_löschen()
        Using db As New Datenbank()
            ' Two customers in different towns with the counter at 2; a new customer must get ID
            ' 3.
            db.Wert("INSERT INTO Kunde (Kundennummer, Name, Ort, ID) VALUES ('K-1', 'Muster', 'Bonn', 1), ('K-2', 'Meier', 'Berlin', 2); UPDATE ID SET ID = 2")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.Yes)
                                 f.ToolStripMenuItem_kunden.PerformClick()
                                 f.ToolStripButton_kunde_add.PerformClick()
                                 ' Name in die neue Zeile tippen und gleich speichern (die Zelle ist dabei noch in Bearbeitung)
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(2).Cells(2)
                                 ' BeginEdit opens the editing control, so the typed name is still
                                 ' uncommitted when save is clicked; saving must end the edit
                                 ' first.
                                 f.DataGridView_kunde.BeginEdit(True)
                                 f.DataGridView_kunde.EditingControl.Text = "Schulz"
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' The new customer gets the default customer number, the
                                 ' uncommitted name and ID 3 = counter 2 + 1.
                                 Assert.Equal("bitte eingeben|Schulz", db.Wert("SELECT Kundennummer || '|' || Name FROM Kunde WHERE ID = 3"))
                                 f.ToolStripButton_kunden_filter.PerformClick()
                                 ' While the filter is active, both add and delete must be
                                 ' disabled.
                                 Assert.False(f.ToolStripButton_kunde_add.Enabled Or f.ToolStripButton_kunde_löschen.Enabled)
                                 ' das Suchfeld ist wirklich zu sehen: Monos Fenster dazu ist gemappt (ein 0 breites bleibt es nicht)
                                 Assert.True(CallByName(Type.GetType("System.Windows.Forms.Hwnd, System.Windows.Forms").GetMethod("ObjectFromHandle").Invoke(Nothing, {f.ToolStripTextBox_kunde_filter.Control.Handle}), "Mapped", CallType.Get))
                                 ' Filtering by town: "Be" matches only "Berlin", so only "Meier"
                                 ' remains, in row 0.
                                 f.ToolStripComboBox_kunde_filter.SelectedItem = "Ort"
                                 f.ToolStripTextBox_kunde_filter.Text = "Be"
                                 Assert.Equal(1, Anzahl(f))
                                 Assert.Equal("Meier", f.DataGridView_kunde.Rows(0).Cells(2).Value)
                                 f.ToolStripButton_kunden_filter.PerformClick()
                                 Assert.True(f.ToolStripButton_kunde_add.Enabled And f.ToolStripButton_kunde_löschen.Enabled)
                                 ' Switching the filter off brings back all three customers.
                                 Assert.Equal(3, Anzahl(f))
                                 ' Row 0 is customer K-1, so "Muster" is the row that gets
                                 ' deleted.
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(0).Cells(1)
                                 f.ToolStripButton_kunde_löschen.PerformClick()
                                 f.ToolStripMenuItem_speichern.PerformClick()
                                 Assert.Equal({Rückfrage}, meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' K-1 is gone; K-2 and the new customer with ID 3 remain, in ID order.
            Assert.Equal("K-2|Meier|2,bitte eingeben|Schulz|3", db.Wert("SELECT group_concat(Kundennummer || '|' || Name || '|' || ID) FROM (SELECT * FROM Kunde ORDER BY ID)"))
            ' Deleting does not reset the counter; it stays at 3.
            Assert.Equal(3, CInt(db.Wert("SELECT ID FROM ID")))
        End Using
    End Sub

    ''' <summary>Die neue letzte Zeile wird gelöscht, während ihre Zelle bearbeitet wird; danach filtert der Filter die übrigen Kunden.</summary>
    <Fact>
    Public Sub Kunde_in_Bearbeitung_als_letzte_Zeile_löschen_dann_filtern()
        Using db As New Datenbank()
            ' Seeds two customers without a town and the counter at 2, so the added row gets ID 3.
            db.Wert("INSERT INTO Kunde (Kundennummer, Name, ID) VALUES ('K-1', 'Muster', 1), ('K-2', 'Meier', 2); UPDATE ID SET ID = 2")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.Yes)
                                 f.ToolStripMenuItem_kunden.PerformClick()
                                 f.ToolStripButton_kunde_add.PerformClick()
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(2).Cells(2)
                                 f.DataGridView_kunde.BeginEdit(True)
                                 f.DataGridView_kunde.EditingControl.Text = "Testkunde"
                                 ' The new customer is saved before it is deleted, so the deletion
                                 ' must also remove a stored row.
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Klick in die Zelle der neuen Zeile beginnt die Bearbeitung, dann Löschen
                                 f.DataGridView_kunde.BeginEdit(True)
                                 ' The current cell is still in the new last row, so that row is
                                 ' deleted while its cell is being edited.
                                 f.ToolStripButton_kunde_löschen.PerformClick()
                                 f.ToolStripButton_kunden_filter.PerformClick()
                                 ' Without a chosen column the filter searches names; "Me" matches
                                 ' only "Meier".
                                 f.ToolStripTextBox_kunde_filter.Text = "Me"
                                 ' One visible row shows that the deleted row left no stale entry
                                 ' behind the filter.
                                 Assert.Equal(1, Anzahl(f))
                                 f.ToolStripButton_kunden_filter.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Only the one confirmation is recorded; an error message from
                                 ' the delete or the filter would add an entry.
                                 Assert.Equal({Rückfrage}, meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' After saving only the seeded IDs 1 and 2 remain, so customer 3 was removed from the
            ' database.
            Assert.Equal("1,2", db.Wert("SELECT group_concat(ID) FROM (SELECT ID FROM Kunde ORDER BY ID)"))
        End Using
    End Sub

    <Fact>
    Public Sub Prüfling_anlegen_Schutzklasse_Kunde_übernehmen_löschen()
        Using db As New Datenbank()
            ' Two customers and the counter at 2; the new device must get ID 3.
            db.Wert("INSERT INTO Kunde (Kundennummer, Name, ID) VALUES ('K-1', 'Muster', 1), ('K-2', 'Meier', 2); UPDATE ID SET ID = 2")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.Yes)
                                 f.ToolStripMenuItem_kunden.PerformClick()
                                 ' Selecting K-2 before switching tabs decides which customer the
                                 ' new device takes.
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(1).Cells(1)
                                 f.ToolStripMenuItem_prüfling.PerformClick()
                                 f.Prüfling_add_btn.PerformClick()
                                 f.SKIIIToolStripMenuItem.PerformClick()
                                 ' Rechtsklick in die Schutzklasse (Spalte 4) wie vom Benutzer: Maus runter, Klick, Maus hoch öffnen das Menü
                                 Dim zelle As Rectangle = f.DataGridView_prüfling.GetCellDisplayRectangle(4, 0, True)
                                 For Each schritt As String In {"OnMouseDown", "OnMouseClick", "OnMouseUp"}
                                     ' DataGridView has no public way to raise mouse events, so
                                     ' the protected handlers are invoked by reflection with a
                                     ' point 5 pixels inside the cell.
                                     GetType(DataGridView).GetMethod(schritt, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_prüfling, {New MouseEventArgs(MouseButtons.Right, 1, zelle.X + 5, zelle.Y + 5, 0)})
                                 Next
                                 Assert.True(f.SKMenuStrip.Visible)
                                 ' The menu choice overwrites the protection class set just before
                                 ' through the toolbar menu; the expected value is "SK II".
                                 f.ToolStripMenuItem2.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Expected: default designation, "SK II", the customer selected
                                 ' before (K-2, ID 2) and ID 3 = counter 2 + 1.
                                 Assert.Equal("bitte eingeben|SK II|K-2|2|3", db.Wert("SELECT Bezeichnung || '|' || Schutzklasse || '|' || Kunde || '|' || KundenID || '|' || ID FROM Prüfling"))
                                 ' Klick in die Kundennummer (Spalte 12) öffnet die Kundenliste beim Kunden des Prüflings
                                 f.DataGridView_prüfling.CurrentCell = f.DataGridView_prüfling.Rows(0).Cells(12)
                                 ' The protected OnCellClick handler is called directly for column
                                 ' 12 of row 0.
                                 GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_prüfling, {New DataGridViewCellEventArgs(12, 0)})
                                 Assert.Same(f.TabPage_kunden, f.TabControl1.SelectedTab)
                                 ' Position 1 is K-2, the customer of the clicked device.
                                 Assert.Equal(1, f.KundeBindingSource.Position)
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(0).Cells(1)
                                 ' Taking over K-1 returns to the device page.
                                 f.ToolStripButton_kunden_übernehmen.PerformClick()
                                 Assert.Same(f.TabPage_prüflinge, f.TabControl2.SelectedTab)
                                 f.ToolStripMenuItem_speichern.PerformClick()
                                 ' The device now refers to K-1 with ID 1.
                                 Assert.Equal("K-1|1", db.Wert("SELECT Kunde || '|' || KundenID FROM Prüfling"))
                                 ' mit Filter gilt die Zeile, die das Raster zeigt (die Kundenliste steht dabei auf K-1)
                                 GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_prüfling, {New DataGridViewCellEventArgs(12, 0)})
                                 ' The filter turns on while the list stands on K-1; "K-" by
                                 ' customer number matches both customers.
                                 f.ToolStripButton_kunden_filter.PerformClick()
                                 f.ToolStripComboBox_kunde_filter.SelectedItem = "Kundennummer"
                                 f.ToolStripTextBox_kunde_filter.Text = "K-"
                                 f.DataGridView_kunde.CurrentCell = f.DataGridView_kunde.Rows(1).Cells(1)
                                 ' Row 1 of the filtered grid is K-2, so K-2 must be taken over,
                                 ' not K-1 where the list stood.
                                 f.ToolStripButton_kunden_übernehmen.PerformClick()
                                 f.ToolStripMenuItem_speichern.PerformClick()
                                 Assert.Equal("K-2|2", db.Wert("SELECT Kunde || '|' || KundenID FROM Prüfling"))
                                 f.PrüflinglöschenBtn.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' One confirmation for the whole sequence; taking over customers
                                 ' or saving must raise no message.
                                 Assert.Equal({Rückfrage}, meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' The device deletion reached the database.
            Assert.Equal(0L, CLng(db.Wert("SELECT COUNT(*) FROM Prüfling")))
        End Using
    End Sub

    ''' <summary>Die letzte Zeile wird in Bearbeitung gelöscht, ohne Meldung; ein danach neuer und gewählter Prüfling wird gelöscht, nicht der vorige.</summary>
    <Fact>
    Public Sub Prüfling_in_Bearbeitung_als_letzte_Zeile_löschen_dann_neu_und_löschen()
        Using db As New Datenbank()
            ' Seeds devices with IDs 9 and 29 and the counter at 31, so each new device gets a
            ' higher ID than both.
            db.Wert("INSERT INTO Kunde (Kundennummer, ID) VALUES ('K-1', 1); INSERT INTO Prüfling (Bezeichnung, KundenID, Kunde, ID) VALUES ('Bohrer', 1, 'K-1', 9), ('Toaster', 1, 'K-1', 29); UPDATE ID SET ID = 31")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.Yes)
                                 f.ToolStripMenuItem_prüfling.PerformClick()
                                 f.Prüfling_add_btn.PerformClick()
                                 f.DataGridView_prüfling.CurrentCell = f.DataGridView_prüfling.Rows(2).Cells(2)
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' The new last row is saved and then deleted while its cell is
                                 ' being edited.
                                 f.DataGridView_prüfling.BeginEdit(True)
                                 f.PrüflinglöschenBtn.PerformClick()
                                 f.Prüfling_add_btn.PerformClick()
                                 f.DataGridView_prüfling.CurrentCell = f.DataGridView_prüfling.Rows(2).Cells(0)
                                 ' The second new row, selected in row 2, must be the one deleted,
                                 ' not a seeded device.
                                 f.PrüflinglöschenBtn.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' Each delete records exactly its confirmation and nothing else.
                                 Assert.Equal({Rückfrage, Rückfrage}, meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' Only the two seeded devices remain, so both new rows are gone from the database.
            Assert.Equal("9,29", db.Wert("SELECT group_concat(ID) FROM (SELECT ID FROM Prüfling ORDER BY ID)"))
        End Using
    End Sub

    <Fact>
    Public Sub Prüfling_ohne_Kunden_meldet_und_legt_nichts_an()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.OK)
                                 ' Without any customer, adding a device must only show the hint.
                                 f.Prüfling_add_btn.PerformClick()
                                 Assert.EndsWith("|Bitte zuerst einen Kunden anlegen und auswählen.", meldungen.Texte.Single())
                             End Using
                             ' No row may be left in the dataset, not even an empty one.
                             Assert.Equal(0, f.TvtdbDataSet.Prüfling.Count)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Beenden_über_Symbolleiste_und_Menü()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             ' Both the toolbar button and the menu item must close and dispose
                             ' the window.
                             f.ToolStripButton_menü_beenden.PerformClick()
                             Assert.True(f.IsDisposed)
                             ' A new default instance replaces the disposed one, so the second
                             ' exit command is tested on a fresh window.
                             f = Hauptfenster()
                             f.ToolStripMenuItem_beenden.PerformClick()
                             Assert.True(f.IsDisposed)
                         End Sub)
        End Using
    End Sub

    ''' <summary>Jede neue Zeile jeder Tabelle nimmt die nächste Nummer des einen Zählers; der Zähler wird mitgespeichert.</summary>
    <Fact>
    Public Sub GetNewID_zählt_für_alle_Tabellen_und_wird_gespeichert()
        Using db As New Datenbank()
            ' One customer with ID 41 and the counter at 41; the next IDs must be 42, 43 and so
            ' on.
            db.Wert("INSERT INTO Kunde (Kundennummer, ID) VALUES ('K-1', 41); UPDATE ID SET ID = 41")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             Using meldungen As New Antworten(DialogResult.OK)
                                 f.ToolStripButton_firma_add.PerformClick()
                                 f.ToolStripMenuItem_prüfer.PerformClick()
                                 f.ToolStripButton_prüfer_add.PerformClick()
                                 f.ToolStripMenuItem_kunden.PerformClick()
                                 f.ToolStripButton_kunde_add.PerformClick()
                                 ' The new customer from the line before is current, so the device
                                 ' can be created without a message.
                                 f.Prüfling_add_btn.PerformClick()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 ' No message at all may appear, also none while saving.
                                 Assert.Empty(meldungen.Texte)
                             End Using
                             f.Close()
                         End Sub)
            ' Company 42, examiner 43, new customer 44 (max, because customer 41 exists too),
            ' device 45; the stored counter equals the last ID, 45.
            Assert.Equal("42|43|44|45|45", db.Wert("SELECT (SELECT ID FROM Firma) || '|' || (SELECT ID FROM Prüfer) || '|' || (SELECT max(ID) FROM Kunde) || '|' || (SELECT ID FROM Prüfling) || '|' || (SELECT ID FROM ID)"))
        End Using
    End Sub

    ''' <summary>Der Kundenfilter sucht den Anfang der gewählten Spalte; ein Apostroph im Suchtext bricht den Filter nicht.</summary>
    <Fact>
    Public Sub Kundenfilter_sucht_Präfix_auch_mit_Apostroph()
        Using db As New Datenbank()
            ' The apostrophe is doubled only in this SQL literal; the stored name is O'Neil.
            db.Wert("INSERT INTO Kunde (Kundennummer, Name, Ort, ID) VALUES ('K-1', 'O''Neil', 'Bonn', 1), ('K-2', 'Neuer', 'Köln', 2), ('X-3', 'Muster', 'Neuss', 3)")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = Hauptfenster()
                             f.ToolStripButton_kunden_filter.PerformClick()
                             ' The apostrophe in the search text must not break the filter;
                             ' exactly one customer matches.
                             f.ToolStripTextBox_kunde_filter.Text = "O'N"
                             Assert.Equal(1, Anzahl(f))
                             Assert.Equal("O'Neil", f.DataGridView_kunde.Rows(0).Cells(2).Value)
                             ' "Ne" matches "Neuer" but neither "O'Neil" nor the town "Neuss", so
                             ' only the start of the name is compared.
                             f.ToolStripTextBox_kunde_filter.Text = "Ne"
                             Assert.Equal(1, Anzahl(f))
                             Assert.Equal("Neuer", f.DataGridView_kunde.Rows(0).Cells(2).Value)
                             f.ToolStripComboBox_kunde_filter.SelectedItem = "Kundennummer"
                             f.ToolStripTextBox_kunde_filter.Text = "K-"
                             ' "K-" by customer number matches K-1 and K-2, but not X-3.
                             Assert.Equal(2, Anzahl(f))
                             f.Close()
                         End Sub)
        End Using
    End Sub
End Class
