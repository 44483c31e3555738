<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionenDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionenDialog))
        Me.Label_Datenbank = New System.Windows.Forms.Label()
        Me.TextBox_Verbindung = New System.Windows.Forms.TextBox()
        Me.Label_Hinweis = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Datenbank
        '
        Me.Label_Datenbank.AutoSize = True
        Me.Label_Datenbank.Location = New System.Drawing.Point(12, 15)
        Me.Label_Datenbank.Name = "Label_Datenbank"
        Me.Label_Datenbank.TabIndex = 0
        resources.ApplyResources(Me.Label_Datenbank, "Label_Datenbank")
        '
        'TextBox_Verbindung
        '
        Me.TextBox_Verbindung.Location = New System.Drawing.Point(15, 34)
        Me.TextBox_Verbindung.Name = "TextBox_Verbindung"
        Me.TextBox_Verbindung.Size = New System.Drawing.Size(433, 20)
        Me.TextBox_Verbindung.TabIndex = 1
        '
        'Label_Hinweis
        '
        Me.Label_Hinweis.Location = New System.Drawing.Point(12, 64)
        Me.Label_Hinweis.Name = "Label_Hinweis"
        Me.Label_Hinweis.Size = New System.Drawing.Size(436, 30)
        Me.Label_Hinweis.TabIndex = 2
        resources.ApplyResources(Me.Label_Hinweis, "Label_Hinweis")
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(292, 102)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(373, 102)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 4
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        '
        'OptionenDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(460, 137)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label_Hinweis)
        Me.Controls.Add(Me.TextBox_Verbindung)
        Me.Controls.Add(Me.Label_Datenbank)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionenDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        resources.ApplyResources(Me, "$this")
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Datenbank As System.Windows.Forms.Label
    Friend WithEvents TextBox_Verbindung As System.Windows.Forms.TextBox
    Friend WithEvents Label_Hinweis As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
