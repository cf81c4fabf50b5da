''' <summary>
''' Drives the Save As path of frmMain from start to finish. A setup with FUEL=42 is loaded, the
''' FUEL control is set to 55, and frmSaveAs is answered by a timer callback that is registered
''' before the click that opens it. Results are checked by reading the written files back. Each test
''' gets its own DonneesTest, and Dispose removes the test cars afterwards.
''' </summary>
Public Class EnregistrerSousTests
    Implements IDisposable

    Private ReadOnly D As New DonneesTest

    ''' <summary>
    ''' Charge monza\rapide.ini de la voiture 1 (liste "Tous"), met FUEL à 55, puis répond à frmSaveAs.
    ''' </summary>
    Private Function EnregistrerSous(circuit As String, nom As String, Optional autoPrefixe As Boolean = False, Optional renommer As Boolean = False) As frmMain
        D.EcrireSetup(D.Voiture1, "monza", "rapide.ini", "FUEL=42")
        Dim f As frmMain = D.OuvrirMain()
        D.Choisir(f, D.Voiture1, "Tous", "rapide.ini")
        f.FUEL.Value = 55
        ' The callback must be armed before the click because the dialog is modal, so PerformClick
        ' returns only after the callback has pressed OK.
        DonneesTest.SurDialogue("frmSaveAs",
            Sub(dialogue As Form)
                Dim s As frmSaveAs = DirectCast(dialogue, frmSaveAs)
                s.cboTracks.SelectedItem = circuit
                s.tbSetupFile.Text = nom
                s.cbAutoPrefixe.Checked = autoPrefixe
                s.RadioButton2.Checked = renommer
                s.btnOK.PerformClick()
            End Sub)
        f.btnEnregistrerSous.PerformClick()
        Return f
    End Function

    Private Function Fuel(fichier As String) As Integer
        ' EcrireSetup writes the setups in ASCII, so they are read back with the same encoding
        ' from section FUEL, key VALUE.
        Return New clsFileINI(fichier, Encoding.ASCII).GetValueINI(Of Integer)("FUEL", "VALUE")
    End Function

    <Fact>
    Public Sub EnregistrerSousEcritLesValeursAfficheesDansLeCircuitChoisi()
        Dim f As frmMain = EnregistrerSous("spa", "copie.ini")

        Assert.Equal(55, Fuel(D.Chemin(D.Voiture1, "spa", "copie.ini")))
        ' The source setup is left untouched and still holds 42.
        Assert.Equal(42, Fuel(D.Chemin(D.Voiture1, "monza", "rapide.ini")))
        ' The list was opened with "Tous", so it shows the new spa file next to the monza one.
        Assert.Equal({"copie.ini", "rapide.ini"}, D.NomsListes(f))

        ' Un nom dans un sous-dossier absent ne peut pas s'écrire : l'échec est affiché.
        Dim titres As List(Of String) = DonneesTest.FermerMessage()
        ' The subfolder does not exist, so the write fails; FermerMessage was armed first and
        ' records the error box title.
        EnregistrerSous("spa", "absent\x.ini")
        Assert.Equal({"Erreur de sauvegarde fichier"}, titres)
    End Sub

    <Fact>
    Public Sub TousAvecAutoPrefixeEcritDansChaqueCircuitSousLeNomDeLaVoitureEtDuCircuit()
        EnregistrerSous("Tous", "auto.ini", autoPrefixe:=True)

        ' Makes sure the loop below actually checks something.
        Assert.NotEmpty(Main.Tracks)
        For Each piste As String In Main.Tracks
            Assert.Equal(55, Fuel(D.Chemin(D.Voiture1, piste, D.Voiture1 & "@" & piste & "_auto.ini")))
        Next
    End Sub

    <Fact>
    Public Sub UnFichierExistantEstEcraseOuDAbordRenomme()
        Dim existant As String = D.EcrireSetup(D.Voiture1, "spa", "copie.ini", "FUEL=5")
        EnregistrerSous("spa", "copie.ini")
        ' Without the rename option, the existing file is overwritten, so 5 becomes 55.
        Assert.Equal(55, Fuel(existant))

        D.EcrireSetup(D.Voiture1, "spa", "copie.ini", "FUEL=5")
        Dim nomPropose As String = Nothing
        ' frmRenommer opens after frmSaveAs, so it is armed ahead of time. It records the proposed
        ' name, then moves the old file to ancienne.ini.
        DonneesTest.SurDialogue("frmRenommer",
            Sub(dialogue As Form)
                nomPropose = DirectCast(dialogue, frmRenommer).tbSetupFile.Text
                DirectCast(dialogue, frmRenommer).tbSetupFile.Text = "ancienne.ini"
                DirectCast(dialogue, frmRenommer).btnOK.PerformClick()
            End Sub)
        EnregistrerSous("spa", "copie.ini", renommer:=True)
        Assert.Equal("copie.ini", nomPropose)
        ' The old content, FUEL=5, survives under its new name, and the new save takes the
        ' original name.
        Assert.Equal(5, Fuel(D.Chemin(D.Voiture1, "spa", "ancienne.ini")))
        Assert.Equal(55, Fuel(existant))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub
End Class
