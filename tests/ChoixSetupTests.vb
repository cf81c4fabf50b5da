''' <summary>
''' Drives frmMain through choosing a car, a track and a setup file, and checks that
''' InitSetupControls2 and LoadSetupData2 fill the named controls with system ranges, list options
''' and stored values. Each test prepares its files through a single DonneesTest field, and Dispose
''' passes on to that field's Dispose.
''' </summary>
Public Class ChoixSetupTests
    Implements IDisposable

    Private ReadOnly D As New DonneesTest

    <Fact>
    Public Sub ChoisirVoitureCircuitEtSetupAfficheSesValeursDansLesPlages()
        ' TYRES=2 is a list index, so it should select Hard, the third of the three options
        ' checked below.
        D.EcrireSetup(D.Voiture1, "monza", "rapide.ini", "FUEL=42", "CAMBER_LF=-35", "TYRES=2")
        Dim f As frmMain = D.OuvrirMain()

        D.Choisir(f, D.Voiture1, "monza", "rapide.ini")

        ' Plages de GenericSysSetup.ini, la voiture n'étant pas dans SysCars.ini.
        Assert.Equal(1D, f.FUEL.Minimum)
        Assert.Equal(120D, f.FUEL.Maximum)
        Assert.Equal(42D, f.FUEL.Value)
        Assert.Equal(-35D, f.CAMBER_LF.Value)
        Assert.Equal({"Soft", "Medium", "Hard"}, f.TYRES.Items.Cast(Of String))
        Assert.Equal(2, f.TYRES.SelectedIndex)
    End Sub

    <Fact>
    Public Sub LeFichierSystemeDeSysCarsPasseAvantLeGenerique()
        ' Voiture2's File_INI entry names its own system file, so InitSetupControls2 reads that
        ' file instead of the generic one. That file defines only FUEL, with exactly three fields.
        D.EcrireINI("SysCars.ini", "[" & D.Voiture2 & "]" & vbLf & "File_INI=" & D.Voiture2 & ".ini" & vbLf)
        D.EcrireINI(Path.Combine(Application.StartupPath, D.Voiture2 & ".ini"), "[SYS_SETUP]" & vbLf & "FUEL=1;60;1" & vbLf)
        D.EcrireSetup(D.Voiture2, "monza", "course.ini", "FUEL=33", "TYRES=1")
        Dim f As frmMain = D.OuvrirMain()

        D.Choisir(f, D.Voiture2, "monza", "course.ini")
        Assert.Equal(60D, f.FUEL.Maximum)
        Assert.True(f.FUEL.Enabled)
        Assert.Equal(33D, f.FUEL.Value)
        ' Un item absent du fichier système est désactivé ; TYRES n'a pas d'option : rien de choisi.
        Assert.False(f.CAMBER_LF.Enabled)
        Assert.False(f.TYRES.Enabled)
        Assert.Equal(-1, f.TYRES.SelectedIndex)

        ' Changing the car reruns InitSetupControls2 through cboCars_SelectedIndexChanged, so the
        ' generic ranges replace the narrower ones and CAMBER_LF becomes available again.
        f.cboCars.SelectedItem = D.Voiture1
        Assert.Equal(120D, f.FUEL.Maximum)
        Assert.True(f.CAMBER_LF.Enabled)
    End Sub

    <Fact>
    Public Sub TousListeChaqueCircuitSansLastNiAutresFichiers()
        D.EcrireSetup(D.Voiture1, "monza", "a.ini", "FUEL=10")
        D.EcrireSetup(D.Voiture1, "spa", "b.INI", "FUEL=10")
        D.EcrireSetup(D.Voiture1, "spa", "last.ini", "FUEL=10")
        D.EcrireSetup(D.Voiture1, "spa", "notes.txt", "FUEL=10")
        Dim f As frmMain = D.OuvrirMain()

        D.Choisir(f, D.Voiture1, "Tous")
        ' b.INI is listed because LoadListSetupsFile lowercases the extension, while last.ini and
        ' notes.txt are left out.
        Assert.Equal({"a.ini", "b.INI"}, D.NomsListes(f))
        f.cboTracks.SelectedItem = "spa"
        Assert.Equal({"b.INI"}, D.NomsListes(f))
    End Sub

    <Fact>
    Public Sub UneValeurHorsPlageElargitLaPlage()
        D.EcrireSetup(D.Voiture1, "spa", "large.ini", "FUEL=150", "CAMBER_LF=-70")
        Dim f As frmMain = D.OuvrirMain()

        D.Choisir(f, D.Voiture1, "spa", "large.ini")
        ' 150 is above the generic maximum of 120, so LoadSetupData2 raises Maximum to the value
        ' before setting Value. It lowers Minimum to -70 the same way.
        Assert.Equal(150D, f.FUEL.Maximum)
        Assert.Equal(150D, f.FUEL.Value)
        Assert.Equal(-70D, f.CAMBER_LF.Minimum)
        Assert.Equal(-70D, f.CAMBER_LF.Value)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub
End Class
