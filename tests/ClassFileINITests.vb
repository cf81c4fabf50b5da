''' <summary>
''' Checks how clsFileINI parses, looks up and writes keys, using a temporary file whose name
''' carries a fresh GUID and which Dispose deletes. Lire writes the given text as UTF-16 and opens a
''' new reader on it, so each read test starts from exact file content. The tests cover line endings
''' and malformed lines, missing or unconvertible values, whether every change is written at once,
''' and how a bare file name is resolved.
''' </summary>
Public Class ClassFileINITests
    Implements IDisposable

    Private ReadOnly Fichier As String = Path.Combine(Path.GetTempPath(), "test_" & Guid.NewGuid().ToString("N") & ".ini")

    Private Function Lire(texte As String) As clsFileINI
        File.WriteAllText(Fichier, texte, Encoding.Unicode)
        Return New clsFileINI(Fichier)
    End Function

    <Fact>
    Public Sub LesLignesFinissentEnCROuLFSeCoupentALaPremiereEgaliteEtLesMalFormeesFontEchouerLaLecture()
        ' Both CRLF-terminated sections must parse, and each VALUE key must convert to an integer.
        Dim crlf As clsFileINI = Lire("[FUEL]" & vbCrLf & "VALUE=22" & vbCrLf & "[WING_1]" & vbCrLf & "VALUE=3" & vbCrLf)
        Assert.Equal(22, crlf.GetValueINI(Of Integer)("FUEL", "VALUE"))
        Assert.Equal(3, crlf.GetValueINI(Of Integer)("WING_1", "VALUE"))
        ' Only the first equals sign separates the key from the value, so "a=b=c" reads back as
        ' "b=c".
        Assert.Equal("b=c", Lire("[S]" & vbLf & "a=b=c" & vbLf).GetValueINI(Of String)("S", "a"))
        ' A line with no equals sign, a key that comes before any section header, and a key name
        ' that contains "=" must all throw.
        Assert.ThrowsAny(Of Exception)(Sub() Lire("[S]" & vbLf & "sans egal" & vbLf))
        Assert.ThrowsAny(Of Exception)(Sub() Lire("a=b" & vbLf & "[S]" & vbLf))
        Assert.ThrowsAny(Of Exception)(Sub() Call New clsFileINI.Section().SetKey("a=b", "c"))
    End Sub

    <Fact>
    Public Sub GetValueINISelonLaCleAbsenteOuLaValeurInconvertible()
        Dim ini As clsFileINI = Lire("[S]" & vbLf & "n=abc" & vbLf)
        ' Without a NullValue argument, a missing key throws INIExceptionUnableToGetValue.
        Assert.Throws(Of INIExceptionUnableToGetValue)(Sub() ini.GetValueINI(Of String)("S", "absente"))
        ' With Allow, a missing key returns Nothing and nul comes back as IsNull. It is therefore
        ' reset before the Integer read, which returns 0.
        Dim nul As clsFileINI.NullValueINI = clsFileINI.NullValueINI.Allow
        Assert.Null(ini.GetValueINI(Of String)("S", "absente", nul))
        Assert.Equal(clsFileINI.NullValueINI.IsNull, nul)
        nul = clsFileINI.NullValueINI.Allow
        Assert.Equal(0, ini.GetValueINI(Of Integer)("S", "absente", nul))
        Assert.Throws(Of INIExceptionUnableToConvertValue)(Sub() ini.GetValueINI(Of Integer)("S", "n"))
        ' The overload that takes a default value returns 7 for the missing key.
        Assert.Equal(7, ini.GetValueINI("S", "absente", 7))
    End Sub

    <Fact>
    Public Sub ChaqueChangementEstEcritEtSeRelit()
        ' No explicit save is called, so the fresh instance below can read these keys back only if
        ' each change is written immediately.
        Dim ini As New clsFileINI(Fichier)
        ini.SetValueINI("S", "a", 1)
        ini.SetValueINI("S", "b", 2)
        ini.AddSection("T")
        Assert.Equal(2, New clsFileINI(Fichier).GetValueINI(Of Integer)("S", "b"))
        Assert.Contains("[T]", File.ReadAllText(Fichier))

        ini.RemoveSection("T")
        ini.RemoveKey("S", "a")
        Dim relu As New clsFileINI(Fichier)
        Assert.Throws(Of INIExceptionUnableToGetValue)(Sub() relu.GetValueINI(Of Integer)("S", "a"))
        Assert.Equal(2, relu.GetValueINI(Of Integer)("S", "b"))
        Assert.DoesNotContain("[T]", File.ReadAllText(Fichier))

        ' Une section laissée vide disparaît.
        ini.RemoveKey("S", "b")
        Assert.DoesNotContain("[S]", File.ReadAllText(Fichier))
    End Sub

    <Fact>
    Public Sub UnNomSimpleSEcritDansLeFichierLuDuDossierDeTravail()
        Dim nom As String = Path.GetFileName(Fichier)
        Try
            File.WriteAllText(nom, "[S]" & vbLf & "a=1" & vbLf, Encoding.Unicode)
            ' Writing through a bare name must keep key a and add b in the working-directory file.
            ' The check below confirms that no copy appears under StartupPath.
            Call New clsFileINI(nom).SetValueINI("S", "b", 2)
            Dim relu As New clsFileINI(nom)
            Assert.Equal(1, relu.GetValueINI(Of Integer)("S", "a"))
            Assert.Equal(2, relu.GetValueINI(Of Integer)("S", "b"))
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, nom)))
        Finally
            File.Delete(nom)
            File.Delete(Path.Combine(Application.StartupPath, nom))
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Fichier)
    End Sub
End Class
