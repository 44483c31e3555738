Imports WindowsApplication1

''' <summary>Startbild, Über, Optionen und Sprache.</summary>
Public Class FensterTests

    ''' <summary>Klickt im offenen Dialog nach der Vorbereitung den OK-Knopf.</summary>
    Private Shared Function MitOK(ByVal vorbereiten As Action(Of Form)) As Action(Of Form)
        ' Fits the reaction parameter of Antworten: it first prepares the dialog, then clicks its
        ' AcceptButton. That property must hold a Button, or the cast throws.
        Return Sub(d As Form)
                   vorbereiten(d)
                   CType(d.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Über_und_Startbild_zeigen_die_Marke()
        ' The Datenbank constructor points the connection setting at a new empty database before
        ' Form_main loads.
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             ' The splash screen's default instance is checked only for an image;
                             ' it is never shown.
                             Assert.NotNull(WindowsApplication1.My.MyProject.Forms.SplashScreen1.PictureBox1.Image)
                             Dim titel As String = Nothing
                             ' The About box opens modally. The reaction runs from the Antworten
                             ' timer while the menu click blocks; it records the title and
                             ' description and closes the box with OK.
                             Using a As New Antworten(reaktion:=Sub(d As Form)
                                                                     Dim ab As AboutBox1 = CType(d, AboutBox1)
                                                                     Assert.NotNull(ab.LogoPictureBox.Image)
                                                                     titel = ab.Label_Titel.Text & "|" & ab.TextBox_Beschreibung.Text
                                                                     ab.OKButton.PerformClick()
                                                                 End Sub)
                                 f.ToolStripMenuItem_über.PerformClick()
                             End Using
                             ' Title and description are joined with "|". The description must be
                             ' the branding label's text followed by a space and a fixed device
                             ' name.
                             Assert.Equal("Pelsarix VDE-Tester|" & f.Label_Branding_description.Text & " Pelsarix VDE-Tester TV470", titel)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Optionen_speichern_die_Verbindung_für_den_nächsten_Start()
        ' db1 starts empty and db2 holds one customer, so the switch between them can be seen.
        ' Creating db2 last leaves the setting pointing at db2.
        Using db1 As New Datenbank(), db2 As New Datenbank()
            db2.Wert("INSERT INTO Kunde (Kundennummer, ID) VALUES ('aus DB2', 1)")
            ' Points the setting back to db1, so the form first opens with an empty Kunde table.
            WindowsApplication1.My.MySettings.Default.tvtdbConnectionString1 = db1.Verbindung
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Assert.Equal(0, f.TvtdbDataSet.Kunde.Count)
                             Using a As New Antworten(reaktion:=MitOK(Sub(d) CType(d, OptionenDialog).TextBox_Verbindung.Text = db2.Verbindung))
                                 f.ToolStripMenuItem_optionen.PerformClick()
                             End Using
                             f.Close()
                             ' Reload drops the in-memory value and reads what the options dialog
                             ' saved, which proves the value was persisted.
                             WindowsApplication1.My.MySettings.Default.Reload()
                             ' Close disposed the old default instance, so this access creates a
                             ' new form that connects with the saved string.
                             f = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Assert.Equal("aus DB2", f.TvtdbDataSet.Kunde(0).Kundennummer)
                             f.Close()
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Sprache_Englisch_gilt_beim_nächsten_Start()
        Using db As New Datenbank()
            Ui.Ausführen(Sub()
                             Dim f As Form_main = WindowsApplication1.My.MyProject.Forms.Form_main
                             f.Show()
                             Dim deutsch As String = f.ToolStripMenuItem_Datei.Text
                             Using a As New Antworten(reaktion:=MitOK(Sub(d) CType(d, DialogSprache).RadioButton_Englisch.Checked = True))
                                 f.SpracheToolStripMenuItem.PerformClick()
                             End Using
                             f.Close()
                             WindowsApplication1.My.MySettings.Default.Reload()
                             ' Both values must survive the save: the language change must not
                             ' reset the connection string.
                             Assert.Equal("en-GB", WindowsApplication1.My.MySettings.Default.applicationlanguage)
                             Assert.Equal(db.Verbindung, WindowsApplication1.My.MySettings.Default.tvtdbConnectionString1)
                             Try
                                 f = WindowsApplication1.My.MyProject.Forms.Form_main
                                 f.Show()
                                 ' The new language shows only on a newly created form, not on the
                                 ' one that was open.
                                 Assert.NotEqual(deutsch, f.ToolStripMenuItem_Datei.Text)
                                 Assert.Equal("&File", f.ToolStripMenuItem_Datei.Text)
                                 f.Close()
                             Finally
                                 ' Restored in Finally so later tests start in German even after a
                                 ' failed assertion.
                                 WindowsApplication1.My.MySettings.Default.applicationlanguage = "de-DE"
                                 WindowsApplication1.My.MySettings.Default.Save()
                                 Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de-DE")
                             End Try
                         End Sub)
        End Using
    End Sub
    ''' <summary>
    ''' The forms whose hidden labels are checked in both languages.
    ''' </summary>
    Private Shared ReadOnly Formulare() As Type = {GetType(Form_main), GetType(DatenholenDialog), GetType(DruckDialog), GetType(ExportDialog), GetType(SeriendruckDialog), GetType(VDETesterDialog)}

    ''' <summary>
    ''' Walks the control tree depth-first, yielding each control before its children.
    ''' </summary>
    Private Shared Iterator Function Alle(ByVal c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u As Control In Alle(k)
                Yield u
            Next
        Next
    End Function

    <Fact>
    Public Sub Jedes_Fenster_öffnet_mit_Texten_in_beiden_Sprachen()
        Ui.Ausführen(Sub()
                         Try
                             For Each sprache As String In {"de-DE", "en-GB"}
                                 Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(sprache)
                                 For Each t As Type In Formulare
                                     ' Reads each form type's resources under the current UI
                                     ' culture, including the stored Visible values.
                                     Dim rm As New System.ComponentModel.ComponentResourceManager(t)
                                     Using fenster As Form = CType(Activator.CreateInstance(t), Form)
                                         ' versteckte Meldungs-Labels: Felder des Formulars, Visible False aus den Ressourcen; der Code liest ihren Text
                                         For Each l As Control In Alle(fenster)
                                             ' A label is checked only if three things hold: it is
                                             ' a Label, its resources set Visible to False, and
                                             ' the form type has a property of the same name
                                             ' through which code can reach it.
                                             If TypeOf l Is Label AndAlso False.Equals(rm.GetObject(l.Name & ".Visible")) AndAlso t.GetProperty(l.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic) IsNot Nothing Then
                                                 ' The failure message names the language, the form
                                                 ' and the label.
                                                 Assert.True(l.Text <> "", sprache & " " & t.Name & "." & l.Name)
                                             End If
                                         Next
                                     End Using
                                 Next
                             Next
                         Finally
                             ' Always returns to German so other tests are not affected by the
                             ' loop's last culture.
                             Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de-DE")
                         End Try
                     End Sub)
    End Sub
End Class
