Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO


''' <summary>
''' A dialog that downloads measurement records from a serial-connected device and keeps the ones
''' not yet taken over in a DataTable. The table is shown in a grid and mirrored to the file
''' openDS.tvt. On load, the columns are built and any saved table is restored. The download button
''' queries the device, decodes each fixed-layout byte record into text fields, adds valid ones to
''' the table and saves it. "Übernehmen" copies the selected row into a new test record on Form_main
''' and fills in limit values. It then deletes that row through the same path as the delete button,
''' which also rewrites the file.
''' </summary>
Public Class DatenholenDialog


    ''' <summary>
    ''' Scratch fields shared by the download decoder and the take-over handler; each handler
    ''' overwrites them before use, so they carry no state from one call to the next.
    ''' </summary>
    Private dsnr_str, scanner_str, norm_str, sk_str, RPE_str, RISO_str, IERS_str, IABL_str, temp_str As String
    ''' <summary>
    ''' Backing table for OpenDSDGV and the contents of openDS.tvt; the load handler can replace
    ''' this instance with the deserialized one, and later adds, deletes and saves then act on that
    ''' replacement.
    ''' </summary>
    Private dt As New System.Data.DataTable


    ''' <summary>
    ''' Finds the port and reads the firmware version, then asks for the record count and pulls that
    ''' many records one at a time, decoding fixed byte positions as ASCII characters and
    ''' hexadecimal text; the serial port is closed at the end whatever happened before.
    ''' </summary>
    Private Sub Button_Datenholen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton_Datenholen.ButtonClick
        Dim ok As Boolean = True
        Dim meldung As String
        Dim anz As Integer
        Dim i, k As Integer

        TextBox.Clear()
        GetSerialPort()
        Form_main.ToolStripStatusLabel4.Text = Form_main.port 'Anzeige des COM-Ports in der Statusleiste
        If Form_main.port <> Nothing Then
            meldung = getversion(Form_main.port)
            ' Because meldung is a String, an empty reply compares equal to Nothing and counts as
            ' no reply; the Substring(2, 5) calls need a reply of at least seven characters.
            If meldung <> Nothing Then
                Form_main.ToolStripStatusLabel6.Text = meldung.Substring(2, 5) 'Anzeige der Firmware in der Statusleiste
                meldung = Form_main.Branding_product + " : " + meldung.Substring(2, 5)

            Else
                ' Clearing the port makes the download block below skip, so an unplugged device
                ' only produces the message.
                Form_main.port = Nothing
                meldung = Form_main.Branding_product + Label_abgesteckt.Text
            End If
        Else
            meldung = Form_main.Branding_product + Label_nichtgefunden.Text
        End If

        TextBox.AppendText(meldung + vbNewLine)

        If Form_main.port <> Nothing Then

            ' The loop counts anz down once per fetched record, so exactly anz records are
            ' requested even when some are rejected.
            anz = getAnzDatensatz(Form_main.port)
            If anz > 0 Then
                TextBox.AppendText(Label_lade.Text + anz.ToString + Label_datensaetze.Text + Form_main.Branding_product + " ..." + vbNewLine)

                Try

                    ' An exception anywhere in the loop, such as a buffer too short for the fixed
                    ' indexes or non-hex text, ends the whole loop; the records already added are
                    ' still saved below.
                    Do Until anz = 0

                        anz = anz - 1

                        Dim buffer() As Byte = getnextDatensatz(Form_main.port)

                        ok = True
                        ' The record number is three hex characters at bytes 41 to 43, e.g. "01F"
                        ' becomes "31".
                        dsnr_str = Chr(buffer(41)) + Chr(buffer(42)) + Chr(buffer(43))
                        dsnr_str = Convert.ToInt32(dsnr_str, 16).ToString
                        temp_str = ""
                        ' The scanner text is the 16 characters at bytes 2 to 17.
                        For i = 2 To 17 Step 1
                            temp_str = temp_str + Chr(buffer(i))
                        Next
                        scanner_str = temp_str
                        ' Subtracting 48 turns a digit character into its value, and letters give
                        ' larger numbers: 'B' (66) gives 18 and 'D' (68) gives 20. Any code not
                        ' listed leaves norm_str empty and marks the record invalid.
                        Select Case buffer(18) - 48
                            Case 0
                                norm_str = Label_DIN701.Text
                            Case 1 'Norm
                                norm_str = Label_DIN751anwendungsteil.Text + "B"
                            Case 9 'FixFix
                                norm_str = Label_DIN751anwendungsteil.Text + "B"
                            Case 18 'Norm
                                norm_str = Label_DIN751anwendungsteil.Text + "BF"
                            Case 3 'FlFl
                                norm_str = Label_DIN751anwendungsteil.Text + "BF"
                            Case 20 'Norm
                                norm_str = Label_DIN751anwendungsteil.Text + "CF"
                            Case 5 'synthFix
                                norm_str = Label_DIN751anwendungsteil.Text + "CF"
                            Case Else
                                norm_str = ""
                                ok = False
                        End Select

                        Select Case buffer(19) - 48
                            Case 0
                                sk_str = "SK I"
                            Case 1
                                sk_str = "SK II"
                            Case 2
                                sk_str = "SK III"
                            Case Else
                                sk_str = ""
                                ok = False
                        End Select

                        ' Byte 21 to 24 hold a four-digit hex value in thousandths, e.g. "01F4" =
                        ' 500 gives RPE "0.5" (the decimal separator follows the current culture).
                        temp_str = Chr(buffer(21)) + Chr(buffer(22)) + Chr(buffer(23)) + Chr(buffer(24))
                        k = Convert.ToInt32(temp_str, 16)


                        RPE_str = CDec(k / 1000).ToString

                        ' The scale character at byte 25 is offset by 54, so '6', '7' and '8'
                        ' select divisors 1000, 100 and 10. For example, '7' with "00C8" (200)
                        ' gives RISO "2".
                        Select Case buffer(25) - 54
                            Case 0
                                k = 1000 'v
                            Case 1
                                k = 100 'v
                            Case 2
                                k = 10 'v
                            Case Else
                                ok = False
                                k = 1
                        End Select

                        temp_str = Chr(buffer(26)) + Chr(buffer(27)) + Chr(buffer(28)) + Chr(buffer(29))
                        RISO_str = (Convert.ToInt32(temp_str, 16) / k).ToString

                        ' Here the raw character codes are compared: '0' (48), '9' (57) and 'A'
                        ' (65) select divisors 1, 1000 and 100 for IABL.
                        Select Case buffer(35)
                            Case 48
                                k = 1
                            Case 57
                                k = 1000
                            Case 65
                                k = 100
                            Case Else
                                ok = False
                                k = 1
                        End Select

                        temp_str = Chr(buffer(36)) + Chr(buffer(37)) + Chr(buffer(38)) + Chr(buffer(39))
                        IABL_str = (Convert.ToInt32(temp_str, 16) / k).ToString

                        ' Case 18 (a 'B') has an empty body, so k keeps the divisor chosen for
                        ' IABL above. '9' gives 1000, 'C' (19) gives 100 and '0' gives 1.
                        Select Case buffer(30) - 48
                            Case 18
                            Case 9
                                k = 1000 'v
                            Case 19
                                k = 100 'v
                            Case 0
                                k = 1
                            Case Else
                                ok = False
                                k = 1
                        End Select

                        temp_str = Chr(buffer(31)) + Chr(buffer(32)) + Chr(buffer(33)) + Chr(buffer(34))
                        IERS_str = (Convert.ToInt32(temp_str, 16) / k).ToString


                        ' Only records that passed every check are added to the table and then
                        ' deleted from the device; a rejected record only raises a message and is
                        ' not deleted.
                        If ok = True Then
                            'Add the dataset to show in the DataGrid
                            dt.Rows.Add(dsnr_str, scanner_str, sk_str, norm_str, RPE_str, IABL_str, IERS_str, RISO_str)
                            OpenDSDGV.DataSource = dt

                            'Delete the dataset
                            dellastDatensatz(Form_main.port)

                        Else
                            MsgBox(Label_IOError.Text)

                        End If
                    Loop

                Catch ex As Exception
                    MsgBox(Label_IOError.Text + vbNewLine + ex.ToString)

                End Try
                ' write table to file
                saveopends()
                TextBox.AppendText(Label_dsgeloescht.Text + vbNewLine)
            Else

                TextBox.AppendText(Label_nods.Text + vbNewLine)

            End If
        End If


        ' Closing is wrapped in its own Try so that an error here is reported instead of escaping
        ' the click handler.
        Try
            SerialPort1.Close() ' Schliessen der Seriellen Schnittstelle
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites openDS.tvt in the current working directory with the whole table, because
    ''' FileMode.Create truncates an existing file. It is called after each download and each
    ''' deletion, so the file follows the grid.
    ''' </summary>
    Private Sub saveopends()
        Try
            Dim bf As New BinaryFormatter()
            Dim fs As New FileStream("openDS.tvt", FileMode.Create)
            bf.Serialize(fs, dt)
            fs.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "IO Error")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight columns in the order that the take-over handler's cell indexes rely on,
    ''' then restores the saved table if the file exists.
    ''' </summary>
    Private Sub Dialog_Datenholen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox.Clear()
        TextBox.AppendText(Label_ladeunbearbeitetds.Text + vbNewLine)

        dt.Clear()
        dt.Columns.Clear()

        dt.Columns.Add(New DataColumn("DSNr"))
        dt.Columns.Add(New DataColumn("Scanner"))
        dt.Columns.Add(New DataColumn("SK"))
        dt.Columns.Add(New DataColumn("Norm"))
        dt.Columns.Add(New DataColumn("RPE"))
        dt.Columns.Add(New DataColumn("IABL"))
        dt.Columns.Add(New DataColumn("IERS"))
        dt.Columns.Add(New DataColumn("RISO"))

        OpenDSDGV.DataSource = dt

        OpenDSDGV.Columns("DSNr").Width = 40
        OpenDSDGV.Columns("DSNr").HeaderText = Label_DV_DSNR.Text
        OpenDSDGV.Columns("Scanner").Width = 125
        OpenDSDGV.Columns("Scanner").HeaderText = Label_DV_Scanner.Text
        OpenDSDGV.Columns("SK").Width = 50
        OpenDSDGV.Columns("SK").HeaderText = Label_DV_SK.Text
        OpenDSDGV.Columns("Norm").Width = 127
        OpenDSDGV.Columns("Norm").HeaderText = Label_DV_Norm.Text
        OpenDSDGV.Columns("RPE").Width = 55
        OpenDSDGV.Columns("RPE").HeaderText = Label_DV_RPE.Text
        OpenDSDGV.Columns("IABL").Width = 55
        OpenDSDGV.Columns("IABL").HeaderText = Label_DV_IABL.Text
        OpenDSDGV.Columns("IERS").Width = 55
        OpenDSDGV.Columns("IERS").HeaderText = Label_DV_IERS.Text
        OpenDSDGV.Columns("RISO").Width = 55
        OpenDSDGV.Columns("RISO").HeaderText = Label_DV_RISO.Text

        ' read table from file
        If IO.File.Exists("openDS.tvt") = True Then
            Try
                ' The OpenDSBinder is set as the formatter's Binder, so it takes part in resolving
                ' the types read from the file.
                Dim bf As New BinaryFormatter() With {.Binder = New OpenDSBinder()}
                Using fs As New FileStream("openDS.tvt", FileMode.Open)
                    ' The deserialized table replaces the dt instance, and the grid is rebound to
                    ' it.
                    dt = bf.Deserialize(fs)
                    OpenDSDGV.DataSource = dt
                End Using
                TextBox.AppendText(Label_keineeweiterends.Text + vbNewLine)

            Catch ex As Exception
                MessageBox.Show(ex.Message, "IO Error")
            End Try
        Else
            TextBox.AppendText(Label_nounbearbds.Text + vbNewLine)
        End If
    End Sub

    ''' <summary>
    ''' Takes over the selected row: reads its values, appends a new test record on Form_main, fills
    ''' in the measured values and the limits, then removes the row from the list and closes.
    ''' </summary>
    Private Sub ToolStripButton_übernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_übernehmen.Click

        Dim dbrow As Integer = OpenDSDGV.CurrentCellAddress.Y
        If dbrow < 0 Then
            Exit Sub
        End If

        ' After MoveLast, Position is the index of the last existing test record, or -1 when there
        ' is none; that record supplies the tester and device IDs.
        Form_main.PrüfungBindingSource.MoveLast()
        Dim dbrow_letzterpruefer As Integer = Form_main.PrüfungBindingSource.Position
        Dim pruefer_id As Integer
        Dim pruefgeraet_id As Integer
        If dbrow_letzterpruefer >= 0 Then
            ' If a cell value cannot be converted to Integer, only a message is shown; the IDs
            ' stay 0 and are still written below.
            Try
                pruefer_id = Form_main.PrüfungDataGridView.Rows(dbrow_letzterpruefer).Cells(2).Value
                pruefgeraet_id = Form_main.PrüfungDataGridView.Rows(dbrow_letzterpruefer).Cells(3).Value

            Catch ex As Exception
                MessageBox.Show(Label_letzterpr.Text)
            End Try
        End If
        ' The cell indexes match the column order built in the load handler: 1 Scanner, 2 SK, 3
        ' Norm, 4 RPE, 5 IABL, 6 IERS, 7 RISO.
        norm_str = OpenDSDGV.Rows(dbrow).Cells(3).Value
        RPE_str = OpenDSDGV.Rows(dbrow).Cells(4).Value
        IABL_str = OpenDSDGV.Rows(dbrow).Cells(5).Value
        IERS_str = OpenDSDGV.Rows(dbrow).Cells(6).Value
        RISO_str = OpenDSDGV.Rows(dbrow).Cells(7).Value
        sk_str = OpenDSDGV.Rows(dbrow).Cells(2).Value
        scanner_str = OpenDSDGV.Rows(dbrow).Cells(1).Value

        Form_main.PrüfungBindingSource.AddNew()
        ' Mono: AddNew wechselt nicht auf die neue Zeile, und EndEdit übernimmt die Werte der Felder nicht (WriteValue unten)
        Form_main.PrüfungBindingSource.MoveLast()

        ' The new ID comes from Form_main.GetNewID and is written into the new record's ID box.
        Form_main.IDTextBox.Text = Form_main.GetNewID() ' search for the highest value in datagridview in first column

        Form_main.NormTextBox.Text = norm_str
        Form_main.R_PETextBox.Text = RPE_str
        Form_main.I_ABLTextBox.Text = IABL_str
        Form_main.I_ERSTextBox.Text = IERS_str
        Form_main.R_ISOTextBox.Text = RISO_str
        Form_main.CheckBox_aktprüpfung_funktionsprüfungok.Checked = False
        Form_main.CheckBox_aktprüpfung_sichtprüfungok.CheckState = CheckState.Checked
        Form_main.SKTextBox.Text = sk_str
        Form_main.ScannerTextBox.Text = scanner_str

        'Datum und Zeit einsetzen
        Form_main.PrüfdatumDateTimePicker.Value = (Date.Now)


        If dbrow_letzterpruefer >= 0 Then
            Form_main.Prüfer_IDTextBox.Text = pruefer_id ' the last entries Prüfer ID
            Form_main.Prüfgerät_IDTextBox.Text = pruefgeraet_id ' the last entries Prüfgerät ID
        End If
        'if the dataset is a standard of 701/702 series, pre-set limits automatically        
        If norm_str.Contains("701") Or norm_str.Contains("702") Then

            If sk_str = "SK I" Then
                Form_main.R_PEGWTextBox.Text = "0,3"
                Form_main.R_ISOGWTextBox.Text = "1"
                Form_main.I_ERSGWTextBox.Text = "3,5"
                Form_main.I_ABLGWTextBox.Text = "3,5"
            End If
            If sk_str = "SK II" Then
                Form_main.R_PEGWTextBox.Text = ""
                Form_main.R_ISOGWTextBox.Text = "2"
                Form_main.I_ERSGWTextBox.Text = "0,5"
                Form_main.I_ABLGWTextBox.Text = "0,5"
            End If
            If sk_str = "SK III" Then
                Form_main.R_PEGWTextBox.Text = ""
                Form_main.R_ISOGWTextBox.Text = "0,25"
                Form_main.I_ERSGWTextBox.Text = ""
                Form_main.I_ABLGWTextBox.Text = ""
            End If
        End If

        'if the dataset is a standard of 751 series, pre-set limits automatically
        If norm_str.Contains("751") Then
            If sk_str = "SK I" Then
                Form_main.R_PEGWTextBox.Text = "0,3"
                Form_main.R_ISOGWTextBox.Text = "2"
                Form_main.I_ABLGWTextBox.Text = "0,5"
                Form_main.I_ERSGWTextBox.Text = "0,5"
                ' For BF the I_ERS limit overrides the 0,5 set just above with 5, and for CF it
                ' becomes 0,05; the I_ABL limit stays 0,5.
                If norm_str.Contains("BF") Then
                    Form_main.I_ERSGWTextBox.Text = "5"
                End If

                If norm_str.Contains("CF") Then
                    Form_main.I_ERSGWTextBox.Text = "0,05"
                End If

            End If
            If sk_str = "SK II" Then
                Form_main.R_PEGWTextBox.Text = ""
                Form_main.R_ISOGWTextBox.Text = "7"
                Form_main.I_ABLGWTextBox.Text = "0,5"
                Form_main.I_ERSGWTextBox.Text = "0,5"
                If norm_str.Contains("BF") Then
                    Form_main.I_ERSGWTextBox.Text = "5"
                End If
                If norm_str.Contains("CF") Then
                    Form_main.I_ERSGWTextBox.Text = "0,05"
                End If

            End If
            If sk_str = "SK III" Then
                Form_main.R_PEGWTextBox.Text = ""
                Form_main.R_ISOGWTextBox.Text = "70"
                Form_main.I_ERSGWTextBox.Text = ""
                Form_main.I_ABLGWTextBox.Text = ""
            End If
        End If

        ' Pushing each binding's value by hand puts the text box contents into the new record
        ' before EndEdit commits it.
        For Each b As Binding In Form_main.PrüfungBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Form_main.PrüfungBindingSource.EndEdit()
        ' Reusing the delete handler removes the row just taken over, because the current cell has
        ' not moved, and rewrites the file.
        loeschenBtn_Click(sender, e)

        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes through the row's DataRowView so that the row removed is the one shown, whatever the
    ''' sort order; the file is then rewritten.
    ''' </summary>
    Private Sub loeschenBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_löschen.Click
        Dim dbrow As Integer = OpenDSDGV.CurrentCellAddress.Y

        If dbrow < 0 Then
            Exit Sub
        End If

        ' delete the row shown in the grid, also when the grid is sorted
        CType(OpenDSDGV.Rows(dbrow).DataBoundItem, DataRowView).Delete()

        OpenDSDGV.DataSource = dt 'refresh

        ' write table to file
        saveopends()

    End Sub

    Private Sub OpenDSDGV_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDSDGV.SelectionChanged
        ' CurrentCellAddress.Y is the zero-based display row, or -1 when there is no current cell,
        ' so the label can show "-1".
        Label_Datensatznr.Text = Label_dsnr.Text + OpenDSDGV.CurrentCellAddress.Y.ToString + " :"
    End Sub

    Private Sub ToolStripButton_schliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_schliessen.Click
        Me.Close()
    End Sub

End Class
