<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VDETesterDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VDETesterDialog))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_suchen = New System.Windows.Forms.ToolStripButton()
        Me.DSlöschenBtn = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem_alle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_letzten = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_close = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label_suche = New System.Windows.Forms.Label()
        Me.Label_port = New System.Windows.Forms.Label()
        Me.Label_typ = New System.Windows.Forms.Label()
        Me.Label_sw = New System.Windows.Forms.Label()
        Me.Label_sn = New System.Windows.Forms.Label()
        Me.Label_kaldat = New System.Windows.Forms.Label()
        Me.Label_gesp = New System.Windows.Forms.Label()
        Me.Label_abgesteckt = New System.Windows.Forms.Label()
        Me.Label_nichtgef = New System.Windows.Forms.Label()
        Me.Label_löschensicher = New System.Windows.Forms.Label()
        Me.Label_letztenlöschen = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_suchen, Me.DSlöschenBtn, Me.ToolStripSeparator2, Me.ToolStripButton_close})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton_suchen
        '
        Me.ToolStripButton_suchen.Image = My.Resources.Resources.find
        Me.ToolStripButton_suchen.Name = "ToolStripButton_suchen"
        resources.ApplyResources(Me.ToolStripButton_suchen, "ToolStripButton_suchen")
        '
        'DSlöschenBtn
        '
        Me.DSlöschenBtn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_alle, Me.ToolStripMenuItem_letzten})
        Me.DSlöschenBtn.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.DSlöschenBtn, "DSlöschenBtn")
        Me.DSlöschenBtn.Name = "DSlöschenBtn"
        '
        'ToolStripMenuItem_alle
        '
        Me.ToolStripMenuItem_alle.Name = "ToolStripMenuItem_alle"
        resources.ApplyResources(Me.ToolStripMenuItem_alle, "ToolStripMenuItem_alle")
        '
        'ToolStripMenuItem_letzten
        '
        Me.ToolStripMenuItem_letzten.Name = "ToolStripMenuItem_letzten"
        resources.ApplyResources(Me.ToolStripMenuItem_letzten, "ToolStripMenuItem_letzten")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton_close
        '
        Me.ToolStripButton_close.Image = My.Resources.Resources.cross
        Me.ToolStripButton_close.Name = "ToolStripButton_close"
        resources.ApplyResources(Me.ToolStripButton_close, "ToolStripButton_close")
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label_suche
        '
        resources.ApplyResources(Me.Label_suche, "Label_suche")
        Me.Label_suche.Name = "Label_suche"
        '
        'Label_port
        '
        resources.ApplyResources(Me.Label_port, "Label_port")
        Me.Label_port.Name = "Label_port"
        '
        'Label_typ
        '
        resources.ApplyResources(Me.Label_typ, "Label_typ")
        Me.Label_typ.Name = "Label_typ"
        '
        'Label_sw
        '
        resources.ApplyResources(Me.Label_sw, "Label_sw")
        Me.Label_sw.Name = "Label_sw"
        '
        'Label_sn
        '
        resources.ApplyResources(Me.Label_sn, "Label_sn")
        Me.Label_sn.Name = "Label_sn"
        '
        'Label_kaldat
        '
        resources.ApplyResources(Me.Label_kaldat, "Label_kaldat")
        Me.Label_kaldat.Name = "Label_kaldat"
        '
        'Label_gesp
        '
        resources.ApplyResources(Me.Label_gesp, "Label_gesp")
        Me.Label_gesp.Name = "Label_gesp"
        '
        'Label_abgesteckt
        '
        resources.ApplyResources(Me.Label_abgesteckt, "Label_abgesteckt")
        Me.Label_abgesteckt.Name = "Label_abgesteckt"
        '
        'Label_nichtgef
        '
        resources.ApplyResources(Me.Label_nichtgef, "Label_nichtgef")
        Me.Label_nichtgef.Name = "Label_nichtgef"
        '
        'Label_löschensicher
        '
        resources.ApplyResources(Me.Label_löschensicher, "Label_löschensicher")
        Me.Label_löschensicher.Name = "Label_löschensicher"
        '
        'Label_letztenlöschen
        '
        resources.ApplyResources(Me.Label_letztenlöschen, "Label_letztenlöschen")
        Me.Label_letztenlöschen.Name = "Label_letztenlöschen"
        '
        'VDETesterDialog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label_letztenlöschen)
        Me.Controls.Add(Me.Label_löschensicher)
        Me.Controls.Add(Me.Label_nichtgef)
        Me.Controls.Add(Me.Label_abgesteckt)
        Me.Controls.Add(Me.Label_gesp)
        Me.Controls.Add(Me.Label_kaldat)
        Me.Controls.Add(Me.Label_sn)
        Me.Controls.Add(Me.Label_sw)
        Me.Controls.Add(Me.Label_typ)
        Me.Controls.Add(Me.Label_port)
        Me.Controls.Add(Me.Label_suche)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VDETesterDialog"
        Me.ShowInTaskbar = False
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_suchen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_close As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DSlöschenBtn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem_alle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_letzten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_suche As System.Windows.Forms.Label
    Friend WithEvents Label_port As System.Windows.Forms.Label
    Friend WithEvents Label_typ As System.Windows.Forms.Label
    Friend WithEvents Label_sw As System.Windows.Forms.Label
    Friend WithEvents Label_sn As System.Windows.Forms.Label
    Friend WithEvents Label_kaldat As System.Windows.Forms.Label
    Friend WithEvents Label_gesp As System.Windows.Forms.Label
    Friend WithEvents Label_abgesteckt As System.Windows.Forms.Label
    Friend WithEvents Label_nichtgef As System.Windows.Forms.Label
    Friend WithEvents Label_löschensicher As System.Windows.Forms.Label
    Friend WithEvents Label_letztenlöschen As System.Windows.Forms.Label

End Class
