Imports VDE_Tester_Export

''' <summary>Programm 2, VDE Tester Export Tool (K1–K5).</summary>
Public Class ExportToolTests

    <Fact>
    Public Sub K1_Start_zeigt_Titel_mit_Version_und_Icon()
        Ui.Ausführen(Sub()
                         Dim f As Form1 = VDE_Tester_Export.My.MyProject.Forms.Form1
                         f.Show()
                         Dim v As Version = GetType(Form1).Assembly.GetName().Version
                         Assert.Equal("VDE Tester Export Tool  v " & v.Major & "." & v.Minor, f.Text)
                         Assert.Equal(Color.White.ToArgb(), f.Icon.ToBitmap().GetPixel(16, 16).ToArgb())
                         f.Close()
                     End Sub)
    End Sub
End Class
