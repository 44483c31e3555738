'Hilfe → Über: Logo (setzt Form_main.changeBranding), Titel, Version, Firma und Beschreibung.
Public NotInheritable Class AboutBox1

    ''' <summary>
    ''' Title and description come from Form_main's Branding_ fields, which stay empty strings until
    ''' changeBranding has run in Form_main_Load.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_Titel.Text = Form_main.Branding_title
        ' Version.ToString gives all four parts: major.minor.build.revision.
        Label_Version.Text = "Version " & My.Application.Info.Version.ToString
        Label_Firma.Text = My.Application.Info.CompanyName
        TextBox_Beschreibung.Text = Form_main.Branding_description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
