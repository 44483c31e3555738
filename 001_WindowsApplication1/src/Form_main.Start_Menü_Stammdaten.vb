' Runs the main form's master data: at load it applies one of two branding sets, checks the
' database, fills the typed dataset tables and sets up the customer filter, and a save writes
' every table back in a fixed order. Records in Firma, Prüfer, Prüfgerät, Kunde and Prüfling get
' their IDs from GetNewID, one counter kept in the first row of DataGridView_firma_id and saved
' with the ID table. Cross-table choices work by switching tabs, showing an accept button and
' copying the chosen row's ID or number into the record being edited. Every tab change on the
' three tab controls saves first, including the tab changes these handlers make in code. Many
' steps push values through their bindings by hand because, as the inline notes say, Mono does not
' commit them with EndEdit.
Partial Public Class Form_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled only by changeBranding and empty until it runs; Branding_product is also the caption
    ''' of every delete confirmation box.
    ''' </summary>
    Public Branding_title As String = ""
    Public Branding_company As String = ""
    Public Branding_product As String = ""
    Public Branding_productnr As String = ""
    Public Branding_description As String = ""

    Public Sub New()
        ' The UI culture is set before InitializeComponent so localized form resources load in the
        ' language from the settings, while the formatting culture is always de-de whatever that
        ' language is.
        My.Application.ChangeUICulture(My.Settings.applicationlanguage)
        My.Application.ChangeCulture("de-de")
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The two brand checks are separate Ifs, so a brand matching neither keeps the previous field
    ''' values (empty on the first call), and the shared caption code below still runs with them.
    ''' </summary>
    Private Sub changeBranding(ByVal brand As String)
        If brand = "Pelsarix" Then
            Branding_company = "Pelsarix"
            Branding_product = "VDE-Tester"
            Branding_productnr = "TV470"
            Branding_title = Branding_company & " " & Branding_product

            ' Joins the label's own text, company, product and product number with single spaces.
            Branding_description = Label_Branding_description.Text & " " & Branding_company & " " & Branding_product & " " & Branding_productnr

            ' The splash screen and about box are reached through My.Forms default instances, so
            ' they get the brand images even before they are first shown.
            My.Forms.SplashScreen1.PictureBox1.Image = My.Resources.TV460
            My.Forms.AboutBox1.LogoPictureBox.Image = My.Resources.pelsarixlogo
            Me.Icon = My.Resources.TV460i
        End If

        If brand = Branding_Protect Then
            Branding_company = "TALDAVO.class"
            Branding_product = "Gerätetester"
            Branding_productnr = "PGT2.0"
            Branding_title = Branding_company & " " & Branding_product

            Branding_description = Label_Branding_description.Text & " " & Branding_company & " " & Branding_product & " " & Branding_productnr

            My.Forms.SplashScreen1.PictureBox1.Image = My.Resources.TaldavoPGT2
            My.Forms.AboutBox1.LogoPictureBox.Image = My.Resources.TaldavoLogo
            Me.Icon = My.Resources.PGT2i
        End If

        ' This part runs for any brand and copies Branding_product into the window title, menus,
        ' toolbar buttons and the two dialog forms.
        Me.Text = Branding_title
        VDETesterSuchenToolStripMenuItem.Text = Branding_product
        ToolStripButton_menü_VDETester.Text = Branding_product
        ' Product and label text are joined with no space, so Label_suchen.Text has to carry its
        ' own leading space.
        ToolStripButton_menü_VDETester.ToolTipText = Branding_product & Label_suchen.Text

        ToolStripButton_menü_datenholen.ToolTipText = Label_nächsten.Text
        ToolStripButton_prüfgerät_vdetestersuchen.Text = Branding_product & Label_suchen.Text
        ToolStripButton_prüfgerät_vdetestersuchen.ToolTipText = Branding_product & Label_suchen.Text
        ToolStripMenuItem_VDEtester.Text = Branding_product

        ToolStripButton_aktprüfung_datenholen.ToolTipText = Label_nächsten.Text
        ToolStripButton_menü_datenholen.ToolTipText = Label_nächsten.Text

        VDETesterDialog.Text = Branding_product
        VDETesterDialog.ToolStripButton_suchen.Text = Branding_product & Label_suchen.Text
        VDETesterDialog.ToolStripButton_suchen.ToolTipText = Branding_product & Label_suchen.Text

        DatenholenDialog.ToolStripSplitButton_Datenholen.Text = Label_holen.Text
        DatenholenDialog.ToolStripSplitButton_Datenholen.ToolTipText = Label_holen.Text
    End Sub
    ''' <summary>
    ''' Branding runs first so the window title is set even when a database error closes the form at
    ''' once.
    ''' </summary>
    Private Sub Form_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        changeBranding("Pelsarix")

        ' checkDB returns 0 for a usable database, 1 when the ID table cannot be read and 2 when
        ' its version cell has the wrong prefix; both error codes close the form.
        Dim dbresult As Integer = checkDB()
        If dbresult = 1 Then
            MsgBox(Label_DBerror.Text & " (1).", MsgBoxStyle.Exclamation)
            Me.Close()
        ElseIf dbresult = 2 Then
            MsgBox(Label_DBerror.Text & " (Dezimaltrennzeichen ',' setzen !).", MsgBoxStyle.Exclamation)
            Me.Close()
        Else

            '0.91 Anpassungen:
            Label_firma_id1.Width = 0
            ' Zero width hides these ID and helper controls from view while they stay in place for
            ' the code that reads and writes their Text.
            Label_prüfer_id1.Width = 0
            IDLabel4.Width = 0
            IDLabel8.Width = 0
            IDLabel9.Width = 0
            Prüfer_IDTextBox.Width = 0
            Prüfgerät_IDTextBox.Width = 0
            Prüfling_IDTextBox.Width = 0
            ScannerTextBox.Width = 0
            SKTextBox.Width = 0
            IDTextBox.Width = 0
            KundeTextBox.Width = 0
            CheckBox_aktprüpfung_ergebnisok.Width = 0

            ' Columns("ID") needs a column of that name in the grid, or the lookup throws.
            Prüfung_ÜbersichtDataGridView.Columns("ID").Visible = False


            Try
                Me.PrüfgerätTableAdapter.Fill(Me.TvtdbDataSet.Prüfgerät)
                Me.IDTableAdapter.Fill(Me.TvtdbDataSet.ID)
                Me.PrüflingTableAdapter.Fill(Me.TvtdbDataSet.Prüfling)
                Me.KundeTableAdapter.Fill(Me.TvtdbDataSet.Kunde)
                Me.PrüferTableAdapter.Fill(Me.TvtdbDataSet.Prüfer)
                Me.FirmaTableAdapter.Fill(Me.TvtdbDataSet.Firma)
                ' Prüfung zuletzt: unter Mono sind die Bindungen der (noch nicht gezeigten) Prüfungsseite schon aktiv,
                ' ihre Suchen nach Prüfer, Prüfgerät und Prüfling brauchen diese Tabellen.
                Me.PrüfungTableAdapter.Fill(Me.TvtdbDataSet.Prüfung)
            Catch
                ' A failure in any Fill closes the form with code 3; Exit Sub keeps the filter and
                ' combo setup below from running on a form that is closing.
                MsgBox(Label_DBerror.Text & " (3).", MsgBoxStyle.Exclamation)
                Me.Close()
                Exit Sub
            End Try

            ' The item texts are used directly as Kunde column names in the DataView sort and row
            ' filter, so they have to match those columns exactly.
            ToolStripComboBox_kunde_filter.Items.Add("Kundennummer")
            ToolStripComboBox_kunde_filter.Items.Add("Name")
            ToolStripComboBox_kunde_filter.Items.Add("Ort")

            ' Setting the index raises SelectedIndexChanged and so runs the filter handler, which
            ' changes nothing while the filter button is unchecked.
            ToolStripComboBox_kunde_filter.SelectedIndex = 1 'Name

            ComboBox3.SelectedIndex = 0
            Me.Focus()
            Me.Activate()

        End If
    End Sub
    ''' <summary>
    ''' Fills the ID table and reads cell 1 of the first row of DataGridView_firma_id; "0,91" or
    ''' "0.91" yields 0, "1.0" yields 2, and an empty grid or a null cell throws and yields 1.
    ''' </summary>
    Public Function checkDB() As Integer
        Dim checkdbresult As Integer = 0
        Try
            Me.IDTableAdapter.Fill(Me.TvtdbDataSet.ID)
            ' Both separators are accepted because the same value may be stored with a comma or a
            ' point.
            If DataGridView_firma_id.Rows(0).Cells(1).Value.ToString.StartsWith("0,9") Or DataGridView_firma_id.Rows(0).Cells(1).Value.ToString.StartsWith("0.9") Then 'Sprache 0,9
                ToolStripStatusLabel_db.Text = "tvtdb.mdf"
                checkdbresult = 0
            Else
                checkdbresult = 2 'Sprache 0,7 or 1.0
                ToolStripStatusLabel_db.Text = "wrong DB Version"
            End If

        Catch ex As Exception
            checkdbresult = 1
            ToolStripStatusLabel_db.Text = "noDB"
        End Try
        Return checkdbresult

    End Function
    ''' <summary>
    ''' The one ID counter for every table: a cell 0 value of 41 makes the call return 42 and leaves
    ''' 42 in the cell, which reaches the database only when the save updates the ID table.
    ''' </summary>
    Public Function GetNewID() As Integer
        Dim retval As Integer
        ' CInt throws when the cell is DBNull or not numeric, and Rows(0) throws when the grid has
        ' no row.
        retval = CInt(DataGridView_firma_id.Rows(0).Cells(0).Value)
        retval = retval + 1
        DataGridView_firma_id.Rows(0).Cells(0).Value = retval
        Return retval
    End Function

    ''' <summary>
    ''' Saves in a fixed order, Firma, Prüfgerät, Prüfling, Kunde, Prüfer, Prüfung and lastly ID,
    ''' with one progress step after each of the first seven tables.
    ''' </summary>
    Private Sub Speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_menü_speichern.Click, ToolStripMenuItem_speichern.Click
        ToolStripStatusLabel_stat.Text = Label_speichern.Text
        ToolStripProgressBar_save.Visible = True
        Try
            ' DoEvents lets the status text and the now visible progress bar paint before the
            ' database work blocks the UI thread.
            Application.DoEvents()
            Me.Validate()
            ' Mono: Validate ist nicht umgesetzt; es übernimmt weder das aktive Feld noch eine Tabellenzelle in Bearbeitung
            If Me.ActiveControl IsNot Nothing Then
                ' Pushes the focused control's text into its data row, so a value typed just
                ' before saving is not lost.
                For Each b As Binding In Me.ActiveControl.DataBindings
                    b.WriteValue()
                Next
            End If
            ' Commits any grid cell still in edit mode before the binding sources end their edits.
            DataGridView_prüfer.EndEdit()
            DataGridView_kunde.EndEdit()
            DataGridView_prüfgerät.EndEdit()
            DataGridView_prüfling.EndEdit()

            ToolStripProgressBar_save.PerformStep()
            ' An exception in any Update skips all later tables; the tables already written stay
            ' saved, and the status reset after the Try still runs.
            Me.FirmaBindingSource.EndEdit()
            Me.FirmaTableAdapter.Update(Me.TvtdbDataSet.Firma)
            ToolStripProgressBar_save.PerformStep()
            Me.PrüfgerätBindingSource.EndEdit()
            Me.PrüfgerätBindingSource.ResetBindings(False) ' Mono: sonst zeigt die Tabelle nach einem neuen Prüfgerät falsche Zeilen
            Me.PrüfgerätTableAdapter.Update(Me.TvtdbDataSet.Prüfgerät)
            ToolStripProgressBar_save.PerformStep()
            Me.PrüflingBindingSource.EndEdit()
            Me.PrüflingTableAdapter.Update(Me.TvtdbDataSet.Prüfling)
            ToolStripProgressBar_save.PerformStep()

            Me.KundeBindingSource.EndEdit()
            Me.KundeTableAdapter.Update(Me.TvtdbDataSet.Kunde)
            ToolStripProgressBar_save.PerformStep()
            Me.PrüferBindingSource.EndEdit()
            Me.PrüferBindingSource.ResetBindings(False) ' Mono: sonst zeigt die Tabelle einen neuen Prüfer nach dem Speichern zweimal
            Me.PrüferTableAdapter.Update(Me.TvtdbDataSet.Prüfer)
            ToolStripProgressBar_save.PerformStep()

            Me.PrüfungBindingSource.EndEdit()
            Me.PrüfungTableAdapter.Update(Me.TvtdbDataSet.Prüfung)
            ToolStripProgressBar_save.PerformStep()

            ' The ID table goes last so the counter raised by every add made before this save is
            ' stored with it.
            Me.IDBindingSource.EndEdit()
            Me.IDTableAdapter.Update(Me.TvtdbDataSet.ID)
        Catch ex As Exception
            ' Shows the full exception text, stack trace included, and the save carries on to the
            ' status reset.
            MsgBox(ex.ToString)
        End Try
        ToolStripStatusLabel2.Text = ""
        ToolStripStatusLabel_stat.Text = Label_Bereit.Text
        ToolStripProgressBar_save.Visible = False
    End Sub


    Private Sub PrintDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_druckeinstellung.Click
        ' Shows the print settings of the document object kept on the DruckDialog default
        ' instance, so the choices made here are the ones its printing uses.
        PrintDialog1.Document = DruckDialog.pd
        PrintDialog1.ShowDialog()
    End Sub

    Private Sub Beenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_beenden.Click, ToolStripButton_menü_beenden.Click
        Close()
    End Sub

    Private Sub FirmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_firma.Click
        ' The inner page is chosen before the outer one; each change raises Deselecting on the tab
        ' control losing its page and so triggers a save.
        TabControl1.SelectedTab = TabPage_firma
        TabControl2.SelectedTab = TabPage_stammdaten

    End Sub

    Private Sub PrüferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_prüfer.Click
        TabControl1.SelectedTab = TabPage_prüfer
        TabControl2.SelectedTab = TabPage_stammdaten

    End Sub

    Private Sub PrüfgerätToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_prüfgerät.Click
        TabControl1.SelectedTab = TabPage_prüfgerät
        TabControl2.SelectedTab = TabPage_stammdaten

    End Sub

    Private Sub KundenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_kunden.Click
        TabControl1.SelectedTab = TabPage_kunden
        TabControl2.SelectedTab = TabPage_stammdaten

    End Sub

    Private Sub PrüflingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_prüfling.Click
        ' Only the outer tab control is switched, because the Prüfling page sits directly on it.
        TabControl2.SelectedTab = TabPage_prüflinge
    End Sub

    Private Sub PrüfungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_prüfung.Click
        TabControl2.SelectedTab = TabPage_prüfung
    End Sub

    ''' <summary>
    ''' Handles the two clicks and each Timer1 tick; ShowDialog blocks until the dialog is closed.
    ''' </summary>
    Private Sub VDETesterSuchen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_menü_VDETester.Click, VDETesterSuchenToolStripMenuItem.Click, Timer1.Tick
        VDETesterDialog.ShowDialog()
    End Sub

    Private Sub DatenbankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenbankToolStripMenuItem.Click
        ' Shown modeless here, while the options menu item below opens the same default instance
        ' modally.
        OptionenDialog.Show()
    End Sub

    Private Sub ÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_über.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub Datenholen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenVonVDETesterHolenToolStripMenuItem.Click, ToolStripButton_aktprüfung_datenholen.Click, ToolStripButton_menü_datenholen.Click
        ' Both tab switches come before the dialog opens, so any save they trigger runs before the
        ' transfer begins.
        TabControl2.SelectedTab = TabPage_prüfung
        TabControl3.SelectedTab = TabPage_aktprüfung

        DatenholenDialog.ShowDialog()
    End Sub

    Private Sub VDETesterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_VDEtester.Click
        VDETesterDialog.ShowDialog()
    End Sub

    Private Sub DatenHolenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_datenholen.Click
        TabControl2.SelectedTab = TabPage_prüfung
        TabControl3.SelectedTab = TabPage_aktprüfung
        DatenholenDialog.ShowDialog()

    End Sub


    Private Sub ToolStripMenuItem_optionen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_optionen.Click
        OptionenDialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Any change of page on the three tab controls, by user or by code, saves every table first; e
    ''' is never cancelled, so the switch goes ahead even when saving failed.
    ''' </summary>
    Private Sub TabControl_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Deselecting, TabControl3.Deselecting, TabControl2.Deselecting
        Speichern_Click(sender, e)
    End Sub

    Private Sub Button_firma_logoladen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_firma_logoladen.Click
        ' Cancelling the file dialog leaves the logo unchanged.
        If (OpenFileDialog1.ShowDialog() <> DialogResult.OK) Then
            Exit Sub
        End If
        ' The limit is 200 * 1024 = 204800 bytes, so a file of exactly 204800 bytes is accepted
        ' and one of 204801 is refused.
        If FileLen(OpenFileDialog1.FileName) <= 200 * 1024 Then
            ' Reading the bytes into a MemoryStream first means the image does not keep the chosen
            ' file open.
            PictureBox_firma_logo.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            ' Mono: EndEdit übernimmt das Bild nicht (die PictureBox meldet keine Änderung)
            PictureBox_firma_logo.DataBindings("Image").WriteValue()
        Else
            MsgBox("max. " & "200kByte")
        End If
    End Sub
    ''' <summary>
    ''' Adds a Firma row, fills a placeholder name and the next ID, and then focuses the name box so
    ''' that, if it is still the active control at the next save, its text is written into the row.
    ''' </summary>
    Private Sub ToolStripButton_firma_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_firma_add.Click
        Me.FirmaBindingSource.AddNew()
        Me.FirmaBindingSource.MoveLast() ' Mono: AddNew wechselt nicht auf die neue Zeile
        TextBox_firma_name.Text = Label_Firmennameeingeben.Text
        Label_firma_id1.Text = GetNewID.ToString
        Label_firma_id1.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
        TextBox_firma_name.Focus()
    End Sub

    Private Sub ToolStripButton_firma_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_firma_löschen.Click
        ' Every delete asks first with Branding_product as the caption; with no rows the
        ' confirmation has no effect.
        Dim frage As DialogResult = MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If frage = DialogResult.Yes Then
            If Me.FirmaBindingSource.Count > 0 Then
                Me.FirmaBindingSource.RemoveCurrent()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Looks for a connected tester, reusing the port found by an earlier search, and on success
    ''' adds a Prüfgerät row filled from the tester's replies.
    ''' </summary>
    Private Sub ToolStripButton_prüfgerät_vdetestersuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfgerät_vdetestersuchen.Click
        TabControl2.SelectedTab = TabPage_stammdaten
        TabControl1.SelectedTab = TabPage_prüfgerät
        ToolStripStatusLabel6.Text = Label_suche.Text
        Dim erg As String = Nothing
        ' In VB, a String compared with Nothing also matches the empty string, so an empty port
        ' name counts as none and a new search is made.
        If port = Nothing Then
            port = GetSerialPort()
        End If
        ToolStripStatusLabel4.Text = port
        If port <> Nothing Then
            erg = getversion(port)
            If erg <> Nothing Then
                ToolStripStatusLabel6.Text = erg.Substring(2, 5)
            Else
                ' Clearing the port after an empty version reply makes the next search look for
                ' the port again instead of reusing it.
                port = Nothing
                ToolStripStatusLabel6.Text = Branding_product & Label_abgesteckt.Text
            End If

        Else
            ToolStripStatusLabel6.Text = Branding_product & Label_nichtgefunden.Text

        End If
        ' A row is added only when a port was found and the tester answered, because a missing
        ' reply cleared the port above.
        If port <> Nothing Then
            PrüfgerätBindingSource.AddNew()
            PrüfgerätBindingSource.ResetBindings(False) ' Mono: AddNew übernimmt ein vorher neues Prüfgerät, und die Tabelle zeigte es dann zweimal
            ' Mono: AddNew wechselt nicht auf die neue Zeile, und EndEdit übernimmt die Werte der Felder nicht (WriteValue unten)
            PrüfgerätBindingSource.MoveLast()
            IDLabel4.Text = GetNewID().ToString
            BezeichnungTextBox.Text = "unser Tester"
            BezeichnungTextBox.Focus()
            ' The reply must be at least 27 characters long: characters 2 to 6 give the type and
            ' characters 19 to 26 the software version, and a shorter reply makes Substring throw.
            TypTextBox.Text = erg.Substring(2, 5)
            SW_VersionTextBox.Text = erg.Substring(19, 8)
            ' Both checks run, so a type containing both markers ends up with the second picture.
            If TypTextBox.Text.Contains("TV") Then PictureBox_prüfgerät.Image = My.Resources.TV460
            If TypTextBox.Text.Contains("PGT") Then PictureBox_prüfgerät.Image = My.Resources.TaldavoPGT2
            KalibrierdatumTextBox.Text = getCalDatum(port)
            ' Writes every field binding of the current row, so the values set above reach the new
            ' Prüfgerät row before any save.
            For Each b As Binding In PrüfgerätBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        End If
    End Sub


    Private Sub ToolStripButton_prüfgerät_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfgerät_löschen.Click
        Dim frage As DialogResult = MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If frage = DialogResult.Yes Then
            If Me.PrüfgerätBindingSource.Count > 0 Then
                Me.DataGridView_prüfgerät.CancelEdit() ' Mono: sonst bliebe die Tabelle mit der offenen Bearbeitung auf der gelöschten Zeile stehen
                Me.PrüfgerätBindingSource.RemoveCurrent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a Prüfer row with a placeholder name and the next ID, like the Firma add.
    ''' </summary>
    Private Sub ToolStripButton_prüfer_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfer_add.Click
        Me.PrüferBindingSource.AddNew()
        Me.PrüferBindingSource.ResetBindings(False) ' Mono: AddNew übernimmt einen vorher neuen Prüfer, und die Tabelle zeigte ihn dann zweimal
        Me.PrüferBindingSource.MoveLast() ' Mono: AddNew wechselt nicht auf die neue Zeile
        TextBox_prüfer_name.Text = Label_eingeben.Text
        Label_prüfer_id1.Text = GetNewID.ToString
        Label_prüfer_id1.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
        TextBox_prüfer_name.Focus()

    End Sub

    Private Sub ToolStripButton_prüfer_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfer_löschen.Click
        Dim frage As DialogResult = MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If frage = DialogResult.Yes Then
            If Me.PrüferBindingSource.Count > 0 Then
                Me.DataGridView_prüfer.CancelEdit() ' Mono: sonst bliebe die Tabelle mit der offenen Bearbeitung auf der gelöschten Zeile stehen
                Me.PrüferBindingSource.RemoveCurrent()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each call builds a new DataView over Kunde and shows it in the grid only while the filter
    ''' button is checked.
    ''' </summary>
    Private Sub ToolStripTextBox_kunde_filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox_kunde_filter.TextChanged, ToolStripComboBox_kunde_filter.SelectedIndexChanged

        view = New DataView(Me.TvtdbDataSet.Tables("Kunde"))
        If ToolStripButton_kunden_filter.CheckState = CheckState.Checked Then
            view.Sort = ToolStripComboBox_kunde_filter.Text 'Key
            ' Gives a prefix match on the chosen column: column Ort and text O'B give Ort Like
            ' 'O''B%', the single quote doubled so the filter parses; empty text matches all
            ' non-null values.
            view.RowFilter = view.Sort & " Like '" & ToolStripTextBox_kunde_filter.Text.Replace("'", "''") & "%'"
            DataGridView_kunde.DataSource = view
        End If
    End Sub

    ''' <summary>
    ''' Toggles the filter; while it is on, add and delete are disabled because the grid shows the
    ''' DataView and no longer the KundeBindingSource that those buttons act on.
    ''' </summary>
    Private Sub ToolStripButton_kunden_filter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_kunden_filter.Click
        view = New DataView(Me.TvtdbDataSet.Tables("Kunde"))
        If ToolStripButton_kunden_filter.CheckState = CheckState.Checked Then
            ToolStripButton_kunden_filter.CheckState = CheckState.Unchecked
            ToolStripComboBox_kunde_filter.Visible = False
            ToolStripTextBox_kunde_filter.Visible = False
            ToolStripButton_kunde_löschen.Enabled = True
            ToolStripButton_kunde_add.Enabled = True

            ' Rebinding to KundeBindingSource brings back the unfiltered, unsorted rows.
            DataGridView_kunde.DataSource = KundeBindingSource

        Else
            ToolStripButton_kunden_filter.CheckState = CheckState.Checked
            ToolStripComboBox_kunde_filter.Visible = True
            ToolStripTextBox_kunde_filter.Visible = True
            ToolStripButton_kunde_löschen.Enabled = False
            ToolStripButton_kunde_add.Enabled = False

            ToolStripTextBox_kunde_filter_TextChanged(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Adds the Kunde row straight to the dataset table with a new ID and the placeholder text as
    ''' Kundennummer; the grid shows it through the binding source over that table.
    ''' </summary>
    Private Sub ToolStripButton_kunde_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_kunde_add.Click
        Dim MyTable As DataTable
        Dim theRow As DataRow
        MyTable = Me.TvtdbDataSet.Tables("Kunde")
        theRow = MyTable.NewRow
        theRow("ID") = Me.GetNewID()
        theRow("Kundennummer") = Me.Label_eingeben.Text
        MyTable.Rows.Add(theRow)

    End Sub

    Private Sub ToolStripButton_kunde_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_kunde_löschen.Click
        Dim frage As DialogResult = MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If frage = DialogResult.Yes Then
            If Me.KundeBindingSource.Count > 0 Then
                Me.DataGridView_kunde.CancelEdit() ' Mono: sonst bliebe die Tabelle mit der offenen Bearbeitung auf der gelöschten Zeile stehen
                Me.KundeBindingSource.RemoveCurrent()
            End If
        End If
    End Sub

    Private Sub Übernehmen_KU_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_kunden_übernehmen.Click
        ' The grid's current row is used, so the customer shown there is taken also while the
        ' filter shows the sorted DataView.
        Dim posDBK As Integer = DataGridView_kunde.CurrentCellAddress.Y
        ' CurrentCellAddress.Y is -1 when the grid has no current cell.
        If posDBK < 0 Then
            MsgBox(Label_kundeauswaehlen.Text)
            Exit Sub
        End If
        ' Hides the accept button and undoes the full row selection set when the customer lookup
        ' was started from the Prüfling grid.
        ToolStripButton_kunden_übernehmen.Visible = False
        Me.TabControl2.SelectedTab = Me.TabPage_prüflinge
        DataGridView_kunde.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
        ' Copies the customer ID (Kunde cell 0) and the customer number (Kunde cell 1) into cells
        ' 11 and 12 of the current appliance row.
        DataGridView_prüfling.Rows(DataGridView_prüfling.CurrentCellAddress.Y).Cells(11).Value = DataGridView_kunde.Rows(posDBK).Cells(0).Value
        DataGridView_prüfling.Rows(DataGridView_prüfling.CurrentCellAddress.Y).Cells(12).Value = DataGridView_kunde.Rows(posDBK).Cells(1).Value
    End Sub

    ''' <summary>
    ''' Adds a Prüfling row tied to the current customer; the ID is taken before the customer check,
    ''' so when no customer exists the counter has still gone up by one and the row is dropped.
    ''' </summary>
    Private Sub Prüfling_add_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfling_add_btn.Click
        Dim MyTable As DataTable
        Dim theRowP As DataRow
        MyTable = Me.TvtdbDataSet.Tables("Prüfling")
        theRowP = MyTable.NewRow
        theRowP("ID") = Me.GetNewID()
        theRowP("Bezeichnung") = Me.Label_eingeben.Text

        ' The binding position is used as a grid row index, which lines up only while the grid is
        ' bound to KundeBindingSource and not to the filtered view.
        Dim posDBK As Integer = Me.KundeBindingSource.Position
        If posDBK < 0 Then
            MsgBox(Label_Kundenichtvorhanden.Text)
            Exit Sub
        End If

        theRowP("KundenID") = Me.DataGridView_kunde.Rows(posDBK).Cells(0).Value
        theRowP("Kunde") = Me.DataGridView_kunde.Rows(posDBK).Cells(1).Value 'Kundennummer
        MyTable.Rows.Add(theRowP)

    End Sub

    Private Sub PrüflinglöschenBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrüflinglöschenBtn.Click
        Dim frage As DialogResult = MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If frage = DialogResult.Yes Then
            If Me.PrüflingBindingSource.Count > 0 Then
                Me.DataGridView_prüfling.CancelEdit() ' Mono: sonst bliebe die Tabelle mit der offenen Bearbeitung auf der gelöschten Zeile stehen
                Me.PrüflingBindingSource.RemoveCurrent()
            End If
        End If
    End Sub

    Private Sub PrüflingDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_prüfling.CellClick
        ' Column 12 holds the customer number; a click there opens the customer list on the row
        ' whose ID equals cell 11 and shows the accept button.
        If DataGridView_prüfling.CurrentCellAddress.X = 12 Then
            TabControl1.SelectedTab = TabPage_kunden
            TabControl2.SelectedTab = TabPage_stammdaten
            ' The row is taken from PrüflingBindingSource.Position, which is also the grid's
            ' current row after the click.
            Dim pos As Integer = Me.KundeBindingSource.Find("ID", Me.DataGridView_prüfling.Rows(PrüflingBindingSource.Position).Cells(11).Value)
            Me.KundeBindingSource.Position = pos
            DataGridView_kunde.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ToolStripButton_kunden_übernehmen.Visible = True

        End If
    End Sub

    Private Sub PrüflingDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_prüfling.CellMouseClick
        ' Mono: die Tabelle zeigt das Kontextmenü einer Spalte nie; der Rechtsklick in die Schutzklasse (er macht die Zeile schon zur aktuellen) öffnet es hier
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex = DataGridViewTextBoxColumn26.Index Then SKMenuStrip.Show(Cursor.Position)
    End Sub

    ''' <summary>
    ''' The three SK menu items write their class text into cell 4 of the current Prüfling row, and
    ''' do nothing when no row is current.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim pos As Integer = Me.PrüflingBindingSource.Position
        If pos >= 0 Then Me.DataGridView_prüfling.Rows(pos).Cells(4).Value = "SK I"
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim pos As Integer = Me.PrüflingBindingSource.Position
        If pos >= 0 Then Me.DataGridView_prüfling.Rows(pos).Cells(4).Value = "SK II"
    End Sub

    Private Sub SKIIIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SKIIIToolStripMenuItem.Click
        Dim pos As Integer = Me.PrüflingBindingSource.Position
        If pos >= 0 Then Me.DataGridView_prüfling.Rows(pos).Cells(4).Value = "SK III"
    End Sub

    Private Sub Prüfer_IDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfer_IDTextBox.TextChanged
        ' Text compared with Nothing also matches the empty string, so clearing the ID clears the
        ' shown name.
        If Prüfer_IDTextBox.Text = Nothing Then
            Me.PrüferTextBox.Text = ""
            Exit Sub
        End If

        ' Runs on every text change, including those made by bindings while moving between Prüfung
        ' rows; an ID that is not found shows a message each time.
        Dim pos As Integer = Me.PrüferBindingSource.Find("ID", Me.Prüfer_IDTextBox.Text)

        If pos > -1 Then
            ' Cell 0 of the Prüfer grid is shown as the name that goes with the ID.
            Me.PrüferTextBox.Text = Me.DataGridView_prüfer.Rows(pos).Cells(0).Value

        Else
            MessageBox.Show(Label_keinprüfer.Text)
            Me.PrüferTextBox.Text = ""
        End If
    End Sub

    Private Sub Prüfer_ändern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfer_ändern.Click
        Me.TabControl2.SelectedTab = Me.TabPage_stammdaten
        Me.TabControl1.SelectedTab = Me.TabPage_prüfer

        ' The accept button lets the chosen Prüfer row be taken back into the current Prüfung.
        ToolStripButton_prüfer_übernehmen.Visible = True
    End Sub

    Private Sub ÜbernehmenBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfer_übernehmen.Click
        Dim pos As Integer = Me.PrüferBindingSource.Position
        If pos < 0 Then
            MsgBox(Label_prüferwählen.Text)
            Exit Sub
        End If
        ToolStripButton_prüfer_übernehmen.Visible = False
        Me.TabControl2.SelectedTab = Me.TabPage_prüfung
        ' Setting the text raises TextChanged, which looks the value up in the ID column and fills
        ' the name box.
        Me.Prüfer_IDTextBox.Text = Me.DataGridView_prüfer.Rows(pos).Cells(2).Value.ToString
        ' WriteValue runs only when a Prüfung row exists, because with none the binding has no row
        ' to write to.
        If Me.PrüfungBindingSource.Count > 0 Then Me.Prüfer_IDTextBox.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
    End Sub


    Private Sub Übernehmen_PG_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_prüfgerät_übernehmen.Click
        Dim pos As Integer = Me.PrüfgerätBindingSource.Position
        If pos < 0 Then
            MsgBox(Label_prüfgerätwählen.Text)
            Exit Sub
        End If
        ToolStripButton_prüfgerät_übernehmen.Visible = False
        Me.TabControl2.SelectedTab = Me.TabPage_prüfung
        ' Cell 0 of the Prüfgerät grid is the ID that Prüfgerät_IDTextBox_TextChanged looks up.
        Me.Prüfgerät_IDTextBox.Text = Me.DataGridView_prüfgerät.Rows(pos).Cells(0).Value.ToString ' "ID" (Integer)
        If Me.PrüfungBindingSource.Count > 0 Then Me.Prüfgerät_IDTextBox.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
    End Sub

    Private Sub Prüfgerät_IDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfgerät_IDTextBox.TextChanged
        If Prüfgerät_IDTextBox.Text = Nothing Then
            Me.PrüfgerätTextBox.Text = ""
            Exit Sub
        End If
        ' The text is converted to Integer before the search, so "7" finds ID 7 and non-numeric
        ' text makes CInt throw.
        Dim pg_id As Integer = CInt(Me.Prüfgerät_IDTextBox.Text)
        Dim pos As Integer = Me.PrüfgerätBindingSource.Find("ID", pg_id)
        If pos > -1 Then
            ' Cell 1 of the Prüfgerät grid is shown as the device name.
            Me.PrüfgerätTextBox.Text = Me.DataGridView_prüfgerät.Rows(pos).Cells(1).Value
        Else
            MsgBox(Label_prüfgerätnichtgefunden.Text)
            Me.PrüfgerätTextBox.Text = ""
        End If
    End Sub

    Private Sub DataGridView_prüfgerät_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_prüfgerät.CellFormatting
        ' Mono: eine Bildzelle ohne Bild (DBNull) lässt sich sonst nicht malen
        If e.Value Is DBNull.Value Then
            ' Only DBNull cells are changed, and FormattingApplied stops any further formatting of
            ' them.
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub Prüfgerät_ändern_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfgerät_ändern_Btn.Click
        Me.TabControl2.SelectedTab = Me.TabPage_stammdaten
        Me.TabControl1.SelectedTab = Me.TabPage_prüfgerät

        ' Together with the accept handler above, lets the chosen Prüfgerät row be taken back into
        ' the current Prüfung.
        ToolStripButton_prüfgerät_übernehmen.Visible = True
    End Sub
End Class
