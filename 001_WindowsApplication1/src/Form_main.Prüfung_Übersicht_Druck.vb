' Handles the test-object (Prüfling) lookup, the pass/fail evaluation of the current test
' (Prüfung), and an overview grid of all tests with filtering and serial printing. Values are read
' from DataGridView_prüfling, PrüfungDataGridView and DataGridView_kunde by fixed column index, at
' the row index that the matching BindingSource.Find returns, so grid row order must follow
' binding-source order. A scanner number or a confirmed grid selection is written into
' Prüfling_IDTextBox, and that box's TextChanged handler then fills the detail boxes and checks
' the protection class. The overview is rebuilt by PrüfungÜbersichtKlartext from the filter
' button, the tab selection and the filter inputs, and each rebuild resets the serial-print
' counter SeriendruckAnzahl. Printing calls the Load handler of DruckDialog or SeriendruckDialog
' and then prints its pd document through a new StandardPrintController.
Partial Public Class Form_main
    Inherits Form


    Private Sub Prüfling_IDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfling_IDTextBox.TextChanged
        PrüflingTextBox.Text = ""
        Dim I As Integer, ID As Integer
        Try
            ID = CInt(Prüfling_IDTextBox.Text)
            I = Me.PrüflingBindingSource.Find("ID", ID)

        Catch
            I = -1
        End Try

        Try
            PrüflingTextBox.Text = DataGridView_prüfling.Rows(I).Cells(2).Value
        Catch ex As Exception
            PrüflingTextBox.Text = ""
        End Try

        Try
            TextBox_aktprüpfung_scanner.Text = DataGridView_prüfling.Rows(I).Cells(1).Value
        Catch ex As Exception
            TextBox_aktprüpfung_scanner.Text = ""
        End Try

        Try
            TextBox_aktprüpfung_Standort.Text = DataGridView_prüfling.Rows(I).Cells(9).Value
        Catch ex As Exception
            TextBox_aktprüpfung_Standort.Text = ""
        End Try

        Dim BPrüfling As Boolean
        Try
            ' An empty protection class (cell 4) may take the value from SKTextBox. A DBNull cell
            ' also gives "" from ToString, so it is offered as well.
            If DataGridView_prüfling.Rows(I).Cells(4).Value.ToString = "" Then
                BPrüfling = MessageBox.Show(Label_SKübernehmen.Text, Branding_product, MessageBoxButtons.YesNo) = DialogResult.Yes

                If BPrüfling = True Then
                    DataGridView_prüfling.Rows(I).Cells(4).Value = SKTextBox.Text
                End If
            End If
        Catch
        End Try

        Try
            ' This check also runs after the user declines the offer above. For example, an empty
            ' cell with SKTextBox "I" still differs, so the mismatch message then shows an empty
            ' value next to "I".
            BPrüfling = DataGridView_prüfling.Rows(I).Cells(4).Value.ToString <> SKTextBox.Text
            If BPrüfling = True Then
                MsgBox(Label_fehlersk_1.Text & DataGridView_prüfling.Rows(I).Cells(4).Value.ToString & Label_fehlersk_2.Text & SKTextBox.Text)
            End If
        Catch
        End Try

        BPrüfling = (Prüfling_IDTextBox.Text = "")
        If BPrüfling = True Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Starts pick mode: it shows the Prüfling list, shows Übernehmen_Pl_btn, moves to the current
    ''' ID and turns on full-row selection. Übernehmen_Pl_btn_Click ends this mode.
    ''' </summary>
    Private Sub Prüfling_ändern_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prüfling_ändern_btn.Click
        TabControl2.SelectedTab = TabPage_prüflinge
        TabControl1.SelectedTab = TabPage_prüfgerät

        Übernehmen_Pl_btn.Visible = True
        Dim I As Integer
        If Prüfling_IDTextBox.Text <> "" Then

            I = Me.PrüflingBindingSource.Find("ID", Prüfling_IDTextBox.Text)
            PrüflingBindingSource.Position = I
        End If
        DataGridView_prüfling.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub
    Private Sub Übernehmen_Pl_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Übernehmen_Pl_btn.Click
        Dim I As Integer, Scanner As String, BPrüfling As Boolean
        ' The row the user picked is the binding position. It is below zero only when nothing can
        ' be selected.
        I = Me.PrüflingBindingSource.Position

        If I < 0 Then
            MsgBox(Label_prüflingwählen.Text)
        Else
            Übernehmen_Pl_btn.Visible = False
            ' Clearing the box before setting it forces TextChanged to run again even when the
            ' same ID is picked twice, so the details and the protection-class check are
            ' refreshed.
            Prüfling_IDTextBox.Text = ""
            DataGridView_prüfling.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            Me.TabControl2.SelectedTab = Me.TabPage_prüfung
            Prüfling_IDTextBox.Text = DataGridView_prüfling.Rows(I).Cells(0).Value.ToString
            ' WriteValue needs a current Prüfung record to receive the value, hence the Count
            ' guard.
            If Me.PrüfungBindingSource.Count > 0 Then Prüfling_IDTextBox.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
            Scanner = DataGridView_prüfling.Rows(I).Cells(1).Value.ToString
            ' The scanner number is offered for storage only when ScannerTextBox is non-empty and
            ' differs from the Prüfling's stored value.
            BPrüfling = (Scanner <> ScannerTextBox.Text) And (ScannerTextBox.Text <> "")
            If BPrüfling = True Then
                If MessageBox.Show(Label_scannereintragen.Text, Branding_product, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    DataGridView_prüfling.Rows(I).Cells(1).Value = ScannerTextBox.Text
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, so any intermediate text that matches no Scannernummer exactly
    ''' shows the not-found message. An exact match routes through Prüfling_IDTextBox and its
    ''' TextChanged handler.
    ''' </summary>
    Private Sub ScannerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannerTextBox.TextChanged
        Dim I As Integer
        If (ScannerTextBox.Text = "") Then
            MsgBox(Label_keinescannernr.Text)
            Exit Sub
        End If
        I = Me.PrüflingBindingSource.Find("Scannernummer", ScannerTextBox.Text)
        If (I > -1) Then
            Prüfling_IDTextBox.Text = DataGridView_prüfling.Rows(I).Cells(0).Value.ToString
            If Me.PrüfungBindingSource.Count > 0 Then Prüfling_IDTextBox.DataBindings("Text").WriteValue() ' Mono: EndEdit übernimmt den Wert nicht
        Else
            MsgBox(Label_keinescannernr2.Text)
        End If
    End Sub


    ''' <summary>
    ''' PE, ERS and ABL are upper limits (fail when the value is above GW), while ISO is a lower
    ''' limit. For example, R_PE 0.35 with GW 0.3 turns red and the result becomes not passed.
    ''' </summary>
    Private Sub check_ergebnis() Handles R_PEGWTextBox.TextChanged, R_PETextBox.TextChanged, I_ABLGWTextBox.TextChanged, I_ABLTextBox.TextChanged, I_ERSGWTextBox.TextChanged, I_ERSTextBox.TextChanged, R_ISOGWTextBox.TextChanged, R_ISOTextBox.TextChanged, CheckBox_aktprüpfung_funktionsprüfungok.CheckedChanged, CheckBox_aktprüpfung_sichtprüfungok.CheckedChanged
        ' A measurement counts only when both it and its GW hold a number in the current culture;
        ' an empty or unfinished pair (for example "-") stays grey and never fails the test.
        Dim OK As Boolean = True, Wert As Decimal, GW As Decimal
        If (IsNumeric(R_PEGWTextBox.Text) And IsNumeric(R_PETextBox.Text)) Then
            Wert = R_PETextBox.Text
            GW = R_PEGWTextBox.Text
            If Wert > GW Then
                R_PETextBox.BackColor = Color.Red
                OK = False
            Else
                R_PETextBox.BackColor = Color.LightGray
            End If
        Else
            R_PETextBox.BackColor = Color.LightGray
        End If

        If (IsNumeric(R_ISOGWTextBox.Text) And IsNumeric(R_ISOTextBox.Text)) Then
            Wert = R_ISOTextBox.Text
            GW = R_ISOGWTextBox.Text
            ' Insulation resistance fails when it is below its limit: 1.5 against GW 2 turns red.
            If Wert < GW Then
                R_ISOTextBox.BackColor = Color.Red
                OK = False
            Else
                R_ISOTextBox.BackColor = Color.LightGray
            End If
        Else
            R_ISOTextBox.BackColor = Color.LightGray
        End If

        If (IsNumeric(I_ERSGWTextBox.Text) And IsNumeric(I_ERSTextBox.Text)) Then
            Wert = I_ERSTextBox.Text
            GW = I_ERSGWTextBox.Text
            If Wert > GW Then
                I_ERSTextBox.BackColor = Color.Red
                OK = False
            Else
                I_ERSTextBox.BackColor = Color.LightGray
            End If
        Else
            I_ERSTextBox.BackColor = Color.LightGray
        End If

        If (IsNumeric(I_ABLGWTextBox.Text) And IsNumeric(I_ABLTextBox.Text)) Then
            Wert = I_ABLTextBox.Text
            GW = I_ABLGWTextBox.Text
            If Wert > GW Then
                I_ABLTextBox.BackColor = Color.Red
                OK = False
            Else
                I_ABLTextBox.BackColor = Color.LightGray
            End If
        Else
            I_ABLTextBox.BackColor = Color.LightGray
        End If

        ' Passing needs no red measurement and both the visual and the function checkbox ticked.
        ' So with all measurement fields empty and both boxes ticked, the result is passed.
        If OK = True And CheckBox_aktprüpfung_sichtprüfungok.Checked = True And CheckBox_aktprüpfung_funktionsprüfungok.Checked = True Then
            Label_aktprüpfung_ergebnis1.Text = Label_bestanden.Text
            Label_aktprüpfung_ergebnis1.ForeColor = Color.Green
            CheckBox_aktprüpfung_ergebnisok.Checked = True
        Else
            Label_aktprüpfung_ergebnis1.Text = Label_nichtbestanden.Text
            Label_aktprüpfung_ergebnis1.ForeColor = Color.Red
            CheckBox_aktprüpfung_ergebnisok.Checked = False
        End If
    End Sub
    ''' <summary>Mono: ein leeres Zahlenfeld wird beim Übernehmen in die Prüfung nicht zu DBNull wie unter .NET, sondern ungültig
    ''' (dann lässt sich das Feld nicht verlassen und das Hauptfenster nicht schließen).</summary>
    Private Sub Leerfeld_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' CStr of Nothing is also "", so a null value becomes DBNull too. Any other text passes
        ' unchanged to the normal conversion.
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Shows RISO_200_TextBox only for values above 200: 250 shows it, while 200 hides it. Empty
    ''' text leaves the visibility as it was.
    ''' </summary>
    Private Sub R_ISOTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_ISOTextBox.TextChanged
        Dim Wert As Decimal
        If R_ISOTextBox.Text <> "" Then
            Wert = R_ISOTextBox.Text
            If Wert > 200 Then
                RISO_200_TextBox.Visible = True
            Else
                RISO_200_TextBox.Visible = False
            End If
        End If
    End Sub

    Private Sub PrüfunglöschenBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_aktprüfung_prüfunglöschen.Click
        If MessageBox.Show(Label_löschensicher.Text, Branding_product, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then

            ' RemoveCurrent needs a current item, so an empty list is skipped after confirmation.
            If Me.PrüfungBindingSource.Count > 0 Then
                Me.PrüfungBindingSource.RemoveCurrent()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with the Label_prüfintervall
    ''' text for every data error in the Prüfling grid.
    ''' </summary>
    Private Sub PrüflingDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView_prüfling.DataError
        MessageBox.Show(Label_prüfintervall.Text)
    End Sub

    Private Sub DruckvorschauBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_druckvorschau.Click
        If (Me.PrüfungBindingSource.Count = 0) Then
            MsgBox(Label_keineprüfung.Text)
            Exit Sub
        End If
        DruckDialog.ShowDialog()
    End Sub

    Private Sub DruckBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_druck.Click
        If (Me.PrüfungBindingSource.Count = 0) Then
            MsgBox(Label_keineprüfung.Text)
            Exit Sub
        End If

        ' Runs the dialog's Load handler directly so its document is prepared without showing the
        ' dialog.
        DruckDialog.DruckDialog_Load(sender, e)
        ' Nach einer Vorschau hängt unter Mono noch deren PrintController am Dokument.
        DruckDialog.pd.PrintController = New Drawing.Printing.StandardPrintController
        DruckDialog.pd.Print()
    End Sub

    ''' <summary>
    ''' Rebuilds the overview by walking PrüfungDataGridView rows 0 to Count-1 and adding one
    ''' overview row per test that passes the filter. Cells 0 to 5 hold the test ID, the Prüfling
    ''' ID, the Prüfer ID, the test-device ID, the test date and the norm.
    ''' </summary>
    Private Sub PrüfungÜbersichtKlartext(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Klartext für die Prüfung-Übersicht aufbereiten...
        Dim I As Integer, i_pos As Integer, i_row As Integer, i_pruefling_id As Integer, i_kunde_id As Integer
        Dim s_pruefnorm As String, i_pruefung As Integer, i_pruefer_id As Integer, i_pruefgeraet_id As Integer

        Dim dt_prüfdatum As DateTime
        Dim i_pos_alt As Integer
        Dim b_pruefungsfilter As Boolean

        Dim filter_pruefer As Integer
        Dim filter_kunde As Integer

        ' The position is restored at the end, because lookups elsewhere on the form follow
        ' PrüfungBindingSource.Position.
        i_pos_alt = PrüfungBindingSource.Position

        Prüfung_ÜbersichtDataGridView.Rows.Clear()      ' die Grid-Control leeren...
        i_row = -1
        PrüfungBindingSource.MoveFirst()
        Try
            If Me.PrüfungBindingSource.Count > 0 Then
                For I = 0 To PrüfungBindingSource.Count - 1

                    i_pruefung = PrüfungDataGridView.Rows(I).Cells(0).Value

                    Try
                        i_pruefling_id = PrüfungDataGridView.Rows(I).Cells(1).Value

                    Catch
                        ' A test without a Prüfling aborts the rebuild: the message gives the
                        ' 1-based row, and that record is opened in the current-test tab. Rows
                        ' already added stay, and the old position is not restored.
                        MsgBox(Label_prüflingfehlt.Text & (I + 1).ToString)

                        Me.PrüfungBindingSource.Position = I
                        Me.TabControl3.SelectedTab = Me.TabPage_aktprüfung
                        Exit Sub
                    End Try

                    i_pruefer_id = PrüfungDataGridView.Rows(I).Cells(2).Value
                    i_pruefgeraet_id = PrüfungDataGridView.Rows(I).Cells(3).Value
                    dt_prüfdatum = PrüfungDataGridView.Rows(I).Cells(4).Value
                    s_pruefnorm = (PrüfungDataGridView.Rows(I).Cells(5).Value)

                    ' filter auslesen
                    Try
                        ' The filter IDs are read again for every row. If conversion fails, the
                        ' previous values stay in place (0 on the first row).
                        filter_pruefer = Convert.ToInt32(CDec(IDLabel8.Text))
                        filter_kunde = Convert.ToInt32(CDec(IDLabel9.Text))
                    Catch
                        ' Convert Error, DBNull ?
                    End Try

                    i_pos = PrüflingBindingSource.Find("ID", i_pruefling_id)
                    If (i_pos > -1) Then
                        ' The customer comes from Prüfling cell 11. An unknown Prüfling gives
                        ' customer 0, which passes the filter only when the filter customer is
                        ' also 0.
                        i_kunde_id = DataGridView_prüfling.Rows(i_pos).Cells(11).Value
                    Else
                        i_kunde_id = 0
                    End If

                    b_pruefungsfilter = False


                    If PrüfungÜbersichtFilterBtn.CheckState = CheckState.Checked Then
                        ' Prüfung-Übersicht mit Filter
                        If (i_pruefer_id = filter_pruefer And s_pruefnorm.Contains(ComboBox3.Text) And filter_kunde = i_kunde_id And dt_prüfdatum > DateTimePicker.Value) = True Then
                            b_pruefungsfilter = True
                        End If
                    Else
                        ' Prüfung-Übersicht ohne Filter
                        b_pruefungsfilter = True
                    End If

                    If (b_pruefungsfilter = True) Then

                        ' Nur ausgewählte Daten anzeigen

                        Prüfung_ÜbersichtDataGridView.Rows.Add()
                        ' i_row starts at -1 and is raised after each Add, so it indexes the row
                        ' that was just appended.
                        i_row = i_row + 1

                        ' ID
                        Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("ID").Value = i_pruefung.ToString
                        ' Prüfung
                        i_pos = Me.PrüfungBindingSource.Find("ID", i_pruefung)
                        If (i_pos > -1) Then
                            ' Looking up the test's own ID returns its binding position. Cell 17
                            ' holds the PrüfNr.
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("PrüfNr").Value = PrüfungDataGridView.Rows(i_pos).Cells(17).Value.ToString
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("PrüfNr").Value = ""
                        End If

                        ' Prüfling-Name
                        i_pos = Me.PrüflingBindingSource.Find("ID", i_pruefling_id)
                        If (i_pos > -1) Then
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling").Value = DataGridView_prüfling.Rows(i_pos).Cells(2).Value.ToString
                            ' Prüfling-Hersteller
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Hersteller").Value = DataGridView_prüfling.Rows(i_pos).Cells(3).Value.ToString
                            ' Prüfling-Schutzklasse
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Schutzklasse").Value = DataGridView_prüfling.Rows(i_pos).Cells(4).Value.ToString
                            ' Prüfling-Seriennummer
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Seriennummer").Value = DataGridView_prüfling.Rows(i_pos).Cells(6).Value.ToString
                            ' Prüfling-Prüfintervall
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Prüfintervall").Value = DataGridView_prüfling.Rows(i_pos).Cells(7).Value.ToString
                            ' Prüfling-Scannernummer
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Scannernummer").Value = DataGridView_prüfling.Rows(i_pos).Cells(1).Value.ToString
                            ' Prüfling-Standort
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling_Standort").Value = DataGridView_prüfling.Rows(i_pos).Cells(9).Value.ToString

                            ' The customer is read again here, because this path skips the
                            ' filter's earlier lookup when no filter is active.
                            i_kunde_id = DataGridView_prüfling.Rows(i_pos).Cells(11).Value
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfling").Value = Label_nichtgefunden.Text
                            i_kunde_id = 0

                        End If
                        ' Kunde
                        i_pos = Me.KundeBindingSource.Find("ID", i_kunde_id)
                        If (i_pos > -1) Then
                            ' Shows customer cells 2 and 5 joined by ", ".
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Kunde").Value = DataGridView_kunde.Rows(i_pos).Cells(2).Value.ToString & ", " & DataGridView_kunde.Rows(i_pos).Cells(5).Value.ToString
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Kunde").Value = Label_unbekannt.Text
                        End If
                        ' Prüfdatum
                        i_pos = Me.PrüfungBindingSource.Find("ID", i_pruefung)
                        If (i_pos > -1) Then
                            ' FormatDateTime with ShortDate uses the current culture's short date
                            ' pattern.
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfdatum").Value = FormatDateTime(PrüfungDataGridView.Rows(i_pos).Cells(4).Value, DateFormat.ShortDate)
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfdatum").Value = Label_unbekannt.Text
                        End If

                        i_pos = Me.PrüfungBindingSource.Find("ID", i_pruefung)
                        If (i_pos > -1) Then
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfung").Value = PrüfungDataGridView.Rows(i_pos).Cells(12).Value ' Mono zeigt im Kontrollkästchen nur Boolean

                        End If

                        ' Prüfnorm
                        i_pos = Me.PrüfungBindingSource.Find("ID", i_pruefung)
                        If (i_pos > -1) Then
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfnorm").Value = PrüfungDataGridView.Rows(i_pos).Cells(5).Value.ToString
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfnorm").Value = ""
                        End If
                        ' Prüfer
                        i_pos = Me.PrüferBindingSource.Find("ID", i_pruefer_id)
                        If (i_pos > -1) Then
                            ' The Prüfer name is taken from cell 0 of the Prüfer grid.
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfer").Value = DataGridView_prüfer.Rows(i_pos).Cells(0).Value.ToString
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Prüfer").Value = ""

                        End If
                        ' Bemerkung
                        i_pos = Me.PrüfungBindingSource.Find("ID", i_pruefung)
                        If (i_pos > -1) Then
                            ' Cell 18 holds the Bemerkung.
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Bemerkung").Value = PrüfungDataGridView.Rows(i_pos).Cells(18).Value.ToString
                        Else
                            Prüfung_ÜbersichtDataGridView.Rows(i_row).Cells("Bemerkung").Value = ""
                        End If


                    End If  ' b_pruefungsfilter
                Next I
                ' The old position is restored only after a complete loop. The abort path above
                ' and exceptions caught below leave the position wherever the loop or Find left
                ' it.
                PrüfungBindingSource.Position = i_pos_alt
            End If

        Catch exc As System.Exception
            ' For example, DBNull in cells 2 to 5 makes the cast throw here. The rows added so far
            ' stay visible.
            MessageBox.Show(exc.Message, "Fehler")
        End Try
    End Sub
    Private Sub Prüfung_ÜbersichtDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prüfung_ÜbersichtDataGridView.DoubleClick
        ' Immer TabPage_aktprüfung auswählen
        Dim I As Integer, ID As Integer
        ' Auswahl der Prüfung in der Übersicht anzeigen
        If (Prüfung_ÜbersichtDataGridView.RowCount > 0) Then
            ' The overview ID column holds the test ID as text, and the implicit conversion turns
            ' it back into an Integer for Find.
            ID = Prüfung_ÜbersichtDataGridView.CurrentRow.Cells("ID").Value
            I = Me.PrüfungBindingSource.Find("ID", ID)
            If (I > -1) Then
                PrüfungBindingSource.Position = I
            Else
                MsgBox(Label_keineprüfungausgewählt.Text)
            End If
        End If
        TabControl3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' EndEdit commits the checkbox click before counting, so the toggled Seriendruck cell is
    ''' included in SeriendruckAnzahl.
    ''' </summary>
    Private Sub Prüfung_ÜbersichtDataGridView_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles Prüfung_ÜbersichtDataGridView.CellMouseUp
        Dim rv As DataGridViewRow
        ' Zähler zurücksetzen
        SeriendruckAnzahl = 0
        Prüfung_ÜbersichtDataGridView.EndEdit()
        For Each rv In Prüfung_ÜbersichtDataGridView.Rows
            If Prüfung_ÜbersichtDataGridView.Rows(rv.Index).Cells("Seriendruck").Value = True Then
                SeriendruckAnzahl = SeriendruckAnzahl + 1
            End If
        Next
        SeriendruckAnzahlLabel.Text = SeriendruckAnzahl.ToString
    End Sub


    ''' <summary>
    ''' Marks every overview row for serial printing, so the counter ends equal to the row count.
    ''' </summary>
    Private Sub ToolStripButton_allemarkieren_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton_allemarkieren.Click
        Dim rv As DataGridViewRow
        ' Zähler zurücksetzen
        SeriendruckAnzahl = 0
        Prüfung_ÜbersichtDataGridView.EndEdit()
        For Each rv In Prüfung_ÜbersichtDataGridView.Rows
            Prüfung_ÜbersichtDataGridView.Rows(rv.Index).Cells("Seriendruck").Value = True
            SeriendruckAnzahl = SeriendruckAnzahl + 1
        Next
        SeriendruckAnzahlLabel.Text = SeriendruckAnzahl.ToString
    End Sub

    ''' <summary>
    ''' Rebuilds only while the overview tab (index 1) is shown. Because Rows.Clear drops all
    ''' Seriendruck marks, the counter is reset, and this is also how
    ''' ToolStripButton_markierungaufheben clears the marks.
    ''' </summary>
    Private Sub PrüfungÜbersichtSelect_changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_markierungaufheben.Click, IDLabel8.TextChanged, IDLabel9.TextChanged, ComboBox3.SelectedIndexChanged, anwendenBtn.Click
        If Me.TabControl3.SelectedIndex = 1 Then
            Me.PrüfungÜbersichtKlartext(sender, e)

            Me.SeriendruckAnzahl = 0
            Me.SeriendruckAnzahlLabel.Text = Me.SeriendruckAnzahl.ToString
        End If
    End Sub

    Private Sub SeriendruckVorschauButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeriendruckVorschauButton.Click
        Prüfung_ÜbersichtDataGridView.EndEdit()
        ' The check uses the counter label text, which is "0" after every rebuild until rows are
        ' marked.
        If (Me.PrüfungBindingSource.Count = 0) Or (SeriendruckAnzahlLabel.Text = "0") Then
            MsgBox(Label_keineprüfungausgewählt.Text)
            Exit Sub
        End If
        SeriendruckDialog.ShowDialog()
    End Sub

    Private Sub SeriendruckDruckButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeriendruckDruckButton.Click
        Prüfung_ÜbersichtDataGridView.EndEdit()
        If (Me.PrüfungBindingSource.Count = 0) Or (SeriendruckAnzahlLabel.Text = "0") Then
            MsgBox(Label_keineprüfungausgewählt.Text)
            Exit Sub
        End If

        ' Same sequence as DruckBtn_Click: prepare through the Load handler, then print without a
        ' preview controller.
        SeriendruckDialog.SeriendruckDialog_Load(sender, e)
        SeriendruckDialog.pd.PrintController = New Drawing.Printing.StandardPrintController
        SeriendruckDialog.pd.Print()
    End Sub


    ''' <summary>
    ''' Toggles filter mode by hand: the filter panel and the serial-print controls are visible only
    ''' while the filter is on. The list is then rebuilt, and the counter reset matches the marks
    ''' that the rebuild drops.
    ''' </summary>
    Private Sub PrüfungÜbersichtFilterBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrüfungÜbersichtFilterBtn.Click
        Me.SeriendruckAnzahl = 0
        Me.SeriendruckAnzahlLabel.Text = Me.SeriendruckAnzahl.ToString

        If PrüfungÜbersichtFilterBtn.CheckState = CheckState.Checked Then
            PrüfungÜbersichtFilterBtn.CheckState = CheckState.Unchecked
            Panel1.Visible = False
            SeriendruckVorschauButton.Visible = False
            SeriendruckDruckButton.Visible = False
            ToolStripLabel4.Visible = False
        Else
            PrüfungÜbersichtFilterBtn.CheckState = CheckState.Checked
            Panel1.Visible = True
            SeriendruckVorschauButton.Visible = True
            SeriendruckDruckButton.Visible = True
            ToolStripLabel4.Visible = True
        End If
        Call PrüfungÜbersichtKlartext(sender, e)

    End Sub

    Private Sub NormTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormTextBox.TextChanged
        ' Any norm text containing the substring "751" shows both leakage-current labels.
        If NormTextBox.Text.Contains("751") Then
            Label_aktprüpfung_patientenableitstrom.Visible = True
            Label_aktprüpfung_geraeteableitstrom.Visible = True
        Else
            Label_aktprüpfung_patientenableitstrom.Visible = False
            Label_aktprüpfung_geraeteableitstrom.Visible = False
        End If
    End Sub

    Private Sub SpracheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpracheToolStripMenuItem.Click
        ' ShowDialog blocks until the language dialog closes. The export and import dialogs below
        ' open without blocking.
        DialogSprache.ShowDialog()
    End Sub
    Private Sub TabControl3_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl3.Selected
        ' Dock is set again on every tab change, while the rebuild runs only for
        ' TabPage_übersicht.
        Prüfung_ÜbersichtDataGridView.Dock = DockStyle.Fill
        If TabControl3.SelectedTab Is TabPage_übersicht Then
            Call PrüfungÜbersichtKlartext(sender, e)
        End If
    End Sub

    Private Sub ToolStripMenuItem_export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_export.Click
        ExportDialog.Show()
    End Sub

    Private Sub ImportToolStripMenuItem_Import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem_Import.Click
        ImportDialog.Show()
    End Sub


End Class
