'Extra → Optionen / Datenbank: Verbindung zur Datenbank (My.Settings.tvtdbConnectionString1), gilt ab dem nächsten Start.
Public Class OptionenDialog

    Private Sub OptionenDialog_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Bei jedem Öffnen die gespeicherte Verbindung zeigen
        If Me.Visible Then
            TextBox_Verbindung.Text = My.Settings.tvtdbConnectionString1
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.tvtdbConnectionString1 = TextBox_Verbindung.Text
        ' Mono speichert unveränderte Standardwerte leer, daher die Sprache mit setzen
        My.Settings.applicationlanguage = My.Settings.applicationlanguage
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
