Imports WindowsApplication1

''' <summary>Datenbank tvtdb über den SQL-Server-Stand-in: Start (J1), Speichern (J2) und die Fehlerwege von checkDB.</summary>
Public Class DatenbankTests

    <Fact>
    Public Sub J1_Start_füllt_alle_Tabellen()
        Using db As New Datenbank()
            db.Wert("INSERT INTO Kunde (Kundennummer, Name, ID) VALUES ('K-1', 'Muster', 5)")
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             Using meldungen As New Antworten()
                                 f.Show()
                                 Assert.Empty(meldungen.Texte)
                             End Using
                             Assert.Equal("tvtdb.mdf", f.ToolStripStatusLabel_db.Text)
                             Assert.Equal("Pelsarix VDE-Tester", f.Text)
                             Assert.Equal(1, f.TvtdbDataSet.Kunde.Count)
                             Assert.Equal(1, f.DataGridView_kunde.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                             Assert.Equal({"Kundennummer", "Name", "Ort"}, f.ToolStripComboBox_kunde_filter.Items.Cast(Of String))
                             f.Close()
                         End Sub)
        End Using
    End Sub
End Class
