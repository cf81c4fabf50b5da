' Les formulaires et le module Main sont partagés par tout le processus : un test à la fois.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Données d'un test : deux voitures au nom unique sous Setup.SetupsPath (voiture1 : monza et spa,
''' voiture2 : monza), les fichiers système et les formulaires ouverts. Dispose ferme les formulaires
''' et retire tout ce que le test a écrit, dossier Setups compris s'il l'a créé.
''' </summary>
Public Class DonneesTest
    Implements IDisposable

    Public ReadOnly Voiture1 As String = "test1_" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Public ReadOnly Voiture2 As String = "test2_" & Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' Setup.SetupsPath avec le séparateur de la machine, pour écrire sans MONO_IOMAP.
    ''' </summary>
    Public ReadOnly Racine As String = Setup.SetupsPath.Replace("\"c, Path.DirectorySeparatorChar)
    Private ReadOnly _DossierCree As String
    Private ReadOnly _Fichiers As New List(Of String)
    Private ReadOnly _Formulaires As New List(Of Form)

    Public Sub New()
        Dim dossier As String = Racine
        While Not Directory.Exists(Path.GetDirectoryName(dossier))
            dossier = Path.GetDirectoryName(dossier)
        End While
        If Not Directory.Exists(dossier) Then _DossierCree = dossier
        For Each piste As String In {Voiture1 & "/monza", Voiture1 & "/spa", Voiture2 & "/monza"}
            Directory.CreateDirectory(Path.Combine(Racine, piste))
        Next
        ' Le programme lit ses fichiers système dans Application.StartupPath, ici le dossier de l'hôte
        ' de test : GenericSysSetup.ini y est copié le temps du test.
        Dim generique As String = Path.Combine(Application.StartupPath, Main.GENERICSYSSETUP_INI)
        If Not File.Exists(generique) Then
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Main.GENERICSYSSETUP_INI), generique)
            _Fichiers.Add(generique)
        End If
        ' Le programme remplit ces listes une fois par processus ; chaque test repart de zéro.
        Main.Cars.Clear()
        Main.Tracks.Clear()
    End Sub

    Public Function Chemin(voiture As String, piste As String, fichier As String) As String
        Return Path.Combine(Racine, voiture, piste, fichier)
    End Function

    ''' <summary>
    ''' Écrit un fichier de setup du jeu : une section par item, avec sa clé VALUE.
    ''' </summary>
    Public Function EcrireSetup(voiture As String, piste As String, fichier As String, ParamArray valeurs As String()) As String
        Dim texte As New StringBuilder
        For Each v As String In valeurs
            Dim morceaux As String() = v.Split("="c)
            texte.Append("[" & morceaux(0) & "]" & vbLf & "VALUE=" & morceaux(1) & vbLf)
        Next
        Dim f As String = Chemin(voiture, piste, fichier)
        File.WriteAllText(f, texte.ToString, Encoding.ASCII)
        Return f
    End Function

    ''' <summary>
    ''' Écrit un fichier lu par clsFileINI (UTF-16), retiré par Dispose.
    ''' </summary>
    Public Sub EcrireINI(fichier As String, texte As String)
        File.WriteAllText(fichier, texte, Encoding.Unicode)
        _Fichiers.Add(fichier)
    End Sub

    Public Function OuvrirMain() As frmMain
        Dim f As New frmMain
        _Formulaires.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Choisit la voiture, le circuit puis le setup nommé, comme l'utilisateur dans les listes.
    ''' </summary>
    Public Sub Choisir(f As frmMain, voiture As String, piste As String, Optional fichier As String = Nothing)
        f.cboCars.SelectedItem = voiture
        f.cboTracks.SelectedItem = piste
        If fichier Is Nothing Then Return
        For i As Integer = 0 To f.lbSetups.Items.Count - 1
            If Path.GetFileName(f.lbSetups.Items(i).ToString) = fichier Then f.lbSetups.SelectedIndex = i
        Next
        Assert.Equal(fichier, Path.GetFileName(f.lbSetups.SelectedItem.ToString))
    End Sub

    Public Function NomsListes(f As frmMain) As List(Of String)
        Dim noms As New List(Of String)
        For Each item As Object In f.lbSetups.Items
            noms.Add(Path.GetFileName(item.ToString))
        Next
        noms.Sort()
        Return noms
    End Function

    ''' <summary>
    ''' Agit sur le premier formulaire ouvert dont le type porte ce nom, dès que la boucle modale qui
    ''' l'affiche tourne (MessageBox de Mono : "MessageBoxForm").
    ''' </summary>
    Public Shared Sub SurDialogue(nomType As String, action As Action(Of Form))
        Dim minuterie As New Timer With {.Interval = 50}
        AddHandler minuterie.Tick,
            Sub()
                For Each frm As Form In Application.OpenForms
                    If frm.GetType.Name = nomType Then
                        minuterie.Stop()
                        minuterie.Dispose()
                        action(frm)
                        Exit For
                    End If
                Next
            End Sub
        minuterie.Start()
    End Sub

    ''' <summary>
    ''' Ferme la prochaine boîte de message et ajoute son titre à la liste rendue.
    ''' </summary>
    Public Shared Function FermerMessage() As List(Of String)
        Dim titres As New List(Of String)
        SurDialogue("MessageBoxForm",
            Sub(message As Form)
                titres.Add(message.Text)
                message.Close()
            End Sub)
        Return titres
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In _Formulaires
            f.Close()
            f.Dispose()
        Next
        For Each f As String In _Fichiers
            File.Delete(f)
        Next
        If _DossierCree IsNot Nothing Then
            Directory.Delete(_DossierCree, True)
        Else
            Directory.Delete(Path.Combine(Racine, Voiture1), True)
            Directory.Delete(Path.Combine(Racine, Voiture2), True)
        End If
    End Sub
End Class
