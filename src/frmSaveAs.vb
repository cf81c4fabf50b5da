''' <summary>
''' Dialog that picks a destination track and a file name for saving a setup. The track list shows
''' "Tous" first, then the shared Tracks set in its sorted order. OK keeps the dialog open until a
''' track is chosen and, when the checkbox is ticked, applies the placeholder prefix before closing.
''' </summary>
Public Class frmSaveAs

    Private _Setup As Setup
    Private _AutoPrefixe As Boolean
    Public Sub New(Setup As Setup)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

        btnOK.DialogResult = DialogResult.OK
        btnAnnuler.DialogResult = DialogResult.Cancel

        _Setup = Setup

        If _Setup Is Nothing Then
            Exit Sub
        End If

        lblSetupFile.Text = "Nom du fichier :"


        cboTracks.Items.Add("Tous")
        For Each Track As String In Tracks
            cboTracks.Items.Add(Track)
        Next
    End Sub

    Private Sub btnAutoPrefixe_Click(sender As Object, e As EventArgs) Handles btnAutoPrefixe.Click
        AutoPrefixe()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Resetting DialogResult to None below cancels the close that btnOK's OK result would
        ' otherwise trigger.
        If cboTracks.SelectedIndex >= 0 Then
            If _AutoPrefixe Then AutoPrefixe()
            Exit Sub
        End If

        MessageBox.Show("Selectionner un circuit de destination")
        Me.DialogResult = DialogResult.None

    End Sub

    Private Sub AutoPrefixe()
        If cboTracks.SelectedIndex < 0 Then
            MessageBox.Show("Selectionner un circuit de destination")
            Exit Sub
        End If

        ' Only the "Tous" choice gets the placeholder prefix; choosing a specific track leaves the
        ' name unchanged.
        If cboTracks.SelectedItem.ToString <> "Tous" Then
            Exit Sub
        End If
        tbSetupFile.Text = "{véhivule}@{circuit}_" & tbSetupFile.Text

    End Sub


    Private Sub cbAutoPrefixe_CheckedChanged(sender As Object, e As EventArgs) Handles cbAutoPrefixe.CheckedChanged
        _AutoPrefixe = cbAutoPrefixe.Checked

    End Sub

End Class
