<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DruckDialog
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DruckDialog))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.DruckenButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomAllButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomInButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomoutButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.Label_prf3 = New System.Windows.Forms.Label()
        Me.Label_prf2 = New System.Windows.Forms.Label()
        Me.Label_prf1 = New System.Windows.Forms.Label()
        Me.Label_ort = New System.Windows.Forms.Label()
        Me.Label_Unternehmer = New System.Windows.Forms.Label()
        Me.Label_PrüfungNICHT = New System.Windows.Forms.Label()
        Me.Label_Prüfungbestanden = New System.Windows.Forms.Label()
        Me.Label_Ergebnis = New System.Windows.Forms.Label()
        Me.Label_Monate = New System.Windows.Forms.Label()
        Me.Label_Prüfintervall = New System.Windows.Forms.Label()
        Me.Label_Schutzklasse = New System.Windows.Forms.Label()
        Me.Label_Hersteller = New System.Windows.Forms.Label()
        Me.Label_Gerät = New System.Windows.Forms.Label()
        Me.Label_Prüfer = New System.Windows.Forms.Label()
        Me.Label_Kalibrierdatum = New System.Windows.Forms.Label()
        Me.Label_Seriennummer = New System.Windows.Forms.Label()
        Me.Label_Prüfgerät = New System.Windows.Forms.Label()
        Me.Label_Prüfnummer = New System.Windows.Forms.Label()
        Me.Label_Auftragnehmer = New System.Windows.Forms.Label()
        Me.Label_kunde = New System.Windows.Forms.Label()
        Me.Label_DIN751 = New System.Windows.Forms.Label()
        Me.Label_protmed = New System.Windows.Forms.Label()
        Me.Label_DIN701 = New System.Windows.Forms.Label()
        Me.Label_prot = New System.Windows.Forms.Label()
        Me.Label_Sichtprüfung = New System.Windows.Forms.Label()
        Me.Label_OK = New System.Windows.Forms.Label()
        Me.Label_Nichtbestanden = New System.Windows.Forms.Label()
        Me.Label_Funktionsprüfung = New System.Windows.Forms.Label()
        Me.Label_Messung = New System.Windows.Forms.Label()
        Me.Label_Messwert = New System.Windows.Forms.Label()
        Me.Label_Grenzwert = New System.Windows.Forms.Label()
        Me.Label_Ergebnis1 = New System.Windows.Forms.Label()
        Me.Label_RPE = New System.Windows.Forms.Label()
        Me.Label_RISO = New System.Windows.Forms.Label()
        Me.Label_IABLG = New System.Windows.Forms.Label()
        Me.Label_IABLS = New System.Windows.Forms.Label()
        Me.Label_IERSP = New System.Windows.Forms.Label()
        Me.Label_IERSA = New System.Windows.Forms.Label()
        Me.Label_Bemerkung = New System.Windows.Forms.Label()
        Me.Label_standort = New System.Windows.Forms.Label()
        Me.Label_scannernr = New System.Windows.Forms.Label()
        Me.Label_Prüfdatum = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenButton, Me.ToolStripSeparator1, Me.ZoomAllButton, Me.ZoomInButton, Me.ZoomoutButton, Me.ToolStripSeparator2, Me.ToolStripButton5})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'DruckenButton
        '
        Me.DruckenButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DruckenButton.Image = My.Resources.Resources.printer
        resources.ApplyResources(Me.DruckenButton, "DruckenButton")
        Me.DruckenButton.Name = "DruckenButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ZoomAllButton
        '
        Me.ZoomAllButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZoomAllButton.Image = My.Resources.Resources.zoom
        resources.ApplyResources(Me.ZoomAllButton, "ZoomAllButton")
        Me.ZoomAllButton.Name = "ZoomAllButton"
        '
        'ZoomInButton
        '
        Me.ZoomInButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZoomInButton.Image = My.Resources.Resources.zoom_in
        resources.ApplyResources(Me.ZoomInButton, "ZoomInButton")
        Me.ZoomInButton.Name = "ZoomInButton"
        '
        'ZoomoutButton
        '
        Me.ZoomoutButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZoomoutButton.Image = My.Resources.Resources.zoom_out
        resources.ApplyResources(Me.ZoomoutButton, "ZoomoutButton")
        Me.ZoomoutButton.Name = "ZoomoutButton"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.cross
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'PrintPreviewControl1
        '
        resources.ApplyResources(Me.PrintPreviewControl1, "PrintPreviewControl1")
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        '
        'Label_prf3
        '
        resources.ApplyResources(Me.Label_prf3, "Label_prf3")
        Me.Label_prf3.Name = "Label_prf3"
        '
        'Label_prf2
        '
        resources.ApplyResources(Me.Label_prf2, "Label_prf2")
        Me.Label_prf2.Name = "Label_prf2"
        '
        'Label_prf1
        '
        resources.ApplyResources(Me.Label_prf1, "Label_prf1")
        Me.Label_prf1.Name = "Label_prf1"
        '
        'Label_ort
        '
        resources.ApplyResources(Me.Label_ort, "Label_ort")
        Me.Label_ort.Name = "Label_ort"
        '
        'Label_Unternehmer
        '
        resources.ApplyResources(Me.Label_Unternehmer, "Label_Unternehmer")
        Me.Label_Unternehmer.Name = "Label_Unternehmer"
        '
        'Label_PrüfungNICHT
        '
        resources.ApplyResources(Me.Label_PrüfungNICHT, "Label_PrüfungNICHT")
        Me.Label_PrüfungNICHT.Name = "Label_PrüfungNICHT"
        '
        'Label_Prüfungbestanden
        '
        resources.ApplyResources(Me.Label_Prüfungbestanden, "Label_Prüfungbestanden")
        Me.Label_Prüfungbestanden.Name = "Label_Prüfungbestanden"
        '
        'Label_Ergebnis
        '
        resources.ApplyResources(Me.Label_Ergebnis, "Label_Ergebnis")
        Me.Label_Ergebnis.Name = "Label_Ergebnis"
        '
        'Label_Monate
        '
        resources.ApplyResources(Me.Label_Monate, "Label_Monate")
        Me.Label_Monate.Name = "Label_Monate"
        '
        'Label_Prüfintervall
        '
        resources.ApplyResources(Me.Label_Prüfintervall, "Label_Prüfintervall")
        Me.Label_Prüfintervall.Name = "Label_Prüfintervall"
        '
        'Label_Schutzklasse
        '
        resources.ApplyResources(Me.Label_Schutzklasse, "Label_Schutzklasse")
        Me.Label_Schutzklasse.Name = "Label_Schutzklasse"
        '
        'Label_Hersteller
        '
        resources.ApplyResources(Me.Label_Hersteller, "Label_Hersteller")
        Me.Label_Hersteller.Name = "Label_Hersteller"
        '
        'Label_Gerät
        '
        resources.ApplyResources(Me.Label_Gerät, "Label_Gerät")
        Me.Label_Gerät.Name = "Label_Gerät"
        '
        'Label_Prüfer
        '
        resources.ApplyResources(Me.Label_Prüfer, "Label_Prüfer")
        Me.Label_Prüfer.Name = "Label_Prüfer"
        '
        'Label_Kalibrierdatum
        '
        resources.ApplyResources(Me.Label_Kalibrierdatum, "Label_Kalibrierdatum")
        Me.Label_Kalibrierdatum.Name = "Label_Kalibrierdatum"
        '
        'Label_Seriennummer
        '
        resources.ApplyResources(Me.Label_Seriennummer, "Label_Seriennummer")
        Me.Label_Seriennummer.Name = "Label_Seriennummer"
        '
        'Label_Prüfgerät
        '
        resources.ApplyResources(Me.Label_Prüfgerät, "Label_Prüfgerät")
        Me.Label_Prüfgerät.Name = "Label_Prüfgerät"
        '
        'Label_Prüfnummer
        '
        resources.ApplyResources(Me.Label_Prüfnummer, "Label_Prüfnummer")
        Me.Label_Prüfnummer.Name = "Label_Prüfnummer"
        '
        'Label_Auftragnehmer
        '
        resources.ApplyResources(Me.Label_Auftragnehmer, "Label_Auftragnehmer")
        Me.Label_Auftragnehmer.Name = "Label_Auftragnehmer"
        '
        'Label_kunde
        '
        resources.ApplyResources(Me.Label_kunde, "Label_kunde")
        Me.Label_kunde.Name = "Label_kunde"
        '
        'Label_DIN751
        '
        resources.ApplyResources(Me.Label_DIN751, "Label_DIN751")
        Me.Label_DIN751.Name = "Label_DIN751"
        '
        'Label_protmed
        '
        resources.ApplyResources(Me.Label_protmed, "Label_protmed")
        Me.Label_protmed.Name = "Label_protmed"
        '
        'Label_DIN701
        '
        resources.ApplyResources(Me.Label_DIN701, "Label_DIN701")
        Me.Label_DIN701.Name = "Label_DIN701"
        '
        'Label_prot
        '
        resources.ApplyResources(Me.Label_prot, "Label_prot")
        Me.Label_prot.Name = "Label_prot"
        '
        'Label_Sichtprüfung
        '
        resources.ApplyResources(Me.Label_Sichtprüfung, "Label_Sichtprüfung")
        Me.Label_Sichtprüfung.Name = "Label_Sichtprüfung"
        '
        'Label_OK
        '
        resources.ApplyResources(Me.Label_OK, "Label_OK")
        Me.Label_OK.Name = "Label_OK"
        '
        'Label_Nichtbestanden
        '
        resources.ApplyResources(Me.Label_Nichtbestanden, "Label_Nichtbestanden")
        Me.Label_Nichtbestanden.Name = "Label_Nichtbestanden"
        '
        'Label_Funktionsprüfung
        '
        resources.ApplyResources(Me.Label_Funktionsprüfung, "Label_Funktionsprüfung")
        Me.Label_Funktionsprüfung.Name = "Label_Funktionsprüfung"
        '
        'Label_Messung
        '
        resources.ApplyResources(Me.Label_Messung, "Label_Messung")
        Me.Label_Messung.Name = "Label_Messung"
        '
        'Label_Messwert
        '
        resources.ApplyResources(Me.Label_Messwert, "Label_Messwert")
        Me.Label_Messwert.Name = "Label_Messwert"
        '
        'Label_Grenzwert
        '
        resources.ApplyResources(Me.Label_Grenzwert, "Label_Grenzwert")
        Me.Label_Grenzwert.Name = "Label_Grenzwert"
        '
        'Label_Ergebnis1
        '
        resources.ApplyResources(Me.Label_Ergebnis1, "Label_Ergebnis1")
        Me.Label_Ergebnis1.Name = "Label_Ergebnis1"
        '
        'Label_RPE
        '
        resources.ApplyResources(Me.Label_RPE, "Label_RPE")
        Me.Label_RPE.Name = "Label_RPE"
        '
        'Label_RISO
        '
        resources.ApplyResources(Me.Label_RISO, "Label_RISO")
        Me.Label_RISO.Name = "Label_RISO"
        '
        'Label_IABLG
        '
        resources.ApplyResources(Me.Label_IABLG, "Label_IABLG")
        Me.Label_IABLG.Name = "Label_IABLG"
        '
        'Label_IABLS
        '
        resources.ApplyResources(Me.Label_IABLS, "Label_IABLS")
        Me.Label_IABLS.Name = "Label_IABLS"
        '
        'Label_IERSP
        '
        resources.ApplyResources(Me.Label_IERSP, "Label_IERSP")
        Me.Label_IERSP.Name = "Label_IERSP"
        '
        'Label_IERSA
        '
        resources.ApplyResources(Me.Label_IERSA, "Label_IERSA")
        Me.Label_IERSA.Name = "Label_IERSA"
        '
        'Label_Bemerkung
        '
        resources.ApplyResources(Me.Label_Bemerkung, "Label_Bemerkung")
        Me.Label_Bemerkung.Name = "Label_Bemerkung"
        '
        'Label_standort
        '
        resources.ApplyResources(Me.Label_standort, "Label_standort")
        Me.Label_standort.Name = "Label_standort"
        '
        'Label_scannernr
        '
        resources.ApplyResources(Me.Label_scannernr, "Label_scannernr")
        Me.Label_scannernr.Name = "Label_scannernr"
        '
        'Label_Prüfdatum
        '
        resources.ApplyResources(Me.Label_Prüfdatum, "Label_Prüfdatum")
        Me.Label_Prüfdatum.Name = "Label_Prüfdatum"
        '
        'DruckDialog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label_Prüfdatum)
        Me.Controls.Add(Me.Label_scannernr)
        Me.Controls.Add(Me.Label_standort)
        Me.Controls.Add(Me.Label_Bemerkung)
        Me.Controls.Add(Me.Label_IERSA)
        Me.Controls.Add(Me.Label_IERSP)
        Me.Controls.Add(Me.Label_IABLS)
        Me.Controls.Add(Me.Label_IABLG)
        Me.Controls.Add(Me.Label_RISO)
        Me.Controls.Add(Me.Label_RPE)
        Me.Controls.Add(Me.Label_Ergebnis1)
        Me.Controls.Add(Me.Label_Grenzwert)
        Me.Controls.Add(Me.Label_Messwert)
        Me.Controls.Add(Me.Label_Messung)
        Me.Controls.Add(Me.Label_Funktionsprüfung)
        Me.Controls.Add(Me.Label_Nichtbestanden)
        Me.Controls.Add(Me.Label_OK)
        Me.Controls.Add(Me.Label_Sichtprüfung)
        Me.Controls.Add(Me.Label_prf3)
        Me.Controls.Add(Me.Label_prf2)
        Me.Controls.Add(Me.Label_prf1)
        Me.Controls.Add(Me.Label_ort)
        Me.Controls.Add(Me.Label_Unternehmer)
        Me.Controls.Add(Me.Label_PrüfungNICHT)
        Me.Controls.Add(Me.Label_Prüfungbestanden)
        Me.Controls.Add(Me.Label_Ergebnis)
        Me.Controls.Add(Me.Label_Monate)
        Me.Controls.Add(Me.Label_Prüfintervall)
        Me.Controls.Add(Me.Label_Schutzklasse)
        Me.Controls.Add(Me.Label_Hersteller)
        Me.Controls.Add(Me.Label_Gerät)
        Me.Controls.Add(Me.Label_Prüfer)
        Me.Controls.Add(Me.Label_Kalibrierdatum)
        Me.Controls.Add(Me.Label_Seriennummer)
        Me.Controls.Add(Me.Label_Prüfgerät)
        Me.Controls.Add(Me.Label_Prüfnummer)
        Me.Controls.Add(Me.Label_Auftragnehmer)
        Me.Controls.Add(Me.Label_kunde)
        Me.Controls.Add(Me.Label_DIN751)
        Me.Controls.Add(Me.Label_protmed)
        Me.Controls.Add(Me.Label_DIN701)
        Me.Controls.Add(Me.Label_prot)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "DruckDialog"
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents DruckenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomAllButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomInButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomoutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents Label_prf3 As System.Windows.Forms.Label
    Friend WithEvents Label_prf2 As System.Windows.Forms.Label
    Friend WithEvents Label_prf1 As System.Windows.Forms.Label
    Friend WithEvents Label_ort As System.Windows.Forms.Label
    Friend WithEvents Label_Unternehmer As System.Windows.Forms.Label
    Friend WithEvents Label_PrüfungNICHT As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfungbestanden As System.Windows.Forms.Label
    Friend WithEvents Label_Ergebnis As System.Windows.Forms.Label
    Friend WithEvents Label_Monate As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfintervall As System.Windows.Forms.Label
    Friend WithEvents Label_Schutzklasse As System.Windows.Forms.Label
    Friend WithEvents Label_Hersteller As System.Windows.Forms.Label
    Friend WithEvents Label_Gerät As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfer As System.Windows.Forms.Label
    Friend WithEvents Label_Kalibrierdatum As System.Windows.Forms.Label
    Friend WithEvents Label_Seriennummer As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfgerät As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfnummer As System.Windows.Forms.Label
    Friend WithEvents Label_Auftragnehmer As System.Windows.Forms.Label
    Friend WithEvents Label_kunde As System.Windows.Forms.Label
    Friend WithEvents Label_DIN751 As System.Windows.Forms.Label
    Friend WithEvents Label_protmed As System.Windows.Forms.Label
    Friend WithEvents Label_DIN701 As System.Windows.Forms.Label
    Friend WithEvents Label_prot As System.Windows.Forms.Label
    Friend WithEvents Label_Sichtprüfung As System.Windows.Forms.Label
    Friend WithEvents Label_OK As System.Windows.Forms.Label
    Friend WithEvents Label_Nichtbestanden As System.Windows.Forms.Label
    Friend WithEvents Label_Funktionsprüfung As System.Windows.Forms.Label
    Friend WithEvents Label_Messung As System.Windows.Forms.Label
    Friend WithEvents Label_Messwert As System.Windows.Forms.Label
    Friend WithEvents Label_Grenzwert As System.Windows.Forms.Label
    Friend WithEvents Label_Ergebnis1 As System.Windows.Forms.Label
    Friend WithEvents Label_RPE As System.Windows.Forms.Label
    Friend WithEvents Label_RISO As System.Windows.Forms.Label
    Friend WithEvents Label_IABLG As System.Windows.Forms.Label
    Friend WithEvents Label_IABLS As System.Windows.Forms.Label
    Friend WithEvents Label_IERSP As System.Windows.Forms.Label
    Friend WithEvents Label_IERSA As System.Windows.Forms.Label
    Friend WithEvents Label_Bemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_standort As System.Windows.Forms.Label
    Friend WithEvents Label_scannernr As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfdatum As System.Windows.Forms.Label
End Class
