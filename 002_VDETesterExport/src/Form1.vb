''' <summary>
''' Lets the user choose Excel or text export and a target file, then opens the progress dialog
''' modally. The chosen path and format are kept in public fields that are set before that dialog
''' appears.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Stays Nothing until a save dialog is confirmed, and a later cancelled dialog does not reset
    ''' it.
    ''' </summary>
    Public filename As String = Nothing
    ''' <summary>
    ''' Set as soon as a format branch runs, even if the save dialog is then cancelled.
    ''' </summary>
    Public exporttyp As String = Nothing

    ' Start button drücken
    Private Sub Button_start_Click(sender As Object, e As EventArgs) Handles Button_start.Click
        Dim result As DialogResult
        ' Dateiname löschen
        SaveFileDialog.FileName = Nothing

        ' Excel Export angegeben
        If RadioButton_Excel.Checked = True Then
            SaveFileDialog.Filter = "Excel Dateien|*.xlsx"
            exporttyp = "Excel"
            ' Dateiname abfragen
            result = SaveFileDialog.ShowDialog()
            ' Bei bestätigen
            If result = DialogResult.OK Then
                ' Stored before the progress dialog opens, so it already holds the new path.
                filename = SaveFileDialog.FileName
                'radiobutton Excel aktiv
                Dialog_Fortschritt.ShowDialog()
            End If
        End If
        ' Text Export angegeben
        If RadioButton_ASCII.Checked = True Then
            SaveFileDialog.Filter = "Text Dateien|*.txt"
            exporttyp = "Text"
            'Dateiname abfragen
            result = SaveFileDialog.ShowDialog()
            ' Bei bestätigen
            If result = DialogResult.OK Then
                filename = SaveFileDialog.FileName
                'radiobutton Text aktiv
                Dialog_Fortschritt.ShowDialog()
            End If
        End If

    End Sub

    'Laden von Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "VDE Tester Export Tool  v " + My.Application.Info.Version.Major.ToString + "." + My.Application.Info.Version.Minor.ToString
        'Icon einfügen
        Me.Icon = My.Resources.TV460
    End Sub

    ' Schliessen Button gedrückt
    Private Sub Button_Schliessen_Click(sender As Object, e As EventArgs) Handles Button_Schliessen.Click
        Me.Close()
    End Sub
End Class
