''' <summary>
''' Tests renaming a loaded setup through frmRenommer. A helper loads monza\rapide.ini, arms a
''' callback for the modal dialog and clicks the menu item. One test uses the automatic prefix and
''' checks the move and the reloaded list; the other targets an existing name and expects an error
''' with both files kept.
''' </summary>
Public Class RenommerTests
    Implements IDisposable

    Private ReadOnly D As New DonneesTest

    ''' <summary>
    ''' Charge monza\rapide.ini de la voiture 1, puis Renommer : frmRenommer reçoit la réponse donnée.
    ''' </summary>
    Private Function Renommer(reponse As Action(Of frmRenommer)) As frmMain
        D.EcrireSetup(D.Voiture1, "monza", "rapide.ini", "FUEL=42")
        Dim f As frmMain = D.OuvrirMain()
        D.Choisir(f, D.Voiture1, "monza", "rapide.ini")
        ' Armed before the click because the dialog is modal, so PerformClick returns only once
        ' the callback has closed it.
        DonneesTest.SurDialogue("frmRenommer", Sub(dialogue As Form) reponse(DirectCast(dialogue, frmRenommer)))
        f.tsmiRenommer.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub RenommerAvecAutoPrefixeDeplaceLeFichierEtRechargeLaListe()
        Dim f As frmMain = Renommer(
            Sub(r As frmRenommer)
                r.btnAutoPrefixe.PerformClick()
                r.btnOK.PerformClick()
            End Sub)

        Dim nouveau As String = D.Voiture1 & "@monza_rapide.ini"
        Assert.True(File.Exists(D.Chemin(D.Voiture1, "monza", nouveau)))
        Assert.False(File.Exists(D.Chemin(D.Voiture1, "monza", "rapide.ini")))
        ' The list is reloaded, so it shows only the renamed file.
        Assert.Equal({nouveau}, D.NomsListes(f))
    End Sub

    <Fact>
    Public Sub UnNomPrisAfficheErreurDEcritureEtGardeLesDeuxFichiers()
        D.EcrireSetup(D.Voiture1, "monza", "pris.ini", "FUEL=5")
        ' Armed first, so the error box raised inside the OK click is closed and its title
        ' recorded.
        Dim titres As List(Of String) = DonneesTest.FermerMessage()
        Renommer(
            Sub(r As frmRenommer)
                r.tbSetupFile.Text = "pris.ini"
                r.btnOK.PerformClick()
                ' The dialog is still open after the refused OK, so Cancel ends its modal loop.
                r.btnAnnuler.PerformClick()
            End Sub)

        Assert.Equal({"Erreur d'écriture"}, titres)
        Assert.True(File.Exists(D.Chemin(D.Voiture1, "monza", "rapide.ini")))
        Assert.True(File.Exists(D.Chemin(D.Voiture1, "monza", "pris.ini")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub
End Class
