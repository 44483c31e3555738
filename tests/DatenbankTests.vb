Imports WindowsApplication1

''' <summary>Datenbank tvtdb über den SQL-Server-Stand-in: Start, Speichern und die Fehlerwege von checkDB.</summary>
Public Class DatenbankTests

    ''' <summary>Je Tabelle eine Zeile: Firma, Kunde, Prüfer, Prüfgerät, Prüfling des Kunden und eine Prüfung.</summary>
    Friend Shared Sub Beispieldaten(ByVal db As Datenbank)
        ' The fixed IDs link the rows: Prüfling 5 points to Kunde 2 by KundenID and by
        ' Kundennummer, and Prüfung 6 points to Prüfer 3, Prüfling 5 and Prüfgerät 4. Other test
        ' classes reuse this set and add rows with higher IDs.
        db.Wert("INSERT INTO Firma (Name, Strasse, PLZ, Ort, ID) VALUES ('Eigene Firma', 'Hauptstr. 1', '12345', 'Musterstadt', 1)")
        db.Wert("INSERT INTO Kunde (Kundennummer, Name, Strasse, PLZ, Ort, ID) VALUES ('K-100', 'Muster GmbH', 'Weg 2', '54321', 'Kundenort', 2)")
        db.Wert("INSERT INTO Prüfer (Name, ID) VALUES ('Prüfer Eins', 3)")
        db.Wert("INSERT INTO Prüfgerät (ID, Bezeichnung, Typ, Seriennummer) VALUES (4, 'Tester A', 'TV460', 'SN-4')")
        db.Wert("INSERT INTO Prüfling (Scannernummer, Bezeichnung, Hersteller, Schutzklasse, Prüfintervall, Kunde, ID, KundenID) VALUES ('SCAN-5', 'Wasserkocher', 'Hersteller X', 'SK I', 12, 'K-100', 5, 2)")
        db.Wert("INSERT INTO Prüfung (Prüfdatum, [R-PE], [GW_R-PE], [R-ISO], [GW_R-ISO], ID, Sichtprüfung_OK, Funktionsprüfung_OK, Prüfung_OK, Prüfer_ID, Prüfling_ID, Prüfgerät_ID, Prüfnorm, SK, Prüfungsnummer) VALUES ('2026-12-01 10:00:00.000', 0.2, 0.3, 50, 1, 6, 1, 1, 1, 3, 5, 4, 'DIN VDE 0701-0702', 'SK I', 'P-6')")
        ' The ID table holds a single counter row. It is set to 6, the highest ID inserted above,
        ' so the counter starts level with the existing rows.
        db.Wert("UPDATE ID SET ID = 6")
    End Sub

    <Fact>
    Public Sub Start_füllt_alle_Tabellen()
        Using db As New Datenbank()
            Beispieldaten(db)
            ' All form access runs inside Ui.Ausführen. My.Forms hands out the default Form_main
            ' instance and creates a fresh one once the previous instance was closed and disposed.
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             ' With no arguments, Antworten gathers the texts of the message
                             ' windows shown while it is open. An empty list means loading raised
                             ' no error message.
                             Using meldungen As New Antworten()
                                 f.Show()
                                 Assert.Empty(meldungen.Texte)
                             End Using
                             Assert.Equal("tvtdb.mdf", f.ToolStripStatusLabel_db.Text)
                             Assert.Equal("Pelsarix VDE-Tester", f.Text)
                             ' Each table of the typed data set holds exactly one row, matching
                             ' the one row Beispieldaten gave each table, so every table was
                             ' loaded.
                             For Each t As DataTable In f.TvtdbDataSet.Tables
                                 Assert.Equal(1, t.Rows.Count)
                             Next
                             ' Cells(2) is the third grid column, which holds the customer's Name.
                             Assert.Equal("Muster GmbH", f.DataGridView_kunde.Rows(0).Cells(2).Value)
                             Assert.Equal("Prüfer Eins", f.PrüferTextBox.Text)
                             Assert.Equal("Wasserkocher", f.PrüflingTextBox.Text)
                             Assert.Equal("Eigene Firma", f.TextBox_firma_name.Text)
                             ' The filter box must offer exactly these three entries, in this
                             ' order.
                             Assert.Equal({"Kundennummer", "Name", "Ort"}, f.ToolStripComboBox_kunde_filter.Items.Cast(Of String))
                             f.Close()
                         End Sub)
        End Using
    End Sub
    <Fact>
    Public Sub Speichern_über_Symbolleiste_Menü_und_Seitenwechsel()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             ' The database starts empty. Each new customer is saved by a
                             ' different path: the toolbar button, then the menu item, then only a
                             ' tab change.
                             f.ToolStripButton_kunde_add.PerformClick()
                             f.ToolStripButton_menü_speichern.PerformClick()
                             ' After the first save there is one Kunde row and the counter reads
                             ' 1. After the menu save there are 2 rows, and after the tab change 3
                             ' rows with the counter at 3.
                             Assert.Equal(1, db.Wert("SELECT COUNT(*) FROM Kunde"))
                             Assert.Equal(1, db.Wert("SELECT ID FROM ID"))
                             f.ToolStripButton_kunde_add.PerformClick()
                             f.ToolStripMenuItem_speichern.PerformClick()
                             Assert.Equal(2, db.Wert("SELECT COUNT(*) FROM Kunde"))
                             f.ToolStripButton_kunde_add.PerformClick()
                             ' Selecting another tab page alone has to write the pending third
                             ' customer.
                             f.TabControl2.SelectedTab = f.TabPage_prüflinge
                             Assert.Equal(3, db.Wert("SELECT COUNT(*) FROM Kunde"))
                             Assert.Equal(3, db.Wert("SELECT ID FROM ID"))
                             f.Close()
                             ' The closed instance is disposed, so this yields a new Form_main
                             ' that loads from the database. Its 3 Kunde rows prove the saves
                             ' reached the database and not only the data set.
                             f = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Assert.Equal(3, f.TvtdbDataSet.Kunde.Count)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' The cases are: a server that can't be reached, a Version value that needs a decimal
    ''' separator, and a missing Kunde table. Each one expects a message ending in its own suffix.
    ''' </summary>
    <Theory>
    <InlineData("kein Server", "(1).")>
    <InlineData("UPDATE ID SET Version = 0.7", "(Dezimaltrennzeichen")>
    <InlineData("DROP TABLE Kunde", "(3).")>
    Public Sub Datenbankfehler_melden_und_schließen(ByVal fehler As String, ByVal meldung As String)
        Using db As New Datenbank()
            If fehler = "kein Server" Then
                ' Only the connection string setting changes. It points to port 1 on the loopback
                ' address, and Connect Timeout=2 makes the failure arrive after about two seconds.
                WindowsApplication1.My.MySettings.Default.tvtdbConnectionString1 = "Data Source=127.0.0.1,1;Initial Catalog=tvtdb;User ID=tvt;Password=tvt;Connect Timeout=2"
            Else
                ' The other two cases break the database through their SQL text before the form
                ' starts.
                db.Wert(fehler)
            End If
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             ' Answering each message with OK lets the error path go on and close
                             ' the main window.
                             Using meldungen As New Antworten(DialogResult.OK)
                                 f.Show()
                                 ' The wait ends once a message was shown and the form is hidden.
                                 ' Single() then also requires that exactly one message appeared.
                                 Ui.Warten(Function() meldungen.Texte.Count > 0 AndAlso Not f.Visible)
                                 ' The expected text is the form's own Label_DBerror text, a space
                                 ' and the case's suffix, for example "(1)." when there is no
                                 ' server.
                                 Assert.Contains(f.Label_DBerror.Text & " " & meldung, meldungen.Texte.Single())
                             End Using
                         End Sub)
        End Using
    End Sub
    <Fact>
    Public Sub Wert_im_aktiven_Feld_wird_mit_gespeichert()
        Using db As New Datenbank()
            Beispieldaten(db)
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             ' The Prüfung page is shown and the limit field focused so that it is
                             ' the active control while the save runs. The value is typed with a
                             ' decimal comma.
                             f.TabControl2.SelectedTab = f.TabPage_prüfung
                             f.Activate()
                             f.R_PEGWTextBox.Focus()
                             f.R_PEGWTextBox.Text = "0,4"
                             ' This confirms the new value still sits in the focused box when the
                             ' save starts.
                             Assert.Same(f.R_PEGWTextBox, f.ActiveControl)
                             Using meldungen As New Antworten()
                                 f.ToolStripButton_menü_speichern.PerformClick()
                                 Assert.Empty(meldungen.Texte)
                             End Using
                             ' Reading back 0.4 shows the save took over the focused field's text
                             ' and parsed "0,4" with a decimal comma.
                             Assert.Equal(0.4F, db.Wert("SELECT [GW_R-PE] FROM Prüfung"))
                             f.Close()
                         End Sub)
        End Using
    End Sub
End Class
