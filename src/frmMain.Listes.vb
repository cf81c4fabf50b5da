' Fills the car and track combo boxes from the folders under Setup.SetupsPath, where each car
' folder holds one folder per track. It then lists the .ini setup files for the chosen car and
' track. Changing either combo runs LoadSetups, which rebuilds the list from disk. Picking a list
' entry loads that file and enables the save buttons.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Saving stays off until a setup is picked in the list, which turns both buttons on.
        btnEnregistrer.Enabled = False
        btnEnregistrerSous.Enabled = False
        LoadListesCarsAndTracks()
        SysCarsINI = New clsFileINI(SYSCARS_INI, Nothing)
    End Sub

    Private Sub LoadListesCarsAndTracks()
        Dim sCars As String() = IO.Directory.GetDirectories(Setup.SetupsPath)
        For Each F As String In sCars
            Dim sCar As String = IO.Path.GetFileName(F)
            ' Names are deduplicated, and tracks are merged across all cars, so a track may be
            ' offered for a car that has no such folder.
            If Not Cars.Contains(sCar) Then
                Cars.Add(sCar)
            End If
            Dim sTracks As String() = IO.Directory.GetDirectories(F)
            For Each T As String In sTracks
                Dim sTrack As String = IO.Path.GetFileName(T)
                If Not Tracks.Contains(sTrack) Then
                    Tracks.Add(sTrack)
                End If
            Next
        Next

        For Each Item As String In Cars
            cboCars.Items.Add(Item)
        Next
        ' "Tous" sits at index 0, ahead of the track names, and LoadSetups treats it as every
        ' track folder of the car.
        cboTracks.Items.Add("Tous")
        For Each Item As String In Tracks
            cboTracks.Items.Add(Item)
        Next
    End Sub

    Private Sub cboCars_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCars.SelectedIndexChanged
        ' This runs before LoadSetups, which does nothing until a track is also selected.
        InitSetupControls2(cboCars.Text)
        LoadSetups()
    End Sub

    Private Sub cboTracks_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboTracks.SelectedIndexChanged
        LoadSetups()
    End Sub

    Private Sub tsmiRenommer_Click(sender As System.Object, e As System.EventArgs) Handles tsmiRenommer.Click
        If lbSetups.SelectedIndex < 0 Then Exit Sub

        Dim f As New frmRenommer(CurrentSetup.SetupFileInfo)
        Dim r As DialogResult = f.ShowDialog()
        If r = Windows.Forms.DialogResult.OK Then
            ' The list is rebuilt only when the dialog returns OK.
            LoadSetups()
        End If
    End Sub

    Private Sub tsmiSupprimer_Click(sender As System.Object, e As System.EventArgs) Handles tsmiSupprimer.Click
        If lbSetups.SelectedIndex < 0 Then Exit Sub
    End Sub

    Private Sub lbSetups_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbSetups.MouseUp
        If e.Button <> MouseButtons.Right Then Exit Sub
        If lbSetups.SelectedIndex >= 0 Then
            ' The menu appears only on a right click while an item is selected.
            ContextMenuStrip1.Show(MousePosition)
        End If
    End Sub

    Private Sub lbSetups_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lbSetups.SelectedIndexChanged
        If lbSetups.SelectedIndex < 0 Then
            Exit Sub
        End If
        Dim sSetup As String = lbSetups.SelectedItem.ToString

        ' The item text is the full file path stored by LoadListSetupsFile.
        LoadSetupData2(sSetup)
        btnEnregistrer.Enabled = True
        btnEnregistrerSous.Enabled = True
    End Sub

    Private Sub LoadSetups()
        If cboCars.SelectedIndex < 0 Or cboTracks.SelectedIndex < 0 Then Exit Sub
        Dim Car As String = cboCars.SelectedItem.ToString
        Dim Track As String = cboTracks.SelectedItem.ToString
        ' The list is cleared once here, so with "Tous" the files from each track folder
        ' accumulate.
        lbSetups.Items.Clear()
        If cboTracks.SelectedItem.ToString <> "Tous" Then
            Dim Folder As String = Setup.SetupsPath & "\" & Car & "\" & Track
            LoadListSetupsFile(Folder)
        Else
            For Each Item As String In IO.Directory.GetDirectories(Setup.SetupsPath & "\" & Car)
                LoadListSetupsFile(Item)
            Next
        End If

    End Sub

    Private Sub LoadListSetupsFile(ByVal Folder As String)
        ' Skips track folders that this car lacks, which the merged track list allows.
        If Not IO.Directory.Exists(Folder) Then Exit Sub
        For Each F As String In IO.Directory.GetFiles(Folder)
            Dim SFI As New System.IO.FileInfo(F)
            Dim sFile As String = SFI.Name
            Dim ext As String = IO.Path.GetExtension(F).ToLower
            ' The extension is lower-cased, so ".INI" also matches, and last.ini is left out.
            If ext = ".ini" And sFile <> "last.ini" Then
                lbSetups.Items.Add(F)
            End If

        Next
    End Sub

End Class
