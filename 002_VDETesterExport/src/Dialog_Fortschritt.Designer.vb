<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Fortschritt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'Button_Exit
        '
        Me.Button_Exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Exit.Location = New System.Drawing.Point(356, 212)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(67, 23)
        Me.Button_Exit.TabIndex = 1
        Me.Button_Exit.Text = "Schliessen"
        Me.Button_Exit.Visible = False
        '
        'RichTextBox
        '
        Me.RichTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox.Location = New System.Drawing.Point(13, 13)
        Me.RichTextBox.Name = "RichTextBox"
        Me.RichTextBox.Size = New System.Drawing.Size(410, 147)
        Me.RichTextBox.TabIndex = 1
        Me.RichTextBox.Text = ""
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar.Location = New System.Drawing.Point(13, 167)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(410, 23)
        Me.ProgressBar.TabIndex = 2
        '
        'Dialog_Fortschritt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Exit
        Me.ClientSize = New System.Drawing.Size(435, 247)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.RichTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Fortschritt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import/Export Fortschritt"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents RichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
