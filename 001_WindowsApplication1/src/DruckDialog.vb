' Draws a one-page test report with measured values, limits and pass/fail verdicts. The report is
' shown in a print preview and can be sent to a printer. On load the form hooks pd_PrintPage to
' the shared PrintDocument pd, sets 60-unit margins and gives pd to PrintPreviewControl1. Each
' render, whether preview or real print, reads the current state of Form_main's text boxes, check
' boxes and grids, so the output always matches the main form at that moment. The page is a stack
' of boxes whose top edges are running sums of fixed heights. The zoom handlers change the preview
' scale in 0.05 steps.
Imports System.Drawing.Printing
Imports System.Drawing.Text

Public Class DruckDialog
    ''' <summary>
    ''' Shared by every handler here: Load registers the page handler and margins on it, the preview
    ''' renders it, and DruckenButton_Click hands it to the print dialog and prints it.
    ''' </summary>
    Public pd As New Drawing.Printing.PrintDocument


    ''' <summary>
    ''' Runs once per rendered page, for the preview and for the real print. It draws eight outlined
    ''' boxes with a fixed layout. It never sets a page count above one, so the report is always
    ''' exactly one page.
    ''' </summary>
    Public Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        ' Holds the index returned by each BindingSource.Find call; -1 means not found, and that
        ' row's values are then skipped.
        Dim ind As Integer

        Dim g As System.Drawing.Graphics = ev.Graphics
        Dim font As New Font("Arial", 12)
        Dim font1 As New Font("Arial", 10)
        Dim font2 As New Font("Arial", 6)
        ' Mono (libgdiplus) setzt Text auf dem Drucker in Punkt statt in 1/100 Zoll, Linien aber richtig:
        ' dort in Punkt zeichnen und auf 1/100 Zoll verkleinern, dann gleicht der Druck der Vorschau.
        If Not pd.PrintController.IsPreview AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' Worked example: 100 units of 1/100 inch equal 72 points, so the 0.72 matrix turns a
            ' margin of 60 into 43.2 points, which is the same 0.6 inch as in the preview.
            g.PageUnit = GraphicsUnit.Point
            g.Transform = New Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
        End If
        Dim myPen As Pen

        myPen = New Pen(Brushes.Black, 2)
        Dim prf_intervall, kunde_id, firma_name, firma_strasse, firma_ort As String
        Dim prf_firma_ort As String

        ' X and Y are the top-left corner of the content. With the 60 margins set in Load and a
        ' PageBounds origin of 0, both are 60.
        Dim X, Y, width As Single

        ' Our tabs and label locations.
        Dim xTextTab, xUnternehmerTab, xWertTab, xMesswertTab, xGrenzwertTab, xErgebnisTab As Single

        X = ev.PageBounds.X + ev.MarginBounds.X
        Y = ev.PageBounds.Y + ev.MarginBounds.Y
        ' The boxes span the page width less one margin on each side (Mono leaves PrintableArea
        ' empty). With a page width of 827 and a 60 margin, width is 827 - 120 = 707.
        width = ev.PageBounds.Width - 2 * ev.MarginBounds.X


        ' Row offsets inside a box, 25 apart: row 0 at 10, then 35, 60 and so on up to 185. Eight
        ' rows fill the 210-high measurement box.
        Dim text_default_oben As Integer = 10
        Dim text_default_1 As Integer = 35
        Dim text_default_2 As Integer = 60
        Dim text_default_3 As Integer = 85
        Dim text_default_4 As Integer = 110
        Dim text_default_5 As Integer = 135
        Dim text_default_6 As Integer = 160
        Dim text_default_7 As Integer = 185

        ' Column positions relative to the left margin. xUnternehmerTab (350) sits between the
        ' measured-value (300) and limit (400) columns.
        xTextTab = X
        xUnternehmerTab = X + 350
        xWertTab = X + 130
        xMesswertTab = X + 300
        xGrenzwertTab = X + 400
        xErgebnisTab = X + 500

        'variabeln der hoehe für die aufteilung in oberen und unteren teil

        'oberer teil
        Dim prüfungsart_hoehe, rechnungsbetreff_hoehe, prüfer_hoehe, gerät_hoehe, messung_hoehe, bemerkung_hoehe, prüfungen_hoehe As Single

        ' The seven upper boxes add up to 830 units, and the feedback box adds 160.
        prüfungsart_hoehe = 70
        rechnungsbetreff_hoehe = 135
        prüfer_hoehe = 110
        gerät_hoehe = 135
        messung_hoehe = 210
        bemerkung_hoehe = 110
        prüfungen_hoehe = 60

        'unterer teil
        Dim feedback_hoehe As Single

        feedback_hoehe = 160

        'oberer teil: erste linie
        Dim y_start, y_prüfungsart_hoehe, y_rechnungsbetreff_hoehe, y_prüfer_hoehe, y_gerät_hoehe, y_messung_hoehe, y_bemerkung_hoehe, y_prüfungen_hoehe As Single
        ' Each y_* value is the bottom edge of the box it is named after and the top of the next
        ' box. With Y = 60 they are 130, 265, 375, 510, 720, 830 and 890, and y_feedback_hoehe is
        ' 1050.
        y_start = Y

        y_prüfungsart_hoehe = y_start + prüfungsart_hoehe
        y_rechnungsbetreff_hoehe = y_prüfungsart_hoehe + rechnungsbetreff_hoehe
        y_prüfer_hoehe = y_rechnungsbetreff_hoehe + prüfer_hoehe
        y_gerät_hoehe = y_prüfer_hoehe + gerät_hoehe
        y_messung_hoehe = y_gerät_hoehe + messung_hoehe
        y_bemerkung_hoehe = y_messung_hoehe + bemerkung_hoehe
        y_prüfungen_hoehe = y_bemerkung_hoehe + prüfungen_hoehe

        'unterer teil
        Dim y_feedback_hoehe As Single
        y_feedback_hoehe = y_prüfungen_hoehe + feedback_hoehe


        'oberer teil: neue zeile: "Art der Prüfung"
        g.DrawRectangle(myPen, xTextTab, y_start, width, prüfungsart_hoehe)

        ' Which header pair is printed depends on a substring of the norm text. If the text
        ' contains neither "70" nor "751", the box stays empty.
        If Form_main.NormTextBox.Text.Contains("70") Then


            g.DrawString(Label_prot.Text, font, Brushes.Black, xTextTab + 5, y_start + text_default_oben)
            g.DrawString(Label_DIN701.Text, font, Brushes.Black, xTextTab + 5, y_start + text_default_1)

        End If
        If Form_main.NormTextBox.Text.Contains("751") Then
            g.DrawString(Label_protmed.Text, font, Brushes.Black, xTextTab + 5, y_start + text_default_oben)
            g.DrawString(Label_DIN751.Text, font, Brushes.Black, xTextTab + 5, y_start + text_default_1)

        End If


        'oberer teil: neue zeile: "Rechnungsbetreff"
        g.DrawRectangle(myPen, xTextTab, y_prüfungsart_hoehe, width, rechnungsbetreff_hoehe)

        g.DrawString(Label_kunde.Text, font1, Brushes.Black, xTextTab + 5, y_prüfungsart_hoehe + text_default_oben)

        ' Lookup chain: the test-item ID gives a row index in PrüflingBindingSource. That same
        ' index is then used on DataGridView_prüfling, so the grid rows must be in the binding
        ' source's order. Cell 11 of that row is the customer ID, which is looked up again in
        ' KundeBindingSource. Cells 2 to 5 of the customer row give the three address lines.
        If Not Form_main.Prüfling_IDTextBox.Text = "" Then
            ind = Form_main.PrüflingBindingSource.Find("ID", Form_main.Prüfling_IDTextBox.Text)
            If ind > -1 Then

                kunde_id = Form_main.DataGridView_prüfling.Rows(ind).Cells(11).Value.ToString
                ind = Form_main.KundeBindingSource.Find("ID", kunde_id)
                If ind > -1 Then
                    firma_name = Form_main.DataGridView_kunde.Rows(ind).Cells(2).Value.ToString
                    firma_strasse = Form_main.DataGridView_kunde.Rows(ind).Cells(3).Value.ToString
                    firma_ort = Form_main.DataGridView_kunde.Rows(ind).Cells(4).Value.ToString
                    prf_firma_ort = Form_main.DataGridView_kunde.Rows(ind).Cells(5).Value.ToString

                    g.DrawString(firma_name, font1, Brushes.Black, xTextTab + 5, y_prüfungsart_hoehe + text_default_2)
                    g.DrawString(firma_strasse, font1, Brushes.Black, xTextTab + 5, y_prüfungsart_hoehe + text_default_3)
                    g.DrawString(firma_ort & " " & prf_firma_ort, font1, Brushes.Black, xTextTab + 5, y_prüfungsart_hoehe + text_default_4)

                End If

            End If
        End If

        ' Right-hand half of the same box, at X + 250 (310 with the default margin). It holds the
        ' firm's own address and phone data, taken directly from Form_main's text boxes.
        g.DrawString(Label_Auftragnehmer.Text & " (" & Label_Prüfnummer.Text & Form_main.PrüfnummerTextBox.Text & ")", font1, Brushes.Black, xMesswertTab - 50, y_prüfungsart_hoehe + text_default_oben)
        g.DrawString(Form_main.TextBox_firma_name.Text, font1, Brushes.Black, xMesswertTab - 50, y_prüfungsart_hoehe + text_default_1)
        g.DrawString(Form_main.TextBox_firma_strasse.Text, font1, Brushes.Black, xMesswertTab - 50, y_prüfungsart_hoehe + text_default_2)
        g.DrawString(Form_main.TextBox_firma_plz.Text & " " & Form_main.TextBox_firma_ort.Text, font1, Brushes.Black, xMesswertTab - 50, y_prüfungsart_hoehe + text_default_3)
        g.DrawString("tel.: " & Form_main.TextBox_firma_telefon.Text & "; fax: " & Form_main.TextBox_firma_fax.Text, font1, Brushes.Black, xMesswertTab - 50, y_prüfungsart_hoehe + text_default_4)

        ' The logo uses absolute page coordinates, not X/Y, so it does not move with the margins.
        ' With Y = 60 its span of 138 to 258 lies inside this box's 130 to 265.
        If Not Form_main.PictureBox_firma_logo.Image Is Nothing Then
            g.DrawImage(Form_main.PictureBox_firma_logo.Image, 600, 138, 110, 120)
        End If

        ' These rows land in the Prüfer box: it starts at y_rechnungsbetreff_hoehe, and row 3 (85)
        ' is inside its 110 height. Drawing before the rectangle is fine because the rectangle is
        ' only an outline.
        g.DrawString(Label_Prüfer.Text, font1, Brushes.Black, xTextTab + 5, y_rechnungsbetreff_hoehe + text_default_3)
        g.DrawString(Form_main.PrüferTextBox.Text, font1, Brushes.Black, xWertTab + 5, y_rechnungsbetreff_hoehe + text_default_3)

        'oberer teil: neue zeile: "Prüfer"
        g.DrawRectangle(myPen, xTextTab, y_rechnungsbetreff_hoehe, width, prüfer_hoehe)

        ' Three label rows for the test instrument. The firma_* variables are reused here as
        ' scratch strings for the instrument grid's cells 5, 4 and 2.
        g.DrawString(Label_Prüfgerät.Text, font1, Brushes.Black, xTextTab + 5, y_rechnungsbetreff_hoehe + text_default_oben)
        g.DrawString(Label_Seriennummer.Text, font1, Brushes.Black, xTextTab + 5, y_rechnungsbetreff_hoehe + text_default_1)
        g.DrawString(Label_Kalibrierdatum.Text, font1, Brushes.Black, xTextTab + 5, y_rechnungsbetreff_hoehe + text_default_2)

        If Not Form_main.Prüfgerät_IDTextBox.Text = "" Then
            ind = Form_main.PrüfgerätBindingSource.Find("ID", Form_main.Prüfgerät_IDTextBox.Text)
            If ind > -1 Then

                firma_name = Form_main.DataGridView_prüfgerät.Rows(ind).Cells(5).Value.ToString
                firma_strasse = Form_main.DataGridView_prüfgerät.Rows(ind).Cells(4).Value.ToString
                firma_ort = Form_main.DataGridView_prüfgerät.Rows(ind).Cells(2).Value.ToString

                g.DrawString(firma_name, font1, Brushes.Black, xWertTab + 5, y_rechnungsbetreff_hoehe + text_default_1)
                ' Strings.Left keeps the first 10 characters, or the whole string if it is
                ' shorter.
                g.DrawString(Strings.Left(firma_strasse, 10), font1, Brushes.Black, xWertTab + 5, y_rechnungsbetreff_hoehe + text_default_2)
                g.DrawString(firma_ort, font1, Brushes.Black, xWertTab + 5, y_rechnungsbetreff_hoehe + text_default_oben)

            End If
        End If

        'oberer teil: neue zeile: "Gerät"
        g.DrawRectangle(myPen, xTextTab, y_prüfer_hoehe, width, gerät_hoehe)

        ' Five item labels run down the left column. The scanner number and location labels sit in
        ' rows 3 and 4 of the measured-value column, and the item's cells 1 and 9 are printed
        ' beside them further down.
        g.DrawString(Label_Gerät.Text, font1, Brushes.Black, xTextTab + 5, y_prüfer_hoehe + text_default_oben)
        g.DrawString(Label_Hersteller.Text, font1, Brushes.Black, xTextTab + 5, y_prüfer_hoehe + text_default_1)
        g.DrawString(Label_Seriennummer.Text, font1, Brushes.Black, xTextTab + 5, y_prüfer_hoehe + text_default_2)
        g.DrawString(Label_Schutzklasse.Text, font1, Brushes.Black, xTextTab + 5, y_prüfer_hoehe + text_default_3)
        g.DrawString(Label_Prüfintervall.Text, font1, Brushes.Black, xTextTab + 5, y_prüfer_hoehe + text_default_4)
        g.DrawString(Label_scannernr.Text, font1, Brushes.Black, xMesswertTab + 5, y_prüfer_hoehe + text_default_3)
        g.DrawString(Label_standort.Text, font1, Brushes.Black, xMesswertTab + 5, y_prüfer_hoehe + text_default_4)


        ' The item is looked up again by the same ID. This time kunde_id holds cell 6 of the item
        ' row, not a customer ID.
        If Not Form_main.Prüfling_IDTextBox.Text = "" Then
            ind = Form_main.PrüflingBindingSource.Find("ID", Form_main.Prüfling_IDTextBox.Text)
            If ind > -1 Then

                firma_name = Form_main.DataGridView_prüfling.Rows(ind).Cells(2).Value.ToString
                firma_strasse = Form_main.DataGridView_prüfling.Rows(ind).Cells(3).Value.ToString
                kunde_id = Form_main.DataGridView_prüfling.Rows(ind).Cells(6).Value.ToString
                firma_ort = Form_main.DataGridView_prüfling.Rows(ind).Cells(4).Value.ToString
                prf_intervall = Form_main.DataGridView_prüfling.Rows(ind).Cells(7).Value.ToString

                g.DrawString(firma_name, font1, Brushes.Black, xWertTab + 5, y_prüfer_hoehe + text_default_oben)
                g.DrawString(firma_strasse, font1, Brushes.Black, xWertTab + 5, y_prüfer_hoehe + text_default_1)
                g.DrawString(kunde_id, font1, Brushes.Black, xWertTab + 5, y_prüfer_hoehe + text_default_2)
                g.DrawString(firma_ort, font1, Brushes.Black, xWertTab + 5, y_prüfer_hoehe + text_default_3)
                ' The interval from cell 7 is joined directly to the unit label text, with no
                ' separator.
                g.DrawString(prf_intervall & Label_Monate.Text, font1, Brushes.Black, xWertTab + 5, y_prüfer_hoehe + text_default_4)

                firma_name = Form_main.DataGridView_prüfling.Rows(ind).Cells(1).Value.ToString
                firma_strasse = Form_main.DataGridView_prüfling.Rows(ind).Cells(9).Value.ToString

                g.DrawString(firma_name, font1, Brushes.Black, xGrenzwertTab + 5, y_prüfer_hoehe + text_default_3)
                g.DrawString(firma_strasse, font1, Brushes.Black, xGrenzwertTab + 5, y_prüfer_hoehe + text_default_4)

            End If
        End If


        'oberer teil: neue zeile: "Messung"
        g.DrawRectangle(myPen, xTextTab, y_gerät_hoehe, width, messung_hoehe)

        ' The measurement box layout: rows 0 and 1 hold the visual and function checks from the
        ' check boxes, row 2 holds the norm text (751 only), row 3 the column headers, and rows 4
        ' to 7 the four measurements.
        g.DrawString(Label_Sichtprüfung.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_oben)
        If Form_main.CheckBox_aktprüpfung_sichtprüfungok.Checked Then
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xWertTab + 5, y_gerät_hoehe + text_default_oben)
        Else
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xWertTab + 5, y_gerät_hoehe + text_default_oben)
        End If
        g.DrawString(Label_Prüfdatum.Text, font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_oben)
        ' DateTimePicker.Text is the date as the picker currently displays it.
        g.DrawString(Form_main.PrüfdatumDateTimePicker.Text, font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_oben)
        g.DrawString(Label_Funktionsprüfung.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_1)
        If Form_main.CheckBox_aktprüpfung_funktionsprüfungok.Checked Then
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xWertTab + 5, y_gerät_hoehe + text_default_1)
        Else
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xWertTab + 5, y_gerät_hoehe + text_default_1)
        End If
        If Form_main.NormTextBox.Text.Contains("751") Then
            g.DrawString(Form_main.NormTextBox.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_2)

        End If
        g.DrawString(Label_Messung.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_3)
        g.DrawString(Label_Messwert.Text, font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_3)
        g.DrawString(Label_Grenzwert.Text, font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_3)
        g.DrawString(Label_Ergebnis1.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_3)

        g.DrawString(Label_RPE.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_4)
        g.DrawString(Form_main.R_PETextBox.Text & " Ohm", font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_4)
        g.DrawString(Form_main.R_PEGWTextBox.Text & " Ohm", font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_4)
        ' The verdict comes from the background colour of the value box on Form_main: red prints
        ' failed, and any other colour prints OK. The main form must therefore have coloured the
        ' box before printing.
        If Form_main.R_PETextBox.BackColor = Color.Red Then
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_4)
        Else
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_4)
        End If

        g.DrawString(Label_RISO.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_5)
        ' While the >200 box is visible, a fixed ">200 MOhm" is printed instead of the typed
        ' value. The verdict still comes from R_ISOTextBox's colour.
        If Form_main.RISO_200_TextBox.Visible Then
            g.DrawString(">200 MOhm", font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_5)
        Else
            g.DrawString(Form_main.R_ISOTextBox.Text & " MOhm", font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_5)
        End If

        g.DrawString(Form_main.R_ISOGWTextBox.Text & " MOhm", font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_5)
        If Form_main.R_ISOTextBox.BackColor = Color.Red Then
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_5)
        Else
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_5)
        End If

        ' The norm text decides which leakage-current label is used, the same way as the header
        ' rows at the top.
        If Form_main.NormTextBox.Text.Contains("751") Then
            g.DrawString(Label_IABLG.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_6)
        Else
            g.DrawString(Label_IABLS.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_6)
        End If

        g.DrawString(Form_main.I_ABLTextBox.Text & " mA", font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_6)
        g.DrawString(Form_main.I_ABLGWTextBox.Text & " mA", font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_6)
        If Form_main.I_ABLTextBox.BackColor = Color.Red Then
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_6)
        Else
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_6)
        End If

        If Form_main.NormTextBox.Text.Contains("751") Then
            g.DrawString(Label_IERSP.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_7)
        Else
            g.DrawString(Label_IERSA.Text, font1, Brushes.Black, xTextTab + 5, y_gerät_hoehe + text_default_7)
        End If

        g.DrawString(Form_main.I_ERSTextBox.Text & " mA", font1, Brushes.Black, xMesswertTab + 5, y_gerät_hoehe + text_default_7)
        g.DrawString(Form_main.I_ERSGWTextBox.Text & " mA", font1, Brushes.Black, xGrenzwertTab + 5, y_gerät_hoehe + text_default_7)
        If Form_main.I_ERSTextBox.BackColor = Color.Red Then
            g.DrawString(Label_Nichtbestanden.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_7)
        Else
            g.DrawString(Label_OK.Text, font1, Brushes.Black, xErgebnisTab + 5, y_gerät_hoehe + text_default_7)
        End If

        'oberer teil: neue zeile: "Bemerkung"
        g.DrawRectangle(myPen, xTextTab, y_messung_hoehe, width, bemerkung_hoehe)

        g.DrawString(Label_Bemerkung.Text, font1, Brushes.Black, xTextTab + 5, y_messung_hoehe + text_default_oben)
        ' The remark is drawn at a point, not in a rectangle. It is therefore not wrapped to the
        ' box width, and long text can run past the right border; line breaks in the text still
        ' start new lines.
        g.DrawString(Form_main.TextBox_aktprüpfung_bemerkung.Text, font1, Brushes.Black, xTextTab + 5, y_messung_hoehe + text_default_1)

        'oberer teil: neue zeile: "Prüfungen durchgeführt"
        g.DrawRectangle(myPen, xTextTab, y_bemerkung_hoehe, width, prüfungen_hoehe)

        g.DrawString(Label_Ergebnis.Text, font1, Brushes.Black, xTextTab + 5, y_bemerkung_hoehe + text_default_oben)
        ' The overall result is copied as text from the main form's result label, not worked out
        ' here.
        g.DrawString(Form_main.Label_aktprüpfung_ergebnis1.Text, font1, Brushes.Black, xWertTab + 5, y_bemerkung_hoehe + text_default_oben)

        'unterer Teil: Erste Zeile: "Feedback"

        g.DrawRectangle(myPen, xTextTab, y_prüfungen_hoehe, width, feedback_hoehe)

        ' Label positions for the tester and contractor entries, plus a place label at row 5, in
        ' the 160-high lower box.
        g.DrawString(Label_Prüfer.Text, font1, Brushes.Black, xTextTab + 5, y_prüfungen_hoehe + text_default_oben)
        g.DrawString(Label_Unternehmer.Text, font1, Brushes.Black, xUnternehmerTab + 5, y_prüfungen_hoehe + text_default_oben)
        g.DrawString(Label_ort.Text, font1, Brushes.Black, xUnternehmerTab + 5, y_prüfungen_hoehe + text_default_5)

        Dim db_version, version, unternehmer As String
        ' Needs at least one row in DataGridView_firma_id, because cell 1 of row 0 is read
        ' unconditionally.
        db_version = Form_main.DataGridView_firma_id.Rows(0).Cells(1).Value.ToString

        ' The assembly version and company name come from the application's assembly info.
        version = (String.Format("Version {0}", My.Application.Info.Version.ToString))
        unternehmer = My.Application.Info.CompanyName
        ' A 6-point footer line built from label fragments. It is drawn below the last box, at
        ' y_feedback_hoehe + 10 (1060 with the default margin).
        g.DrawString(Label_prf1.Text & Form_main.Branding_title & " - " & version & Label_prf2.Text & db_version & Label_prf3.Text & unternehmer, font2, Brushes.Black, xTextTab + 5, y_feedback_hoehe + text_default_oben)

        ' Ends the job after this page. The font and pen objects are created per render and
        ' released here.
        ev.HasMorePages = False
        font.Dispose() : font1.Dispose() : font2.Dispose() : myPen.Dispose()

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Margins of 60 on every side become MarginBounds in pd_PrintPage and so set X, Y and width
    ''' there. InvalidatePreview makes the preview render again with the handler in place.
    ''' </summary>
    Public Sub DruckDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'druckdialog in abhängigkeit zum messstatus laden
        Try
            AddHandler pd.PrintPage, AddressOf pd_PrintPage
            Dim ma As New Drawing.Printing.Margins(60, 60, 60, 60)

            pd.DefaultPageSettings.Margins = ma
            PrintPreviewControl1.Document = pd
            ' Monos Vorschau hat ohne das Zoom 0 (statt 0,3) und hält es bei AutoZoom nicht nach: Vergrößern gäbe 0,05.
            PrintPreviewControl1.Zoom = 0.3
            PrintPreviewControl1.AutoZoom = True
            PrintPreviewControl1.InvalidatePreview()
        Catch ex As Exception
            ' Any failure while setting up the preview is shown as the full exception text.
            MessageBox.Show(ex.ToString, "An error occurred while printing")
        End Try
    End Sub

    ''' <summary>
    ''' Setting Zoom in the other handlers switches AutoZoom off. This turns fit-to-window back on.
    ''' </summary>
    Private Sub ZoomAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomAllButton.Click
        PrintPreviewControl1.AutoZoom = True

    End Sub

    ''' <summary>
    ''' Scrolling up adds 0.05 with no upper limit. Scrolling down subtracts 0.05 only while Zoom is
    ''' above 0.1. From 0.3, four steps reach about 0.1; if rounding leaves it just above 0.1, one
    ''' more step gives 0.05.
    ''' </summary>
    Private Sub PrintPreviewControl1_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PrintPreviewControl1.MouseWheel
        If e.Delta > 0 Then
            PrintPreviewControl1.Zoom += 0.05
        End If
        If e.Delta < 0 And PrintPreviewControl1.Zoom > 0.1 Then
            PrintPreviewControl1.Zoom -= 0.05
        End If
    End Sub

    ''' <summary>
    ''' Same step as the mouse wheel, with no upper limit.
    ''' </summary>
    Private Sub ZoomInButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomInButton.Click
        PrintPreviewControl1.Zoom += 0.05
    End Sub

    ''' <summary>
    ''' Same lower bound as the mouse wheel, so the button and wheel stop at the same zoom.
    ''' </summary>
    Private Sub ZoomoutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomoutButton.Click
        If PrintPreviewControl1.Zoom > 0.1 Then
            PrintPreviewControl1.Zoom -= 0.05
        End If
    End Sub

    ''' <summary>
    ''' The print dialog writes the chosen printer into pd. A StandardPrintController has IsPreview
    ''' False and shows no status dialog, so the Mono point-scaling branch in pd_PrintPage applies
    ''' to the real print.
    ''' </summary>
    Private Sub DruckenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenButton.Click
        Form_main.PrintDialog1.Document = pd
        If Form_main.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Monos Vorschau lässt ihren PrintController am Dokument stehen.
            pd.PrintController = New StandardPrintController
            pd.Print()
        End If
    End Sub
End Class
