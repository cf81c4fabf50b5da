Public Class ClassFileINITests

    <Fact>
    Public Sub UnNomSimpleSEcritSousLeDossierDuProgrammeUnCheminCompletLaOuIlEst()
        Dim nom As String = "test_" & Guid.NewGuid().ToString("N") & ".ini"
        Dim complet As String = Path.Combine(Path.GetTempPath(), nom)
        Try
            Call New clsFileINI(nom).AddSection("S")
            Call New clsFileINI(complet).AddSection("S")
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, nom)))
            Assert.True(File.Exists(complet))
        Finally
            File.Delete(Path.Combine(Application.StartupPath, nom))
            File.Delete(complet)
        End Try
    End Sub

End Class
