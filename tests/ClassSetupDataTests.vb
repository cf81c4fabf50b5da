''' <summary>
''' Checks the setup data classes on their own: duplicate and missing keys in SetupSys and
''' OldSetupSys, the SetupSys XML round trip, the name list that SetupData accepts, and how
''' SetupFileInfo splits a setup path. Each test builds its own objects and shares no state with the
''' others.
''' </summary>
Public Class ClassSetupDataTests

    <Fact>
    Public Sub SetupSysRefuseUneCleEnDoubleAjouteUneSectionEtNeTrouvePasLAbsent()
        Dim s As New SetupSys
        s.Add("A", "k", 0, 10, 1)
        ' Key "k" already exists under "A", so adding it again must throw even with a different
        ' range.
        Assert.ThrowsAny(Of Exception)(Sub() s.Add("A", "k", 0, 5, 1))
        ' The same key name is accepted under another section, and a negative minimum such as -5
        ' is allowed.
        s.Add("B", "k", -5, 5, 1)
        ' Sections come back in insertion order, one per name, even though "A" received two Add
        ' calls.
        Assert.Equal({"A", "B"}, s.Section.Select(Function(x) x.Section_name))
        ' An unknown section or key throws instead of returning Nothing.
        Assert.ThrowsAny(Of Exception)(Sub() s.Item("C", "k"))
        Assert.ThrowsAny(Of Exception)(Sub() s.Item("A", "z"))
    End Sub

    <Fact>
    Public Sub SetupSysGardeRacineSectionsEtPlagesEnXml()
        Dim s As New SetupSys
        s.Add("A", "k", -3, 10, 2)
        s.Add("B", "j", 0, 1, 1)
        Dim serialiseur As New Xml.Serialization.XmlSerializer(GetType(SetupSys))
        Dim texte As New StringWriter
        serialiseur.Serialize(texte, s)

        ' The root element must be named "setupsys" in lower case.
        Assert.Equal("setupsys", Xml.Linq.XDocument.Parse(texte.ToString).Root.Name.LocalName)
        Dim relu As SetupSys = DirectCast(serialiseur.Deserialize(New StringReader(texte.ToString)), SetupSys)
        Assert.Equal(2, relu.Section.Count)
        ' Min, Max and Pas survive the XML round trip, including the negative minimum -3.
        Assert.Equal({-3, 10, 2}, {relu.Item("A", "k").Min, relu.Item("A", "k").Max, relu.Item("A", "k").Pas})
        Assert.Equal(1, relu.Item("B", "j").Max)
    End Sub

    <Fact>
    Public Sub OldSetupSysRefuseLesDoublesEtNeTrouvePasLAbsent()
        Dim o As New OldSetupSys
        o.Add("S", New OldSetupSysKey("k", 0, 10, 1))
        Assert.ThrowsAny(Of Exception)(Sub() o.Add("S", New OldSetupSysKey("k")))
        ' Both a single key and a whole key collection are refused under the existing section "S".
        Assert.ThrowsAny(Of Exception)(Sub() o.Add("S", New OldSetupSysKeys))
        Assert.Equal(10, o("S", "k").Max)
        Assert.ThrowsAny(Of Exception)(Function() o("X", "k"))
        Assert.ThrowsAny(Of Exception)(Function() o("S", "z"))
    End Sub

    <Fact>
    Public Sub SetupDataRefuseUnNomHorsDuDictionnaire()
        Dim d As New SetupData
        Assert.ThrowsAny(Of Exception)(Sub() d.Add(New SetupItem("INCONNU")))
        d.Add(New SetupItem("FUEL"))
        Assert.NotNull(d.Item("FUEL"))
        ' A listed name that was never added gives Nothing here, while SetupSys throws in the same
        ' case.
        Assert.Null(d.Item("WING_1"))
    End Sub

    <Fact>
    Public Sub SetupFileInfoLitVoitureCircuitEtFichierDuChemin()
        Dim i As New SetupFileInfo(Path.Combine(Setup.SetupsPath, "voiture", "piste", "Rapide.INI"))
        ' The extension comes back as ".ini" from "Rapide.INI", while both file names keep their
        ' case.
        Assert.Equal({"voiture", "piste", "Rapide.INI", "Rapide", ".ini"},
                     {i.CarName, i.TrackName, i.FileNameWithExtension, i.FileNameWithoutExtension, i.Extension})
        ' The path must be exactly Setups, then car, then track, then file; one level fewer or one
        ' more throws.
        Assert.ThrowsAny(Of Exception)(Function() New SetupFileInfo(Path.Combine(Setup.SetupsPath, "voiture", "Rapide.ini")))
        Assert.ThrowsAny(Of Exception)(Function() New SetupFileInfo(Path.Combine(Setup.SetupsPath, "a", "b", "c", "Rapide.ini")))
    End Sub

End Class
