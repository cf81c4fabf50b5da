Public Class frmRenommer

    Private _Setup As SetupFileInfo

    Public Sub New(Setup As SetupFileInfo)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

        btnOK.DialogResult = DialogResult.OK
        btnAnnuler.DialogResult = DialogResult.Cancel

        _Setup = Setup

        If _Setup Is Nothing Then
            Exit Sub
        End If

        lblSetupFile.Text = _Setup.FileNameWithExtension
        tbSetupFile.Text = _Setup.FileNameWithExtension


    End Sub

    Private Sub btnAutoPrefixe_Click(sender As Object, e As EventArgs) Handles btnAutoPrefixe.Click
        tbSetupFile.Text = _Setup.CarName & "@" & _Setup.TrackName & "_" & tbSetupFile.Text

    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The target stays in the setup's car and track folder; only the typed file name changes.
        Dim NewSetup As New SetupFileInfo(Setup.SetupsPath & "\" & _Setup.CarName & "\" & _Setup.TrackName & "\" & tbSetupFile.Text)
        Try
            ' File.Move fails when the target name already exists; the error is shown, not thrown,
            ' and the dialog does not answer OK.
            System.IO.File.Move(_Setup.FullPath, NewSetup.FullPath)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur d'écriture", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = DialogResult.None
        End Try

    End Sub


End Class
