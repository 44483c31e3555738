<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportDialog))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_exp2Excel = New System.Windows.Forms.Button()
        Me.Button_exp2ascii = New System.Windows.Forms.Button()
        Me.TextBox_seperator = New System.Windows.Forms.TextBox()
        Me.ProgressBar_Export = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "xls"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.OverwritePrompt = False
        Me.SaveFileDialog.RestoreDirectory = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Button_exp2Excel
        '
        resources.ApplyResources(Me.Button_exp2Excel, "Button_exp2Excel")
        Me.Button_exp2Excel.Name = "Button_exp2Excel"
        Me.Button_exp2Excel.UseVisualStyleBackColor = True
        '
        'Button_exp2ascii
        '
        resources.ApplyResources(Me.Button_exp2ascii, "Button_exp2ascii")
        Me.Button_exp2ascii.Name = "Button_exp2ascii"
        Me.Button_exp2ascii.UseVisualStyleBackColor = True
        '
        'TextBox_seperator
        '
        resources.ApplyResources(Me.TextBox_seperator, "TextBox_seperator")
        Me.TextBox_seperator.Name = "TextBox_seperator"
        '
        'ProgressBar_Export
        '
        resources.ApplyResources(Me.ProgressBar_Export, "ProgressBar_Export")
        Me.ProgressBar_Export.Name = "ProgressBar_Export"
        Me.ProgressBar_Export.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'ExportDialog
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProgressBar_Export)
        Me.Controls.Add(Me.TextBox_seperator)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Button_exp2ascii)
        Me.Controls.Add(Me.Button_exp2Excel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExportDialog"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_exp2Excel As System.Windows.Forms.Button
    Friend WithEvents Button_exp2ascii As System.Windows.Forms.Button
    Friend WithEvents TextBox_seperator As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar_Export As System.Windows.Forms.ProgressBar

End Class
