<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatenholenDialog
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatenholenDialog))
Me.ToolStrip = New System.Windows.Forms.ToolStrip
Me.ToolStripSplitButton_Datenholen = New System.Windows.Forms.ToolStripSplitButton
Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
Me.Label_Datensatznr = New System.Windows.Forms.ToolStripLabel
Me.ToolStripButton_übernehmen = New System.Windows.Forms.ToolStripButton
Me.ToolStripButton_löschen = New System.Windows.Forms.ToolStripButton
Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
Me.ToolStripButton_schliessen = New System.Windows.Forms.ToolStripButton
Me.TextBox = New System.Windows.Forms.TextBox
Me.OpenDSDGV = New System.Windows.Forms.DataGridView
Me.Label_abgesteckt = New System.Windows.Forms.Label
Me.Label_nichtgefunden = New System.Windows.Forms.Label
Me.Label_lade = New System.Windows.Forms.Label
Me.Label_datensaetze = New System.Windows.Forms.Label
Me.Label_DIN701 = New System.Windows.Forms.Label
Me.Label_DIN751anwendungsteil = New System.Windows.Forms.Label
Me.Label_dsgeloescht = New System.Windows.Forms.Label
Me.Label_nods = New System.Windows.Forms.Label
Me.Label_ladeunbearbeitetds = New System.Windows.Forms.Label
Me.Label_keineeweiterends = New System.Windows.Forms.Label
Me.Label_nounbearbds = New System.Windows.Forms.Label
Me.Label_dsnr = New System.Windows.Forms.Label
Me.Label_DV_DSNR = New System.Windows.Forms.Label
Me.Label_DV_Scanner = New System.Windows.Forms.Label
Me.Label_DV_SK = New System.Windows.Forms.Label
Me.Label_DV_Norm = New System.Windows.Forms.Label
Me.Label_DV_RPE = New System.Windows.Forms.Label
Me.Label_DV_IABL = New System.Windows.Forms.Label
Me.Label_DV_IERS = New System.Windows.Forms.Label
Me.Label_DV_RISO = New System.Windows.Forms.Label
Me.Label_letzterpr = New System.Windows.Forms.Label
Me.Label_IOError = New System.Windows.Forms.Label
Me.ToolStrip.SuspendLayout()
CType(Me.OpenDSDGV, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'ToolStrip
'
Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton_Datenholen, Me.ToolStripSeparator1, Me.Label_Datensatznr, Me.ToolStripButton_übernehmen, Me.ToolStripButton_löschen, Me.ToolStripSeparator2, Me.ToolStripButton_schliessen})
resources.ApplyResources(Me.ToolStrip, "ToolStrip")
Me.ToolStrip.Name = "ToolStrip"
'
'ToolStripSplitButton_Datenholen
'
Me.ToolStripSplitButton_Datenholen.Image = My.Resources.Resources.bullet_go
resources.ApplyResources(Me.ToolStripSplitButton_Datenholen, "ToolStripSplitButton_Datenholen")
Me.ToolStripSplitButton_Datenholen.Name = "ToolStripSplitButton_Datenholen"
'
'ToolStripSeparator1
'
Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
'
'Label_Datensatznr
'
Me.Label_Datensatznr.Name = "Label_Datensatznr"
resources.ApplyResources(Me.Label_Datensatznr, "Label_Datensatznr")
'
'ToolStripButton_übernehmen
'
Me.ToolStripButton_übernehmen.Image = My.Resources.Resources.disk
Me.ToolStripButton_übernehmen.Name = "ToolStripButton_übernehmen"
resources.ApplyResources(Me.ToolStripButton_übernehmen, "ToolStripButton_übernehmen")
'
'ToolStripButton_löschen
'
Me.ToolStripButton_löschen.Image = My.Resources.Resources.delete
Me.ToolStripButton_löschen.Name = "ToolStripButton_löschen"
resources.ApplyResources(Me.ToolStripButton_löschen, "ToolStripButton_löschen")
'
'ToolStripSeparator2
'
Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
'
'ToolStripButton_schliessen
'
Me.ToolStripButton_schliessen.Image = My.Resources.Resources.cross
Me.ToolStripButton_schliessen.Name = "ToolStripButton_schliessen"
resources.ApplyResources(Me.ToolStripButton_schliessen, "ToolStripButton_schliessen")
'
'TextBox
'
resources.ApplyResources(Me.TextBox, "TextBox")
Me.TextBox.Name = "TextBox"
'
'OpenDSDGV
'
Me.OpenDSDGV.AllowUserToAddRows = False
Me.OpenDSDGV.AllowUserToDeleteRows = False
Me.OpenDSDGV.AllowUserToOrderColumns = True
Me.OpenDSDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
resources.ApplyResources(Me.OpenDSDGV, "OpenDSDGV")
Me.OpenDSDGV.MultiSelect = False
Me.OpenDSDGV.Name = "OpenDSDGV"
Me.OpenDSDGV.ReadOnly = True
Me.OpenDSDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
'
'Label_abgesteckt
'
resources.ApplyResources(Me.Label_abgesteckt, "Label_abgesteckt")
Me.Label_abgesteckt.Name = "Label_abgesteckt"
'
'Label_nichtgefunden
'
resources.ApplyResources(Me.Label_nichtgefunden, "Label_nichtgefunden")
Me.Label_nichtgefunden.Name = "Label_nichtgefunden"
'
'Label_lade
'
resources.ApplyResources(Me.Label_lade, "Label_lade")
Me.Label_lade.Name = "Label_lade"
'
'Label_datensaetze
'
resources.ApplyResources(Me.Label_datensaetze, "Label_datensaetze")
Me.Label_datensaetze.Name = "Label_datensaetze"
'
'Label_DIN701
'
resources.ApplyResources(Me.Label_DIN701, "Label_DIN701")
Me.Label_DIN701.Name = "Label_DIN701"
'
'Label_DIN751anwendungsteil
'
resources.ApplyResources(Me.Label_DIN751anwendungsteil, "Label_DIN751anwendungsteil")
Me.Label_DIN751anwendungsteil.Name = "Label_DIN751anwendungsteil"
'
'Label_dsgeloescht
'
resources.ApplyResources(Me.Label_dsgeloescht, "Label_dsgeloescht")
Me.Label_dsgeloescht.Name = "Label_dsgeloescht"
'
'Label_nods
'
resources.ApplyResources(Me.Label_nods, "Label_nods")
Me.Label_nods.Name = "Label_nods"
'
'Label_ladeunbearbeitetds
'
resources.ApplyResources(Me.Label_ladeunbearbeitetds, "Label_ladeunbearbeitetds")
Me.Label_ladeunbearbeitetds.Name = "Label_ladeunbearbeitetds"
'
'Label_keineeweiterends
'
resources.ApplyResources(Me.Label_keineeweiterends, "Label_keineeweiterends")
Me.Label_keineeweiterends.Name = "Label_keineeweiterends"
'
'Label_nounbearbds
'
resources.ApplyResources(Me.Label_nounbearbds, "Label_nounbearbds")
Me.Label_nounbearbds.Name = "Label_nounbearbds"
'
'Label_dsnr
'
resources.ApplyResources(Me.Label_dsnr, "Label_dsnr")
Me.Label_dsnr.Name = "Label_dsnr"
'
'Label_DV_DSNR
'
resources.ApplyResources(Me.Label_DV_DSNR, "Label_DV_DSNR")
Me.Label_DV_DSNR.Name = "Label_DV_DSNR"
'
'Label_DV_Scanner
'
resources.ApplyResources(Me.Label_DV_Scanner, "Label_DV_Scanner")
Me.Label_DV_Scanner.Name = "Label_DV_Scanner"
'
'Label_DV_SK
'
resources.ApplyResources(Me.Label_DV_SK, "Label_DV_SK")
Me.Label_DV_SK.Name = "Label_DV_SK"
'
'Label_DV_Norm
'
resources.ApplyResources(Me.Label_DV_Norm, "Label_DV_Norm")
Me.Label_DV_Norm.Name = "Label_DV_Norm"
'
'Label_DV_RPE
'
resources.ApplyResources(Me.Label_DV_RPE, "Label_DV_RPE")
Me.Label_DV_RPE.Name = "Label_DV_RPE"
'
'Label_DV_IABL
'
resources.ApplyResources(Me.Label_DV_IABL, "Label_DV_IABL")
Me.Label_DV_IABL.Name = "Label_DV_IABL"
'
'Label_DV_IERS
'
resources.ApplyResources(Me.Label_DV_IERS, "Label_DV_IERS")
Me.Label_DV_IERS.Name = "Label_DV_IERS"
'
'Label_DV_RISO
'
resources.ApplyResources(Me.Label_DV_RISO, "Label_DV_RISO")
Me.Label_DV_RISO.Name = "Label_DV_RISO"
'
'Label_letzterpr
'
resources.ApplyResources(Me.Label_letzterpr, "Label_letzterpr")
Me.Label_letzterpr.Name = "Label_letzterpr"
'
'Label_IOError
'
resources.ApplyResources(Me.Label_IOError, "Label_IOError")
Me.Label_IOError.Name = "Label_IOError"
'
'Me
'
resources.ApplyResources(Me, "$this")
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.Controls.Add(Me.Label_IOError)
Me.Controls.Add(Me.Label_DV_RISO)
Me.Controls.Add(Me.Label_DV_IERS)
Me.Controls.Add(Me.Label_DV_IABL)
Me.Controls.Add(Me.Label_DV_RPE)
Me.Controls.Add(Me.Label_DV_Norm)
Me.Controls.Add(Me.Label_DV_SK)
Me.Controls.Add(Me.Label_DV_Scanner)
Me.Controls.Add(Me.Label_DV_DSNR)
Me.Controls.Add(Me.Label_dsnr)
Me.Controls.Add(Me.Label_letzterpr)
Me.Controls.Add(Me.Label_nounbearbds)
Me.Controls.Add(Me.Label_keineeweiterends)
Me.Controls.Add(Me.Label_ladeunbearbeitetds)
Me.Controls.Add(Me.Label_nods)
Me.Controls.Add(Me.Label_dsgeloescht)
Me.Controls.Add(Me.Label_DIN751anwendungsteil)
Me.Controls.Add(Me.Label_DIN701)
Me.Controls.Add(Me.Label_datensaetze)
Me.Controls.Add(Me.Label_lade)
Me.Controls.Add(Me.Label_nichtgefunden)
Me.Controls.Add(Me.Label_abgesteckt)
Me.Controls.Add(Me.OpenDSDGV)
Me.Controls.Add(Me.TextBox)
Me.Controls.Add(Me.ToolStrip)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "DatenholenDialog"
Me.ShowInTaskbar = False
Me.ToolStrip.ResumeLayout(False)
Me.ToolStrip.PerformLayout()
CType(Me.OpenDSDGV, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_schliessen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton_übernehmen As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenDSDGV As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton_löschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Datensatznr As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label_abgesteckt As System.Windows.Forms.Label
    Friend WithEvents Label_nichtgefunden As System.Windows.Forms.Label
    Friend WithEvents Label_lade As System.Windows.Forms.Label
    Friend WithEvents Label_datensaetze As System.Windows.Forms.Label
    Friend WithEvents Label_DIN701 As System.Windows.Forms.Label
    Friend WithEvents Label_DIN751anwendungsteil As System.Windows.Forms.Label
    Friend WithEvents Label_dsgeloescht As System.Windows.Forms.Label
    Friend WithEvents Label_nods As System.Windows.Forms.Label
    Friend WithEvents Label_ladeunbearbeitetds As System.Windows.Forms.Label
    Friend WithEvents Label_keineeweiterends As System.Windows.Forms.Label
    Friend WithEvents Label_nounbearbds As System.Windows.Forms.Label
    Friend WithEvents Label_dsnr As System.Windows.Forms.Label
    Friend WithEvents Label_DV_DSNR As System.Windows.Forms.Label
    Friend WithEvents Label_DV_Scanner As System.Windows.Forms.Label
    Friend WithEvents Label_DV_SK As System.Windows.Forms.Label
    Friend WithEvents Label_DV_Norm As System.Windows.Forms.Label
    Friend WithEvents Label_DV_RPE As System.Windows.Forms.Label
    Friend WithEvents Label_DV_IABL As System.Windows.Forms.Label
    Friend WithEvents Label_DV_IERS As System.Windows.Forms.Label
    Friend WithEvents Label_DV_RISO As System.Windows.Forms.Label
    Friend WithEvents Label_letzterpr As System.Windows.Forms.Label
    Friend WithEvents Label_IOError As System.Windows.Forms.Label
    Friend WithEvents ToolStripSplitButton_Datenholen As System.Windows.Forms.ToolStripSplitButton
End Class
