<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeriendruckDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SeriendruckDialog))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.DruckenButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomAllButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomInButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomoutButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SchliessenButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.pd = New System.Drawing.Printing.PrintDocument()
        Me.Label_sammelprot = New System.Windows.Forms.Label()
        Me.Label_DIN701 = New System.Windows.Forms.Label()
        Me.Label_Sammelmed = New System.Windows.Forms.Label()
        Me.Label_DIN751 = New System.Windows.Forms.Label()
        Me.Label_kunde = New System.Windows.Forms.Label()
        Me.Label_Auftragnehmer = New System.Windows.Forms.Label()
        Me.Label_Prüfnummer = New System.Windows.Forms.Label()
        Me.Label_Prüfgerät = New System.Windows.Forms.Label()
        Me.Label_Seriennummer = New System.Windows.Forms.Label()
        Me.Label_Kalibrierdatum = New System.Windows.Forms.Label()
        Me.Label_Prüfer = New System.Windows.Forms.Label()
        Me.Label_Gerät = New System.Windows.Forms.Label()
        Me.Label_Hersteller = New System.Windows.Forms.Label()
        Me.Label_Schutzklasse = New System.Windows.Forms.Label()
        Me.Label_Prüfintervall = New System.Windows.Forms.Label()
        Me.Label_Monate = New System.Windows.Forms.Label()
        Me.Label_Ergebnis = New System.Windows.Forms.Label()
        Me.Label_Prüfungbestanden = New System.Windows.Forms.Label()
        Me.Label_PrüfungNICHT = New System.Windows.Forms.Label()
        Me.Label_Unternehmer = New System.Windows.Forms.Label()
        Me.Label_ort = New System.Windows.Forms.Label()
        Me.Label_prf1 = New System.Windows.Forms.Label()
        Me.Label_prf2 = New System.Windows.Forms.Label()
        Me.Label_prf3 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Page = New System.Windows.Forms.NumericUpDown()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.NumericUpDown_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenButton, Me.ToolStripSeparator1, Me.ZoomAllButton, Me.ZoomInButton, Me.ZoomoutButton, Me.ToolStripSeparator2, Me.SchliessenButton})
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
        'SchliessenButton
        '
        Me.SchliessenButton.Image = My.Resources.Resources.cross
        resources.ApplyResources(Me.SchliessenButton, "SchliessenButton")
        Me.SchliessenButton.Name = "SchliessenButton"
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        resources.ApplyResources(Me.PrintPreviewControl1, "PrintPreviewControl1")
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Zoom = 0.23609923011120615R
        '
        'Label_sammelprot
        '
        resources.ApplyResources(Me.Label_sammelprot, "Label_sammelprot")
        Me.Label_sammelprot.Name = "Label_sammelprot"
        '
        'Label_DIN701
        '
        resources.ApplyResources(Me.Label_DIN701, "Label_DIN701")
        Me.Label_DIN701.Name = "Label_DIN701"
        '
        'Label_Sammelmed
        '
        resources.ApplyResources(Me.Label_Sammelmed, "Label_Sammelmed")
        Me.Label_Sammelmed.Name = "Label_Sammelmed"
        '
        'Label_DIN751
        '
        resources.ApplyResources(Me.Label_DIN751, "Label_DIN751")
        Me.Label_DIN751.Name = "Label_DIN751"
        '
        'Label_kunde
        '
        resources.ApplyResources(Me.Label_kunde, "Label_kunde")
        Me.Label_kunde.Name = "Label_kunde"
        '
        'Label_Auftragnehmer
        '
        resources.ApplyResources(Me.Label_Auftragnehmer, "Label_Auftragnehmer")
        Me.Label_Auftragnehmer.Name = "Label_Auftragnehmer"
        '
        'Label_Prüfnummer
        '
        resources.ApplyResources(Me.Label_Prüfnummer, "Label_Prüfnummer")
        Me.Label_Prüfnummer.Name = "Label_Prüfnummer"
        '
        'Label_Prüfgerät
        '
        resources.ApplyResources(Me.Label_Prüfgerät, "Label_Prüfgerät")
        Me.Label_Prüfgerät.Name = "Label_Prüfgerät"
        '
        'Label_Seriennummer
        '
        resources.ApplyResources(Me.Label_Seriennummer, "Label_Seriennummer")
        Me.Label_Seriennummer.Name = "Label_Seriennummer"
        '
        'Label_Kalibrierdatum
        '
        resources.ApplyResources(Me.Label_Kalibrierdatum, "Label_Kalibrierdatum")
        Me.Label_Kalibrierdatum.Name = "Label_Kalibrierdatum"
        '
        'Label_Prüfer
        '
        resources.ApplyResources(Me.Label_Prüfer, "Label_Prüfer")
        Me.Label_Prüfer.Name = "Label_Prüfer"
        '
        'Label_Gerät
        '
        resources.ApplyResources(Me.Label_Gerät, "Label_Gerät")
        Me.Label_Gerät.Name = "Label_Gerät"
        '
        'Label_Hersteller
        '
        resources.ApplyResources(Me.Label_Hersteller, "Label_Hersteller")
        Me.Label_Hersteller.Name = "Label_Hersteller"
        '
        'Label_Schutzklasse
        '
        resources.ApplyResources(Me.Label_Schutzklasse, "Label_Schutzklasse")
        Me.Label_Schutzklasse.Name = "Label_Schutzklasse"
        '
        'Label_Prüfintervall
        '
        resources.ApplyResources(Me.Label_Prüfintervall, "Label_Prüfintervall")
        Me.Label_Prüfintervall.Name = "Label_Prüfintervall"
        '
        'Label_Monate
        '
        resources.ApplyResources(Me.Label_Monate, "Label_Monate")
        Me.Label_Monate.Name = "Label_Monate"
        '
        'Label_Ergebnis
        '
        resources.ApplyResources(Me.Label_Ergebnis, "Label_Ergebnis")
        Me.Label_Ergebnis.Name = "Label_Ergebnis"
        '
        'Label_Prüfungbestanden
        '
        resources.ApplyResources(Me.Label_Prüfungbestanden, "Label_Prüfungbestanden")
        Me.Label_Prüfungbestanden.Name = "Label_Prüfungbestanden"
        '
        'Label_PrüfungNICHT
        '
        resources.ApplyResources(Me.Label_PrüfungNICHT, "Label_PrüfungNICHT")
        Me.Label_PrüfungNICHT.Name = "Label_PrüfungNICHT"
        '
        'Label_Unternehmer
        '
        resources.ApplyResources(Me.Label_Unternehmer, "Label_Unternehmer")
        Me.Label_Unternehmer.Name = "Label_Unternehmer"
        '
        'Label_ort
        '
        resources.ApplyResources(Me.Label_ort, "Label_ort")
        Me.Label_ort.Name = "Label_ort"
        '
        'Label_prf1
        '
        resources.ApplyResources(Me.Label_prf1, "Label_prf1")
        Me.Label_prf1.Name = "Label_prf1"
        '
        'Label_prf2
        '
        resources.ApplyResources(Me.Label_prf2, "Label_prf2")
        Me.Label_prf2.Name = "Label_prf2"
        '
        'Label_prf3
        '
        resources.ApplyResources(Me.Label_prf3, "Label_prf3")
        Me.Label_prf3.Name = "Label_prf3"
        '
        'NumericUpDown_Page
        '
        resources.ApplyResources(Me.NumericUpDown_Page, "NumericUpDown_Page")
        Me.NumericUpDown_Page.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Page.Name = "NumericUpDown_Page"
        Me.NumericUpDown_Page.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SeriendruckDialog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NumericUpDown_Page)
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
        Me.Controls.Add(Me.Label_Sammelmed)
        Me.Controls.Add(Me.Label_DIN701)
        Me.Controls.Add(Me.Label_sammelprot)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "SeriendruckDialog"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.NumericUpDown_Page, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents SchliessenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents Label_sammelprot As System.Windows.Forms.Label
    Friend WithEvents Label_DIN701 As System.Windows.Forms.Label
    Friend WithEvents Label_Sammelmed As System.Windows.Forms.Label
    Friend WithEvents Label_DIN751 As System.Windows.Forms.Label
    Friend WithEvents Label_kunde As System.Windows.Forms.Label
    Friend WithEvents Label_Auftragnehmer As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfnummer As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfgerät As System.Windows.Forms.Label
    Friend WithEvents Label_Seriennummer As System.Windows.Forms.Label
    Friend WithEvents Label_Kalibrierdatum As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfer As System.Windows.Forms.Label
    Friend WithEvents Label_Gerät As System.Windows.Forms.Label
    Friend WithEvents Label_Hersteller As System.Windows.Forms.Label
    Friend WithEvents Label_Schutzklasse As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfintervall As System.Windows.Forms.Label
    Friend WithEvents Label_Monate As System.Windows.Forms.Label
    Friend WithEvents Label_Ergebnis As System.Windows.Forms.Label
    Friend WithEvents Label_Prüfungbestanden As System.Windows.Forms.Label
    Friend WithEvents Label_PrüfungNICHT As System.Windows.Forms.Label
    Friend WithEvents Label_Unternehmer As System.Windows.Forms.Label
    Friend WithEvents Label_ort As System.Windows.Forms.Label
    Friend WithEvents Label_prf1 As System.Windows.Forms.Label
    Friend WithEvents Label_prf2 As System.Windows.Forms.Label
    Friend WithEvents Label_prf3 As System.Windows.Forms.Label
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    Friend WithEvents NumericUpDown_Page As System.Windows.Forms.NumericUpDown
End Class
