'Startbild, das My.Application zeigt, während Form_main lädt.
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Titel und Version aus den Assembly-Informationen
        Label_Version.Text = My.Application.Info.Title & "   Version " & My.Application.Info.Version.ToString
    End Sub

End Class
