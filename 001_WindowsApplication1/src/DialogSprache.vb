'Extra → Sprache: speichert My.Settings.applicationlanguage, Form_main übernimmt sie beim nächsten Start.
Public Class DialogSprache

    Private Sub DialogSprache_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Bei jedem Öffnen die gespeicherte Wahl zeigen
        If Me.Visible Then
            RadioButton_Englisch.Checked = My.Settings.applicationlanguage.StartsWith("en")
            RadioButton_Deutsch.Checked = Not RadioButton_Englisch.Checked
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If RadioButton_Englisch.Checked Then
            My.Settings.applicationlanguage = "en-GB"
        Else
            My.Settings.applicationlanguage = "de-DE"
        End If
        ' Mono speichert unveränderte Standardwerte leer, daher die Verbindung mit setzen
        My.Settings.tvtdbConnectionString1 = My.Settings.tvtdbConnectionString1
        My.Settings.Save()
    End Sub

End Class
