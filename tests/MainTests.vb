''' <summary>
''' Checks what frmMain lists at startup. The car combo matches the folders under Setups in ordinal
''' order, and the track combo starts with "Tous" and holds each track once, even though monza
''' exists for both test cars.
''' </summary>
Public Class MainTests
    Implements IDisposable

    Private ReadOnly D As New DonneesTest

    <Fact>
    Public Sub LeDemarrageListeLesVoituresEtLesCircuitsUneFoisChacun()
        Dim f As frmMain = D.OuvrirMain()

        Dim voitures As New List(Of String)
        For Each dossier As String In IO.Directory.GetDirectories(D.Racine)
            voitures.Add(IO.Path.GetFileName(dossier))
        Next
        ' Ordinal sorting gives the order the car combo is expected to follow.
        voitures.Sort(StringComparer.Ordinal)
        Assert.Equal(voitures, f.cboCars.Items.Cast(Of String))
        Assert.Contains(D.Voiture1, voitures)
        Assert.Contains(D.Voiture2, voitures)
        Assert.Equal("Tous", f.cboTracks.Items(0))
        ' Monza is a folder under both cars, yet it must appear only once.
        Assert.Equal(1, f.cboTracks.Items.Cast(Of String).Count(Function(t) t = "monza"))
        Assert.Equal(1, f.cboTracks.Items.Cast(Of String).Count(Function(t) t = "spa"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub
End Class
