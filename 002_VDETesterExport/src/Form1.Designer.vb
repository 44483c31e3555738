<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button_start = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton_Excel = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ASCII = New System.Windows.Forms.RadioButton()
        Me.TextBox_seperator = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Button_Schliessen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_start
        '
        Me.Button_start.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_start.Image = Global.VDE_Tester_Export.My.Resources.Resources.arrow_right
        Me.Button_start.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_start.Location = New System.Drawing.Point(307, 198)
        Me.Button_start.Name = "Button_start"
        Me.Button_start.Size = New System.Drawing.Size(91, 23)
        Me.Button_start.TabIndex = 0
        Me.Button_start.Text = "Start"
        Me.Button_start.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_start.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 91)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Kurzanleitung:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- VDE Tester an " &
    "Stromversorgung anschliessen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- USB Kabel an Tester und PC anschließen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Ex" &
    "portfunktionen festlegen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- mit Start Datenübernehme starten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Date" &
    "iname festlegen"
        '
        'RadioButton_Excel
        '
        Me.RadioButton_Excel.AutoSize = True
        Me.RadioButton_Excel.Checked = True
        Me.RadioButton_Excel.Location = New System.Drawing.Point(16, 124)
        Me.RadioButton_Excel.Name = "RadioButton_Excel"
        Me.RadioButton_Excel.Size = New System.Drawing.Size(242, 17)
        Me.RadioButton_Excel.TabIndex = 2
        Me.RadioButton_Excel.TabStop = True
        Me.RadioButton_Excel.Text = "Excel Export, Microsoft Excel ab Version 2007"
        Me.RadioButton_Excel.UseVisualStyleBackColor = True
        '
        'RadioButton_ASCII
        '
        Me.RadioButton_ASCII.AutoSize = True
        Me.RadioButton_ASCII.Location = New System.Drawing.Point(16, 147)
        Me.RadioButton_ASCII.Name = "RadioButton_ASCII"
        Me.RadioButton_ASCII.Size = New System.Drawing.Size(239, 17)
        Me.RadioButton_ASCII.TabIndex = 3
        Me.RadioButton_ASCII.Text = "Textdatei Export, ASCII UTF-8, Trennzeichen"
        Me.RadioButton_ASCII.UseVisualStyleBackColor = True
        '
        'TextBox_seperator
        '
        Me.TextBox_seperator.Location = New System.Drawing.Point(307, 146)
        Me.TextBox_seperator.Name = "TextBox_seperator"
        Me.TextBox_seperator.Size = New System.Drawing.Size(20, 20)
        Me.TextBox_seperator.TabIndex = 6
        Me.TextBox_seperator.Text = ";"
        '
        'Button_Schliessen
        '
        Me.Button_Schliessen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Schliessen.Image = Global.VDE_Tester_Export.My.Resources.Resources.door_open
        Me.Button_Schliessen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Schliessen.Location = New System.Drawing.Point(307, 227)
        Me.Button_Schliessen.Name = "Button_Schliessen"
        Me.Button_Schliessen.Size = New System.Drawing.Size(91, 23)
        Me.Button_Schliessen.TabIndex = 8
        Me.Button_Schliessen.Text = "Schliessen"
        Me.Button_Schliessen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Schliessen.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 262)
        Me.Controls.Add(Me.Button_Schliessen)
        Me.Controls.Add(Me.TextBox_seperator)
        Me.Controls.Add(Me.RadioButton_ASCII)
        Me.Controls.Add(Me.RadioButton_Excel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_start)
        Me.Name = "Form1"
        Me.Text = "VDE Tester Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_start As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Excel As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ASCII As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_seperator As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button_Schliessen As System.Windows.Forms.Button

End Class
