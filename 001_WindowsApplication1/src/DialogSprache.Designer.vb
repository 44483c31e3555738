<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogSprache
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogSprache))
        Me.RadioButton_Deutsch = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Englisch = New System.Windows.Forms.RadioButton()
        Me.Label_Hinweis = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RadioButton_Deutsch
        '
        Me.RadioButton_Deutsch.AutoSize = True
        Me.RadioButton_Deutsch.Location = New System.Drawing.Point(20, 16)
        Me.RadioButton_Deutsch.Name = "RadioButton_Deutsch"
        Me.RadioButton_Deutsch.TabIndex = 0
        Me.RadioButton_Deutsch.Text = "Deutsch"
        '
        'RadioButton_Englisch
        '
        Me.RadioButton_Englisch.AutoSize = True
        Me.RadioButton_Englisch.Location = New System.Drawing.Point(20, 42)
        Me.RadioButton_Englisch.Name = "RadioButton_Englisch"
        Me.RadioButton_Englisch.TabIndex = 1
        Me.RadioButton_Englisch.Text = "English"
        '
        'Label_Hinweis
        '
        Me.Label_Hinweis.Location = New System.Drawing.Point(17, 72)
        Me.Label_Hinweis.Name = "Label_Hinweis"
        Me.Label_Hinweis.Size = New System.Drawing.Size(246, 32)
        Me.Label_Hinweis.TabIndex = 2
        resources.ApplyResources(Me.Label_Hinweis, "Label_Hinweis")
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(107, 114)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(188, 114)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 4
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        '
        'DialogSprache
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(275, 149)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label_Hinweis)
        Me.Controls.Add(Me.RadioButton_Englisch)
        Me.Controls.Add(Me.RadioButton_Deutsch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogSprache"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        resources.ApplyResources(Me, "$this")
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton_Deutsch As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Englisch As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Hinweis As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
