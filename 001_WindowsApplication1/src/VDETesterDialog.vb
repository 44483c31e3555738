''' <summary>
''' Reads a connected device over a serial port, writes its details into TextBox1, and lets the user
''' delete stored records. The search handler calls GetSerialPort to set Form_main.port, then asks
''' getversion for a reply string and cuts fixed positions out of it. Both delete items ask for
''' confirmation, delete through that port, and then rerun the search to refresh the record count.
''' DSlöschenBtn becomes visible only after a search gets a version reply.
''' </summary>
Public Class VDETesterDialog

    Private Sub ToolStripButton_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_close.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton_suchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_suchen.Click
        ' Disabling the button blocks a second search while this one runs, and the delete button
        ' stays hidden until a reply arrives.
        ToolStripButton_suchen.Enabled = False
        DSlöschenBtn.Visible = False
        TextBox1.Clear()
        TextBox1.AppendText(Label_suche.Text & Form_main.Branding_product & " ..." & vbNewLine)
        Dim version As String
        GetSerialPort()
        If Form_main.port <> Nothing Then
            version = getversion(Form_main.port)

            If version <> Nothing Then

                ' Fixed zero-based slices: type is characters 2–6, serial number 8–17, and
                ' software 19–26, so the reply must be at least 27 characters long.
                Form_main.ToolStripStatusLabel6.Text = version.Substring(2, 5)
                TextBox1.AppendText(Label_port.Text & Form_main.port & vbNewLine)
                TextBox1.AppendText(Label_typ.Text & (version.Substring(2, 5)) & vbNewLine)
                TextBox1.AppendText(Label_sw.Text & version.Substring(19, 8) & vbNewLine)
                TextBox1.AppendText(Label_sn.Text & version.Substring(8, 10) & vbNewLine)
                TextBox1.AppendText(Label_kaldat.Text & getCalDatum(Form_main.port) & vbNewLine)
                TextBox1.AppendText(Label_gesp.Text & getAnzDatensatz(Form_main.port) & vbNewLine)
                DSlöschenBtn.Visible = True
            Else
                ' An empty reply clears Form_main.port before Label_abgesteckt's text is appended.
                Form_main.port = Nothing
                Me.TextBox1.AppendText(Form_main.Branding_product & Label_abgesteckt.Text & vbNewLine)

            End If
        Else
            Me.TextBox1.AppendText(Form_main.Branding_product & Label_nichtgef.Text & vbNewLine)

        End If
        ToolStripButton_suchen.Enabled = True
        ' Close errors are swallowed, so closing a port that is not open does not abort the
        ' handler.
        Try
            SerialPort1.Close()
        Catch
        End Try
    End Sub

    Private Sub VDETesterDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DSlöschenBtn.Visible = False
        TextBox1.Clear()
    End Sub

    Private Sub ToolStripMenuItem_alle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_alle.Click
        If MsgBox(Label_löschensicher.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            GetSerialPort()
            delallDatensatz(Form_main.port)
            ' Rerunning the search shows the new stored-record count, and it already closes
            ' SerialPort1 before the Close below.
            ToolStripButton_suchen_Click(sender, e)
            Try
                SerialPort1.Close()
            Catch
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem_letzten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_letzten.Click
        If MsgBox(Label_letztenlöschen.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            GetSerialPort()
            dellastDatensatz(Form_main.port)
            ' Same refresh as the delete-all path, after only the last record was deleted.
            ToolStripButton_suchen_Click(sender, e)
            Try
                SerialPort1.Close()
            Catch
            End Try
        End If
    End Sub
End Class
