''' <summary>
''' Tests saving in place. The button stays off until a setup is chosen, the values on screen are
''' written back to the loaded file, a failed write shows a message, and items that the car's system
''' file does not declare are not written.
''' </summary>
Public Class EnregistrerTests
    Implements IDisposable

    Private ReadOnly D As New DonneesTest

    <Fact>
    Public Sub EnregistrerEcritLesValeursAfficheesDansLeSetupCharge()
        Dim fichier As String = D.EcrireSetup(D.Voiture1, "monza", "rapide.ini", "FUEL=42", "TYRES=2")
        Dim f As frmMain = D.OuvrirMain()
        ' Nothing is loaded yet, so saving is not possible.
        Assert.False(f.btnEnregistrer.Enabled)

        D.Choisir(f, D.Voiture1, "monza", "rapide.ini")
        Assert.True(f.btnEnregistrer.Enabled)
        Assert.True(f.btnEnregistrerSous.Enabled)
        f.FUEL.Value = 55
        ' The combo index is what gets written, so index 0 is saved as VALUE=0.
        f.TYRES.SelectedIndex = 0
        f.btnEnregistrer.PerformClick()

        Dim relu As New clsFileINI(fichier, Encoding.ASCII)
        Assert.Equal(55, relu.GetValueINI(Of Integer)("FUEL", "VALUE"))
        Assert.Equal(0, relu.GetValueINI(Of Integer)("TYRES", "VALUE"))

        ' Le dossier du circuit a disparu : l'échec de l'écriture est affiché.
        Directory.Delete(Path.GetDirectoryName(fichier), True)
        ' The message handler is armed before the click that triggers the modal error box.
        Dim titres As List(Of String) = DonneesTest.FermerMessage()
        f.btnEnregistrer.PerformClick()
        Assert.Equal({"Erreur de sauvegarde fichier"}, titres)
    End Sub

    <Fact>
    Public Sub LesItemsQueLaVoitureNaPasNeSontPasEcrits()
        ' Voiture2 gets its own system file declaring only FUEL, with range 1 to 60 and step 1.
        ' EcrireINI writes it as UTF-16 and Dispose deletes it.
        D.EcrireINI("SysCars.ini", "[" & D.Voiture2 & "]" & vbLf & "File_INI=" & D.Voiture2 & ".ini" & vbLf)
        D.EcrireINI(Path.Combine(Application.StartupPath, D.Voiture2 & ".ini"), "[SYS_SETUP]" & vbLf & "FUEL=1;60;1" & vbLf)
        Dim fichier As String = D.EcrireSetup(D.Voiture2, "monza", "course.ini", "FUEL=33", "CAMBER_LF=-10")
        Dim f As frmMain = D.OuvrirMain()

        D.Choisir(f, D.Voiture2, "monza", "course.ini")
        f.FUEL.Value = 20
        f.CAMBER_LF.Value = -5
        f.btnEnregistrer.PerformClick()

        Dim texte As String = File.ReadAllText(fichier)
        Assert.Contains("[FUEL]" & Environment.NewLine & "VALUE=20", texte)
        ' CAMBER_LF is not declared for Voiture2, so the -5 on screen is not saved and the file
        ' keeps -10.
        Assert.Contains("[CAMBER_LF]" & Environment.NewLine & "VALUE=-10", texte)
        ' TYRES is neither declared nor in the file, so no section appears for it.
        Assert.DoesNotContain("[TYRES]", texte)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub
End Class
