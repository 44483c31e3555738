<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox1))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label_Titel = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Label_Firma = New System.Windows.Forms.Label()
        Me.TextBox_Beschreibung = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(140, 190)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'Label_Titel
        '
        Me.Label_Titel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Titel.Location = New System.Drawing.Point(164, 12)
        Me.Label_Titel.Name = "Label_Titel"
        Me.Label_Titel.Size = New System.Drawing.Size(264, 20)
        Me.Label_Titel.TabIndex = 1
        '
        'Label_Version
        '
        Me.Label_Version.Location = New System.Drawing.Point(164, 38)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(264, 17)
        Me.Label_Version.TabIndex = 2
        '
        'Label_Firma
        '
        Me.Label_Firma.Location = New System.Drawing.Point(164, 60)
        Me.Label_Firma.Name = "Label_Firma"
        Me.Label_Firma.Size = New System.Drawing.Size(264, 17)
        Me.Label_Firma.TabIndex = 3
        '
        'TextBox_Beschreibung
        '
        Me.TextBox_Beschreibung.Location = New System.Drawing.Point(164, 86)
        Me.TextBox_Beschreibung.Multiline = True
        Me.TextBox_Beschreibung.Name = "TextBox_Beschreibung"
        Me.TextBox_Beschreibung.ReadOnly = True
        Me.TextBox_Beschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Beschreibung.Size = New System.Drawing.Size(264, 116)
        Me.TextBox_Beschreibung.TabIndex = 4
        Me.TextBox_Beschreibung.TabStop = False
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(353, 214)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        '
        'AboutBox1
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(440, 249)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.TextBox_Beschreibung)
        Me.Controls.Add(Me.Label_Firma)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label_Titel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        resources.ApplyResources(Me, "$this")
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Titel As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label_Firma As System.Windows.Forms.Label
    Friend WithEvents TextBox_Beschreibung As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
