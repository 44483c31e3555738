''' <summary>
''' Renders a multi-page collective test report for preview and printing. Each page repeats a
''' header, a customer and contractor block, a test-instrument block, a signature block and a
''' footer. Below these come up to sdperpage device boxes, one per overview grid row whose
''' Seriendruck cell is True. pd_PrintPage reads its data from Form_main's controls and grids and
''' uses the class fields as a cursor that carries over between page calls. The load handler and the
''' print button reset that cursor before the preview or printer run begins. The remaining handlers
''' only change the preview's zoom and start page.
''' </summary>
Public Class SeriendruckDialog

    ''' <summary>
    ''' Counts PrintPage calls in the current run; when the last grid row is reached it becomes the
    ''' page selector's maximum.
    ''' </summary>
    Private pagecounter As Integer
    ''' <summary>
    ''' Number of device boxes placed on the current page; it is set back to zero when a row does
    ''' not fit.
    ''' </summary>
    Private spcounter As Integer
    ''' <summary>
    ''' With a top margin of 60 and a PageBounds.Y of 0, ykasten4 is 347, so seven 82-high boxes end
    ''' at 347 + 7 * 82 = 921, which is exactly ykasten5, the signature box.
    ''' </summary>
    Private sdperpage As Integer = 7
    ''' <summary>
    ''' Index of the next Prüfung_ÜbersichtDataGridView row to examine; it survives between
    ''' PrintPage calls so each page resumes where the previous one stopped.
    ''' </summary>
    Private akt_Seriendruck_row As Integer
    Private pageready As Boolean

    ''' <summary>
    ''' Draws one page: first the fixed blocks, then marked rows from akt_Seriendruck_row onward,
    ''' until the page is full or the grid ends. HasMorePages tells the print framework whether to
    ''' call again.
    ''' </summary>
    Sub pd_PrintPage( _
        ByVal sender As System.Object, _
        ByVal ev As System.Drawing.Printing.PrintPageEventArgs) _
    Handles pd.PrintPage

        Dim graphic As Graphics = ev.Graphics
        Dim objFont As New Font("Arial", 12)
        Dim objFont2 As New Font("Arial", 10)
        Dim objFont3 As New Font("Arial", 6)
        Dim pen As New System.Drawing.Pen(Brushes.Black, 2)
        ' Wie im DruckDialog: Mono setzt Text auf dem Drucker in Punkt, darum dort in Punkt auf 1/100 Zoll verkleinert.
        If Not pd.PrintController.IsPreview AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            graphic.PageUnit = GraphicsUnit.Point
            graphic.Transform = New Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
        End If

        Dim akt_kd_pos As Integer
        Dim kundenname As String
        Dim kundenstrasse As String
        Dim kundenplz As String
        Dim kundenort As String

        Dim prüfgeräte_pos As Integer
        Dim PrüfgeräteSeriennummer As String
        Dim PrüfgeräteDatum As String
        Dim Prüfgerätname As String

        Dim db_version As String
        Dim version As String
        Dim unternehmer As String

        ' Setup flexible printing area
        Dim leftMargin As Single = 0
        Dim topMargin As Single = 0

        ' Example: with 60 margins and a zero page offset, leftMargin and topMargin are both 60.
        leftMargin = ev.PageBounds.X + ev.MarginBounds.X
        topMargin = ev.PageBounds.Y + ev.MarginBounds.Y


        ' The box width assumes the right margin equals the left margin (Mono leaves PrintableArea empty).
        Dim sw As Single = ev.PageBounds.Width - (2 * (ev.MarginBounds.X))

        ' Vertical text offsets inside a box, 25 units apart; ysg5 places the location label lower
        ' in the signature box.
        Dim ysg As Integer = 10
        Dim ysg1 As Integer = 35
        Dim ysg2 As Integer = 60
        Dim ysg3 As Integer = 85
        Dim ysg4 As Integer = 110
        Dim ysg5 As Integer = 135
        Dim ysg6 As Integer = 160
        Dim ysg7 As Integer = 185

        ' Column x positions relative to the left margin; the contractor block uses xclm4 - 50,
        ' which is leftMargin + 250.
        Dim xmarginleft As Single = leftMargin
        Dim xclm2 As Single = leftMargin + 350
        Dim xclm3 As Single = leftMargin + 130
        Dim xclm4 As Single = leftMargin + 300
        Dim xclm5 As Single = leftMargin + 400
        Dim xclm6 As Single = leftMargin + 480

        ' Box heights. Each ykasten top is the previous top plus its height, except ykasten5,
        ' which is a fixed absolute 921.
        Dim ysec1 As Single = 70
        Dim ysec2 As Single = 135
        Dim ysec3 As Single = 82
        Dim ysec31 As Single = 82
        Dim ysec4 As Single = 160
        Dim ykasten1 As Single = topMargin
        Dim ykasten2 As Single = ykasten1 + ysec1
        Dim ykasten3 As Single = ykasten2 + ysec2
        Dim ykasten4 As Single = ykasten3 + ysec3
        Dim ykasten5 As Single = 921
        Dim ykasten6 As Single = ykasten5 + ysec4

        ev.Graphics.DrawRectangle(pen, xmarginleft, ykasten1, sw, ysec1)
        ' The two checks are independent: a ComboBox3 text containing neither substring leaves the
        ' title box empty.
        If Form_main.ComboBox3.Text.Contains("70") Then
            ev.Graphics.DrawString(Me.Label_sammelprot.Text, objFont, Brushes.Black, xmarginleft + 5, ykasten1 + ysg)
            ev.Graphics.DrawString(Me.Label_DIN701.Text, objFont, Brushes.Black, xmarginleft + 5, ykasten1 + ysg1)
        End If
        If Form_main.ComboBox3.Text.Contains("751") Then
            ev.Graphics.DrawString(Me.Label_Sammelmed.Text, objFont, Brushes.Black, xmarginleft + 5, ykasten1 + ysg)
            ev.Graphics.DrawString(Me.Label_DIN751.Text, objFont, Brushes.Black, xmarginleft + 5, ykasten1 + ysg1)
        End If

        ev.Graphics.DrawRectangle(pen, xmarginleft, ykasten2, sw, ysec2)
        ev.Graphics.DrawString(Me.Label_kunde.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten2 + ysg)
        ' IDLabel9 must hold an ID present in KundeBindingSource. The returned binding-source
        ' position is used directly as a grid row index, so grid row order must match the binding
        ' source.
        akt_kd_pos = Form_main.KundeBindingSource.Find("ID", Form_main.IDLabel9.Text)
        kundenname = Form_main.DataGridView_kunde.Rows(akt_kd_pos).Cells(2).Value.ToString
        kundenstrasse = Form_main.DataGridView_kunde.Rows(akt_kd_pos).Cells(3).Value.ToString
        kundenplz = Form_main.DataGridView_kunde.Rows(akt_kd_pos).Cells(4).Value.ToString
        kundenort = Form_main.DataGridView_kunde.Rows(akt_kd_pos).Cells(5).Value.ToString
        ev.Graphics.DrawString(kundenname, objFont2, Brushes.Black, xmarginleft + 5, ykasten2 + ysg2)
        ev.Graphics.DrawString(kundenstrasse, objFont2, Brushes.Black, xmarginleft + 5, ykasten2 + ysg3)
        ev.Graphics.DrawString(kundenplz + " " + kundenort, objFont2, Brushes.Black, xmarginleft + 5, ykasten2 + ysg4)

        ev.Graphics.DrawString(Me.Label_Auftragnehmer.Text & " (" & Me.Label_Prüfnummer.Text & Form_main.PrüfnummerTextBox.Text & ")", objFont2, Brushes.Black, xclm4 - 50, ykasten2 + ysg)
        ev.Graphics.DrawString(Form_main.TextBox_firma_name.Text, objFont2, Brushes.Black, xclm4 - 50, ykasten2 + ysg1)
        ev.Graphics.DrawString(Form_main.TextBox_firma_strasse.Text, objFont2, Brushes.Black, xclm4 - 50, ykasten2 + ysg2)
        ev.Graphics.DrawString(Form_main.TextBox_firma_plz.Text + " " + Form_main.TextBox_firma_ort.Text, objFont2, Brushes.Black, xclm4 - 50, ykasten2 + ysg3)
        ev.Graphics.DrawString("tel.: " + Form_main.TextBox_firma_telefon.Text + "; fax: " + Form_main.TextBox_firma_fax.Text, objFont2, Brushes.Black, xclm4 - 50, ykasten2 + ysg4)
        ' Drawn at fixed absolute coordinates, not derived from the margins; with 60 margins the
        ' image starts inside the customer box, whose span is 130 to 265.
        If Form_main.PictureBox_firma_logo.Image IsNot Nothing Then
            ev.Graphics.DrawImage(Form_main.PictureBox_firma_logo.Image, 600, 138, 110, 120)
        End If

        'ab hier fängt der 2. entry Kasten an
        'prüfgerätedaten anzeigen
        If Form_main.Prüfgerät_IDTextBox.Text <> "" Then
            prüfgeräte_pos = Form_main.PrüfgerätBindingSource.Find("ID", Form_main.Prüfgerät_IDTextBox.Text)
            If prüfgeräte_pos > -1 Then
                PrüfgeräteSeriennummer = Form_main.DataGridView_prüfgerät.Rows(prüfgeräte_pos).Cells(5).Value.ToString
                PrüfgeräteDatum = Form_main.DataGridView_prüfgerät.Rows(prüfgeräte_pos).Cells(4).Value.ToString
                Prüfgerätname = Form_main.DataGridView_prüfgerät.Rows(prüfgeräte_pos).Cells(2).Value.ToString
            Else
                PrüfgeräteSeriennummer = ""
                PrüfgeräteDatum = ""
                Prüfgerätname = ""
            End If
        End If

        ev.Graphics.DrawRectangle(pen, xmarginleft, ykasten3, sw, ysec3)
        ev.Graphics.DrawString(Me.Label_Prüfgerät.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten3 + ysg)
        ev.Graphics.DrawString(Prüfgerätname, objFont2, Brushes.Black, xclm3 + 5, ykasten3 + ysg)
        ev.Graphics.DrawString(Me.Label_Seriennummer.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten3 + ysg1)
        ev.Graphics.DrawString(PrüfgeräteSeriennummer, objFont2, Brushes.Black, xclm3 + 5, ykasten3 + ysg1)
        ev.Graphics.DrawString(Me.Label_Kalibrierdatum.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten3 + ysg2)
        ' Keeps only the first ten characters, so a date-time string loses any time part that
        ' follows the date.
        ev.Graphics.DrawString(Strings.Left(PrüfgeräteDatum, 10), objFont2, Brushes.Black, xclm3 + 5, ykasten3 + ysg2)

        ev.Graphics.DrawString(Me.Label_Prüfer.Text + " " + Form_main.ComboBox2.Text, objFont2, Brushes.Black, xclm2 + 5, ykasten3 + ysg)


        'im nächsten Kasten werden die Namen eingetragen 
        ev.Graphics.DrawRectangle(pen, xmarginleft, ykasten5, sw, ysec4)
        ev.Graphics.DrawString(Me.Label_Prüfer.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten5 + ysg)
        ev.Graphics.DrawString(Me.Label_Unternehmer.Text, objFont2, Brushes.Black, xclm2 + 5, ykasten5 + ysg)
        ev.Graphics.DrawString(Me.Label_ort.Text, objFont2, Brushes.Black, xclm2 + 5, ykasten5 + ysg5)

        ' The database version is taken from the first row, so that grid must hold at least one
        ' row.
        db_version = Form_main.DataGridView_firma_id.Rows(0).Cells(1).Value.ToString
        ' Version and company name come from the assembly metadata and feed the footer line.
        version = "Version " & My.Application.Info.Version.ToString
        unternehmer = My.Application.Info.CompanyName

        ' The footer sits at ykasten6 + ysg, which is 921 + 160 + 10 = 1091.
        ev.Graphics.DrawString(Me.Label_prf1.Text & Form_main.Branding_title & " - " & version & Me.Label_prf2.Text & db_version & Me.Label_prf3.Text & unternehmer, objFont3, Brushes.Black, xmarginleft + 5, ykasten6 + ysg)

        ' Counted before rows are placed, so even a page that finds no marked rows increments the
        ' count.
        pagecounter += 1
        pageready = False

        ' Each pass examines one grid row; rows whose Seriendruck cell is not True are skipped
        ' without using a box. The grid must contain at least one row, because row
        ' akt_Seriendruck_row is read before any end test.
        While pageready = False
            If Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Seriendruck").Value = True Then

                spcounter += 1
                ' Example: the eighth marked row met on a page raises spcounter to 8, which
                ' exceeds 7, so it is not drawn here.
                If spcounter <= sdperpage Then
                    ' Box n starts at ykasten4 + (n - 1) * 82; with 60 margins the third box
                    ' starts at 347 + 164 = 511.
                    ev.Graphics.DrawRectangle(pen, xmarginleft, ykasten4 + (spcounter - 1) * ysec31, sw, ysec31)
                    ev.Graphics.DrawString(Me.Label_Gerät.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg)
                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling").Value.ToString, objFont2, Brushes.Black, xclm3 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg)

                    ev.Graphics.DrawString(Me.Label_Hersteller.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)
                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Hersteller").Value.ToString, objFont2, Brushes.Black, xclm3 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)

                    ev.Graphics.DrawString(Me.Label_Seriennummer.Text, objFont2, Brushes.Black, xmarginleft + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg2)
                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Seriennummer").Value.ToString, objFont2, Brushes.Black, xclm3 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg2)

                    ev.Graphics.DrawString(Me.Label_Schutzklasse.Text, objFont2, Brushes.Black, xclm4 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg)
                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Schutzklasse").Value.ToString, objFont2, Brushes.Black, xclm5 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg)

                    ev.Graphics.DrawString(Me.Label_Prüfintervall.Text, objFont2, Brushes.Black, xclm4 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)
                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Prüfintervall").Value.ToString + Me.Label_Monate.Text, objFont2, Brushes.Black, xclm5 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)

                    ev.Graphics.DrawString(Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Scannernummer").Value.ToString + " / " + Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfling_Standort").Value.ToString, objFont2, Brushes.Black, xclm4 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg2)

                    ev.Graphics.DrawString(Me.Label_Ergebnis.Text + " (" + Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfdatum").Value + "):", objFont2, Brushes.Black, xclm6 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg)
                    ' A True Prüfung cell prints the passed label; any other value prints the
                    ' failed label.
                    If Form_main.Prüfung_ÜbersichtDataGridView.Rows(akt_Seriendruck_row).Cells.Item("Prüfung").Value = True Then
                        ev.Graphics.DrawString(Me.Label_Prüfungbestanden.Text, objFont2, Brushes.Black, xclm6 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)
                    Else
                        ev.Graphics.DrawString(Me.Label_PrüfungNICHT.Text, objFont2, Brushes.Black, xclm6 + 5, ykasten4 + (spcounter - 1) * ysec31 + ysg1)
                    End If
                Else
                    ' The decrement cancels the increment that follows the If, so the row that did
                    ' not fit is examined again and becomes the first box on the next page.
                    akt_Seriendruck_row = akt_Seriendruck_row - 1
                    pageready = True
                    spcounter = 0
                    ' Requests another PrintPage call, which resumes at the restored row index
                    ' with spcounter already zero.
                    ev.HasMorePages = True
                End If

            End If
            akt_Seriendruck_row = akt_Seriendruck_row + 1

            ' Runs after every row, including after an overflow. Because the overflowing row index
            ' was restored first, an overflow on the last row does not end the run, and that row
            ' is printed on the following page.
            If akt_Seriendruck_row = Form_main.Prüfung_ÜbersichtDataGridView.Rows.Count Then
                NumericUpDown_Page.Maximum = pagecounter

                pageready = True
                ev.HasMorePages = False
            End If

        End While
        ' The fonts and the pen are created on every page call, so they are released here at the
        ' end of each call.
        objFont.Dispose() : objFont2.Dispose() : objFont3.Dispose() : pen.Dispose()

    End Sub


    Private Sub SchliessenButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SchliessenButton.Click
        ' The document is disposed before the dialog closes; nothing else in this class uses pd
        ' afterwards.
        pd.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the row cursor and counters, because InvalidatePreview makes the preview render the
    ''' document again starting with the first PrintPage call.
    ''' </summary>
    Public Sub SeriendruckDialog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        akt_Seriendruck_row = 0
        pagecounter = 0
        spcounter = 0
        Try

            ' Margins are in hundredths of an inch. They define MarginBounds, from which the page
            ' handler derives leftMargin, topMargin and the box width.
            Dim aMargins As New Printing.Margins(60, 60, 60, 60)
            pd.DefaultPageSettings.Margins = aMargins
            ' Display the preview for Count rows
            PrintPreviewControl1.StartPage = 0
            PrintPreviewControl1.Columns = 1
            PrintPreviewControl1.Document = pd
            PrintPreviewControl1.AutoZoom = True
            PrintPreviewControl1.InvalidatePreview()

        Catch ex As Exception
            MessageBox.Show("An error occurred while printing", ex.ToString())
        End Try
    End Sub

    Private Sub ZoomAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomAllButton.Click
        Me.PrintPreviewControl1.AutoZoom = True
    End Sub

    Private Sub PrintPreviewControl1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrintPreviewControl1.MouseWheel
        ' A positive delta zooms in by 0.05; there is no upper limit here.
        If e.Delta > 0 Then
            PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom + 0.05
        End If
        ' Zooming out only happens while the zoom is above 0.1, so repeated steps stop at a value
        ' above 0.05 and no larger than about 0.1.
        If e.Delta < 0 And PrintPreviewControl1.Zoom > 0.1 Then
            PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom - 0.05
        End If
    End Sub

    Private Sub ZoomInButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomInButton.Click
        PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom + 0.05
    End Sub

    Private Sub ZoomoutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomoutButton.Click
        If PrintPreviewControl1.Zoom > 0.1 Then
            PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom - 0.05
        End If
    End Sub

    ''' <summary>
    ''' The printer run starts with the same cursor reset as the preview, because the preview run
    ''' leaves the cursor at the end of the grid.
    ''' </summary>
    Private Sub DruckenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenButton.Click
        Form_main.PrintDialog1.Document = pd
        If Form_main.PrintDialog1.ShowDialog() = DialogResult.OK Then
            akt_Seriendruck_row = 0
            pagecounter = 0
            spcounter = 0
            Try
                Dim aMargins As New Printing.Margins(60, 60, 60, 60)
                pd.DefaultPageSettings.Margins = aMargins
                ' Monos Vorschau lässt ihren PrintController am Dokument stehen.
                pd.PrintController = New Printing.StandardPrintController
                Form_main.PrintDialog1.Document.Print()
            Catch ex As Exception
                MessageBox.Show("An error occurred while printing", ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The selector counts pages from 1 while StartPage is zero-based; any value of 1 or less shows
    ''' the first page.
    ''' </summary>
    Private Sub NumericUpDown_Page_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Page.ValueChanged
        If NumericUpDown_Page.Value > 1 Then
            PrintPreviewControl1.StartPage = Convert.ToInt32(NumericUpDown_Page.Value - 1)
        Else
            PrintPreviewControl1.StartPage = 0
        End If
    End Sub

End Class
