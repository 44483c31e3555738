<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportDialog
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
        Me.Button_Schliessen = New System.Windows.Forms.Button()
        Me.Button_Import = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Label_bittewarten = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_Schliessen
        '
        Me.Button_Schliessen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Schliessen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Schliessen.Location = New System.Drawing.Point(336, 101)
        Me.Button_Schliessen.Name = "Button_Schliessen"
        Me.Button_Schliessen.Size = New System.Drawing.Size(83, 23)
        Me.Button_Schliessen.TabIndex = 21
        Me.Button_Schliessen.Text = "Schliessen"
        '
        'Button_Import
        '
        Me.Button_Import.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Import.Location = New System.Drawing.Point(336, 39)
        Me.Button_Import.Name = "Button_Import"
        Me.Button_Import.Size = New System.Drawing.Size(83, 23)
        Me.Button_Import.TabIndex = 23
        Me.Button_Import.Text = "Import"
        Me.Button_Import.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(305, 68)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Datenimport von Microsoft Excel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Daten" & _
            " müssen im VDE-Tester Exportformat vorliegen und anschliessend im Daten-Holen Di" & _
            "alog eingepflegt werden."
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'Label_bittewarten
        '
        Me.Label_bittewarten.AutoSize = True
        Me.Label_bittewarten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_bittewarten.Location = New System.Drawing.Point(13, 101)
        Me.Label_bittewarten.Name = "Label_bittewarten"
        Me.Label_bittewarten.Size = New System.Drawing.Size(270, 13)
        Me.Label_bittewarten.TabIndex = 25
        Me.Label_bittewarten.Text = "Bitte warten während Daten importiert werden."
        Me.Label_bittewarten.Visible = False
        '
        'ImportDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 136)
        Me.Controls.Add(Me.Label_bittewarten)
        Me.Controls.Add(Me.Button_Schliessen)
        Me.Controls.Add(Me.Button_Import)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Schliessen As Button
    Friend WithEvents Button_Import As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents Label_bittewarten As Label
End Class
