' Fills the setup editor from INI files and writes edited values back, pairing each name in
' SetupData.DicoSetupItems with the GroupBox1 control of that Name. InitSetupControls or
' InitSetupControls2 must run first: they read the car's limits file, bound and enable the
' NumericUpDown and ComboBox controls, and record which items the car has in
' Main.AvailableSetupsItemsForCurrentCar (the second also in Main.CurrentSetup). LoadSetupData or
' LoadSetupData2 then puts each item's VALUE from a setup file into the controls and keeps that
' file in Main.SetupDataINI. The SaveSetupsData overloads write control values back for available
' items only.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each SYS_SETUP entry is split on ';'. The first three fields are the minimum, maximum and
    ''' increment for a NumericUpDown, and every field from the fourth on becomes a ComboBox option.
    ''' For example "0;10;1" gives a spinner from 0 to 10 in steps of 1, while "0;0;0;A;B" gives a
    ''' combo with the two options A and B. A parse or index failure stops the whole pass and is
    ''' shown in a message box, and the controls already handled keep their new state.
    ''' </summary>
    Private Sub InitSetupControls(ByVal CarName As String)
        Dim NbValeurs As Integer
        Me.Cursor = Cursors.WaitCursor
        ' Cleared first so that items of a previously shown car do not stay marked as available.
        Main.AvailableSetupsItemsForCurrentCar.Clear()
        ' The car's own limits file name comes from the car's section in the cars INI. A missing
        ' key yields Nothing through TryToGetKeyINI.
        Dim FichierINI As String = Me.TryToGetKeyINI(Of String)(Main.SysCarsINI, CarName, "File_INI", clsFileINI.NullValueINI.NotAllow)
        ' In Visual Basic a string compared with Nothing is also equal when it is empty, so an
        ' empty File_INI value falls back to the generic file as well.
        If FichierINI = Nothing Then FichierINI = GENERICSYSSETUP_INI
        Try
            ' The file name is taken relative to the application's startup folder.
            Dim SysSetupINI As New clsFileINI(Application.StartupPath & "\" & FichierINI, Nothing)
            For Each NomItem As String In SetupData.DicoSetupItems
                Dim Donnees As String = Me.TryToGetKeyINI(Of String)(SysSetupINI, "SYS_SETUP", NomItem, clsFileINI.NullValueINI.NotAllow)
                Dim Valeurs() As Object = Nothing
                NbValeurs = 0
                ' An empty or missing entry leaves the item unavailable, and its controls are
                ' disabled below.
                If Donnees <> Nothing Then
                    Valeurs = Donnees.Split(";"c)
                    NbValeurs = Valeurs.Length
                    Main.AvailableSetupsItemsForCurrentCar.Add(NomItem)
                End If
                ' Controls are matched by Name, so a control whose Name differs from the item name
                ' is never filled.
                For Each Ctrl As Control In GroupBox1.Controls
                    If Ctrl.Name = NomItem Then
                        If TypeOf Ctrl Is NumericUpDown Then
                            Dim Num As NumericUpDown = CType(Ctrl, NumericUpDown)
                            If Donnees <> Nothing Then
                                Num.Enabled = True
                                ' CInt on a non-numeric field, or an entry with fewer than three
                                ' fields, throws and lands in the Catch below.
                                Num.Minimum = CInt(Valeurs(0))
                                Num.Maximum = CInt(Valeurs(1))
                                Num.Increment = CInt(Valeurs(2))
                            Else
                                Num.Enabled = False
                            End If
                        ElseIf TypeOf Ctrl Is ComboBox Then
                            Dim Combo As ComboBox = CType(Ctrl, ComboBox)
                            Combo.Items.Clear()
                            ' More than three fields means at least one option follows the numeric
                            ' limits. An entry with exactly three fields, or no entry at all,
                            ' leaves the combo empty and disabled.
                            If NbValeurs > 3 Then
                                For Index As Integer = 3 To NbValeurs - 1
                                    Combo.Enabled = True
                                    Combo.Items.Add(Valeurs(Index).ToString())
                                Next
                            Else
                                Combo.Enabled = False
                            End If
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, String.Format("Erreur de chargement fichier: {0}", GENERICSYSSETUP_INI), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' The cursor is reset here because Return skips the reset at the end of the method.
            Me.Cursor = Cursors.Default
            Return
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets up the controls the same way as InitSetupControls, but also builds a fresh
    ''' Main.CurrentSetup whose SetupData holds one SetupItem per available item, carrying its Min,
    ''' Max, Pas and option texts. There is no Try here, so a bad limits file raises the exception
    ''' to the caller.
    ''' </summary>
    Private Sub InitSetupControls2(ByVal CarName As String)
        Dim NbValeurs As Integer
        Me.Cursor = Cursors.WaitCursor
        Main.AvailableSetupsItemsForCurrentCar.Clear()
        Main.CurrentSetup = New Setup(CarName)
        Main.CurrentSetup.SetupData = New SetupData()
        Dim FichierINI As String = Me.TryToGetKeyINI(Of String)(Main.SysCarsINI, CarName, "File_INI", clsFileINI.NullValueINI.NotAllow)
        If FichierINI = Nothing Then FichierINI = GENERICSYSSETUP_INI
        Dim SysSetupINI As New clsFileINI(Application.StartupPath & "\" & FichierINI, Nothing)
        For Each NomItem As String In SetupData.DicoSetupItems
            Dim NouvelItem As New SetupItem(NomItem)
            Dim Donnees As String = Me.TryToGetKeyINI(Of String)(SysSetupINI, "SYS_SETUP", NomItem, clsFileINI.NullValueINI.NotAllow)
            Dim Valeurs() As Object = Nothing
            NbValeurs = 0
            If Donnees <> Nothing Then
                Valeurs = Donnees.Split(";"c)
                NbValeurs = Valeurs.Length
                Main.AvailableSetupsItemsForCurrentCar.Add(NomItem)
                ' The item is added before the control loop so that the ContainsKey checks below
                ' find it. Unavailable items never enter SetupData.
                Main.CurrentSetup.SetupData.Add(NouvelItem)
            End If
            For Each Ctrl As Control In GroupBox1.Controls
                If Ctrl.Name = NomItem Then
                    If TypeOf Ctrl Is NumericUpDown Then
                        Dim Num As NumericUpDown = CType(Ctrl, NumericUpDown)
                        ' ContainsKey plays the role of the Donnees test in InitSetupControls,
                        ' since only items with an entry were added.
                        If Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then
                            Main.CurrentSetup.SetupData.Item(NomItem).Min = CInt(Valeurs(0))
                            Main.CurrentSetup.SetupData.Item(NomItem).Max = CInt(Valeurs(1))
                            Main.CurrentSetup.SetupData.Item(NomItem).Pas = CInt(Valeurs(2))
                            Num.Enabled = True
                            Num.Minimum = CInt(Valeurs(0))
                            Num.Maximum = CInt(Valeurs(1))
                            Num.Increment = CInt(Valeurs(2))
                        Else
                            Num.Enabled = False
                        End If
                    ElseIf TypeOf Ctrl Is ComboBox Then
                        Dim Combo As ComboBox = CType(Ctrl, ComboBox)
                        Combo.Items.Clear()
                        If NbValeurs > 3 Then
                            For Index As Integer = 3 To NbValeurs - 1
                                ' Option texts are kept in the same order as the combo items, so a
                                ' stored index means the same option in both.
                                If Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then Main.CurrentSetup.SetupData.Item(NomItem).DataText.Add(Valeurs(Index).ToString())
                                Combo.Enabled = True
                                Combo.Items.Add(Valeurs(Index).ToString())
                            Next
                        Else
                            Combo.Enabled = False
                        End If
                    End If
                End If
            Next
        Next
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads a setup file whose sections are item names, each with a VALUE key holding a number for
    ''' a spinner or an option index for a combo. Items the car lacks are skipped unless
    ''' ShowNotAvailableSetupsItems is set. A missing or unreadable VALUE reads as 0.
    ''' </summary>
    Private Sub LoadSetupData(ByVal SetupFile As String)
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The loaded file is kept in Main.SetupDataINI so that btnEnregistrer can later write
            ' back into the same file.
            Main.SetupDataINI = New clsFileINI(SetupFile, System.Text.Encoding.ASCII)
            For Each NomItem As String In SetupData.DicoSetupItems
                For Each Ctrl As Control In GroupBox1.Controls
                    If Ctrl.Name = NomItem Then
                        If TypeOf Ctrl Is NumericUpDown Then
                            If ShowNotAvailableSetupsItems Or Main.AvailableSetupsItemsForCurrentCar.Contains(NomItem) Then
                                Dim Num As NumericUpDown = CType(Ctrl, NumericUpDown)
                                Dim Valeur As Integer = Me.TryToGetKeyINI(Of Integer)(Main.SetupDataINI, NomItem, "VALUE", clsFileINI.NullValueINI.NotAllow)
                                ' The range is widened to fit the stored value before it is
                                ' assigned, because a NumericUpDown rejects a Value outside
                                ' Minimum..Maximum. For example, limits 0..10 and a stored 12
                                ' raise Maximum to 12.
                                If Num.Maximum < Valeur Then Num.Maximum = Valeur
                                If Num.Minimum > Valeur Then Num.Minimum = Valeur
                                Num.Value = Valeur
                            End If
                        ElseIf TypeOf Ctrl Is ComboBox Then
                            If ShowNotAvailableSetupsItems Or Main.AvailableSetupsItemsForCurrentCar.Contains(NomItem) Then
                                Dim Combo As ComboBox = CType(Ctrl, ComboBox)
                                Dim Index As Integer = Me.TryToGetKeyINI(Of Integer)(Main.SetupDataINI, NomItem, "VALUE", clsFileINI.NullValueINI.NotAllow)
                                ' An index past the last option falls back to the first one, or to
                                ' no selection when the list is empty.
                                If Combo.Items.Count - 1 < Index Then Index = Math.Min(0, Combo.Items.Count - 1)
                                ' -1 shows no selection. A stored index below -1 makes
                                ' SelectedIndex throw, and the Catch reports it.
                                Combo.SelectedIndex = Index
                            End If
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, String.Format("Erreur de chargement fichier: {0}", SetupFile), MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Works like LoadSetupData but uses Main.CurrentSetup, so InitSetupControls2 must have run for
    ''' the car. It also copies each value into the matching SetupItem.Value and records the file in
    ''' SetupFileInfo. Exceptions are not caught here.
    ''' </summary>
    Private Sub LoadSetupData2(ByVal SetupFile As String)
        Me.Cursor = Cursors.WaitCursor
        Main.CurrentSetup.SetupFileInfo = New SetupFileInfo(SetupFile)
        Main.SetupDataINI = New clsFileINI(SetupFile, System.Text.Encoding.ASCII)
        For Each NomItem As String In SetupData.DicoSetupItems
            For Each Ctrl As Control In GroupBox1.Controls
                If Ctrl.Name = NomItem Then
                    If TypeOf Ctrl Is NumericUpDown Then
                        If ShowNotAvailableSetupsItems Or Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then
                            Dim Num As NumericUpDown = CType(Ctrl, NumericUpDown)
                            Dim Valeur As Integer = Me.TryToGetKeyINI(Of Integer)(Main.SetupDataINI, NomItem, "VALUE", clsFileINI.NullValueINI.NotAllow)
                            ' Only available items have a SetupItem. With
                            ' ShowNotAvailableSetupsItems set, the value of an unavailable item
                            ' reaches the control alone.
                            If Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then Main.CurrentSetup.SetupData.Item(NomItem).Value = Valeur
                            If Num.Maximum < Valeur Then Num.Maximum = Valeur
                            If Num.Minimum > Valeur Then Num.Minimum = Valeur
                            Num.Value = Valeur
                        End If
                    ElseIf TypeOf Ctrl Is ComboBox Then
                        If ShowNotAvailableSetupsItems Or Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then
                            Dim Combo As ComboBox = CType(Ctrl, ComboBox)
                            Dim Index As Integer = Me.TryToGetKeyINI(Of Integer)(Main.SetupDataINI, NomItem, "VALUE", clsFileINI.NullValueINI.NotAllow)
                            ' An index past the last option falls back to the first one, or to no
                            ' selection when the list is empty.
                            If Combo.Items.Count - 1 < Index Then Index = Math.Min(0, Combo.Items.Count - 1)
                            ' The adjusted index is stored, so SetupItem.Value and the combo
                            ' selection agree.
                            If Main.CurrentSetup.SetupData.Items.ContainsKey(NomItem) Then Main.CurrentSetup.SetupData.Item(NomItem).Value = Index
                            Combo.SelectedIndex = Index
                        End If
                    End If
                End If
            Next
        Next
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes each available item's control value as its VALUE key, and leaves the file's entries
    ''' for unavailable items as they are. A spinner writes its Value converted to Integer. A combo
    ''' writes its SelectedIndex, which is -1 when nothing is selected. A False from SetValueINI is
    ''' turned into an IOException so that the shared Catch reports it and the remaining items are
    ''' not written.
    ''' </summary>
    Private Sub SaveSetupsData(ByVal SetupDataINI As clsFileINI)
        Me.Cursor = Cursors.WaitCursor
        Try
            For Each NomItem As String In SetupData.DicoSetupItems
                For Each Ctrl As Control In GroupBox1.Controls
                    If Ctrl.Name = NomItem Then
                        If TypeOf Ctrl Is NumericUpDown Then
                            If Main.AvailableSetupsItemsForCurrentCar.Contains(NomItem) Then
                                Dim Num As NumericUpDown = CType(Ctrl, NumericUpDown)
                                Dim Valeur As Integer = Convert.ToInt32(Num.Value)
                                If Not SetupDataINI.SetValueINI(NomItem, "VALUE", Valeur) Then Throw New IO.IOException("Echec de l'écriture du fichier de setup.")
                            End If
                        ElseIf TypeOf Ctrl Is ComboBox Then
                            If Main.AvailableSetupsItemsForCurrentCar.Contains(NomItem) Then
                                Dim Combo As ComboBox = CType(Ctrl, ComboBox)
                                Dim Index As Integer = Combo.SelectedIndex
                                If Not SetupDataINI.SetValueINI(NomItem, "VALUE", Index) Then Throw New IO.IOException("Echec de l'écriture du fichier de setup.")
                            End If
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur de sauvegarde fichier", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SaveSetupsData(ByVal SetupData As clsFileINI, ByVal SetupFile As String)
        ' Opens SetupFile with Nothing as the encoding argument, unlike the ASCII used by the
        ' single-argument overload, then writes into it.
        Dim FichierINI As New clsFileINI(SetupFile, Nothing)
        SaveSetupsData(FichierINI)
    End Sub

    ''' <summary>
    ''' Loads the setup file, or starts it empty when it does not exist yet, then writes the shown
    ''' values through SaveSetupsData(clsFileINI). A file that fails to load is reported the same way.
    ''' </summary>
    Private Sub SaveSetupsData(ByVal SetupFile As String)
        Dim FichierINI As clsFileINI
        Try
            FichierINI = New clsFileINI(SetupFile, System.Text.Encoding.ASCII)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur de sauvegarde fichier", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End Try
        SaveSetupsData(FichierINI)
    End Sub

    Private Sub btnEnregistrer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        ' Writes back into the file last loaded by LoadSetupData, so a setup must have been loaded
        ' first.
        SaveSetupsData(Main.SetupDataINI)
    End Sub

    ''' <summary>
    ''' Each target file sits under Setup.SetupsPath in one folder per car and per track, and its
    ''' name comes from the dialog with the placeholders replaced. For instance, car X, track Y and
    ''' the pattern "{circuit}.ini" give SetupsPath\X\Y\Y.ini.
    ''' </summary>
    Private Sub btnEnregistrerSous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnregistrerSous.Click
        Dim f As New frmSaveAs(Main.CurrentSetup)
        Dim r As DialogResult = f.ShowDialog()
        ' Any result other than OK, including closing the dialog, saves nothing.
        If r <> Windows.Forms.DialogResult.OK Then Exit Sub
        For Each Circuit As String In f.cboTracks.Items
            ' "Tous" stands for every track listed after it; another choice keeps only that track.
            If Circuit = "Tous" Or (f.cboTracks.SelectedIndex > 0 And Circuit <> f.cboTracks.SelectedItem.ToString) Then Continue For
            Dim Dossier As String = Setup.SetupsPath & "\" & Main.CurrentSetup.CarName & "\" & Circuit
            Dim Fichier As String = Dossier & "\" & f.tbSetupFile.Text.Replace("{véhivule}", Main.CurrentSetup.CarName).Replace("{circuit}", Circuit)
            ' CreateDirectory makes any missing parent folders and does nothing when the folder
            ' already exists.
            IO.Directory.CreateDirectory(Dossier)
            ' An existing file is overwritten, or first renamed through frmRenommer; Annuler skips
            ' this track.
            If IO.File.Exists(Fichier) And f.RadioButton2.Checked Then
                If New frmRenommer(New SetupFileInfo(Fichier)).ShowDialog() <> Windows.Forms.DialogResult.OK Then Continue For
            End If
            ' Goes through the single-argument overload, which opens the file with ASCII encoding
            ' and reports any load failure.
            SaveSetupsData(Fichier)
        Next
        ' LoadSetups runs once after the loop, whether or not any file was written.
        LoadSetups()
    End Sub

    ''' <summary>
    ''' Wraps GetValueINI so that any exception it raises yields the default of T: Nothing for
    ''' String, 0 for Integer. Callers therefore cannot tell an absent or bad key from a stored 0 or
    ''' empty text.
    ''' </summary>
    Private Function TryToGetKeyINI(Of T)(ByVal FileINI As clsFileINI, ByVal Section As String, ByVal Key As String, Optional ByRef NullValue As clsFileINI.NullValueINI = clsFileINI.NullValueINI.NotAllow) As T
        Dim Valeur As T = Nothing
        Try
            Valeur = FileINI.GetValueINI(Of T)(Section, Key, NullValue)
        Catch ex As Exception
        End Try
        Return Valeur
    End Function

#Region "SERIALIZATION TO XML WITH CLASSES - GOOD"

    ''' <summary>
    ''' Deserializes a SetupSys from an XML file. A failure is shown and Nothing is returned, so
    ''' callers must check for Nothing. The inner Catch covers deserialization, and the outer one
    ''' covers opening the file.
    ''' </summary>
    Private Function LitDataXMLSetupSys(ByVal filename As String) As SetupSys

        Try
            Using lecteur As New System.IO.StreamReader(filename)

                Try
                    Dim LecteurXML As New System.Xml.Serialization.XmlSerializer(GetType(SetupSys))
                    Return LecteurXML.Deserialize(lecteur)
                Catch ex As Exception
                    MessageBox.Show("Echec de la lecture." & ex.Message)
                Finally
                    lecteur.Close()
                End Try

            End Using

        Catch ex As Exception
            MessageBox.Show("Fichier inaccessible." & ex.Message)
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Serializes Setup with its root element forced to setupsys. The StreamWriter replaces any
    ''' existing file. A failure in opening and a failure in serializing are each shown in their own
    ''' message box and are not rethrown.
    ''' </summary>
    Private Sub EcritDataXMLSetupSys(ByVal filename As String, ByVal Setup As SetupSys)

        Try
            Using ecriveur As New System.IO.StreamWriter(filename)

                Try
                    Dim EcrireXML As New System.Xml.Serialization.XmlSerializer(GetType(SetupSys), New System.Xml.Serialization.XmlRootAttribute("setupsys"))
                    EcrireXML.Serialize(ecriveur, Setup)
                Catch ex As Exception
                    MessageBox.Show("Echec de l'écriture." & ex.Message)
                End Try

            End Using
        Catch ex As Exception
            MessageBox.Show("Fichier inaccessible." & ex.Message)
        End Try

    End Sub

#End Region

End Class
