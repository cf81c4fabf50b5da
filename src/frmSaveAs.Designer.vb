<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaveAs
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAnnuler = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.tbSetupFile = New System.Windows.Forms.TextBox()
        Me.lblSetupFile = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnAutoPrefixe = New System.Windows.Forms.Button()
        Me.cbAutoPrefixe = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboTracks = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAnnuler
        '
        Me.btnAnnuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnuler.Location = New System.Drawing.Point(233, 227)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnuler.TabIndex = 3
        Me.btnAnnuler.Text = "Annuler"
        Me.btnAnnuler.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(73, 227)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tbSetupFile
        '
        Me.tbSetupFile.Location = New System.Drawing.Point(12, 63)
        Me.tbSetupFile.Name = "tbSetupFile"
        Me.tbSetupFile.Size = New System.Drawing.Size(368, 20)
        Me.tbSetupFile.TabIndex = 5
        '
        'lblSetupFile
        '
        Me.lblSetupFile.AutoSize = True
        Me.lblSetupFile.Location = New System.Drawing.Point(12, 47)
        Me.lblSetupFile.Name = "lblSetupFile"
        Me.lblSetupFile.Size = New System.Drawing.Size(61, 13)
        Me.lblSetupFile.TabIndex = 4
        Me.lblSetupFile.Text = "lblSetupFile"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(142, 17)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Ecraser le fichier existant"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Rennomer le fichier existant"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 73)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fichier existant"
        '
        'btnAutoPrefixe
        '
        Me.btnAutoPrefixe.Location = New System.Drawing.Point(153, 186)
        Me.btnAutoPrefixe.Name = "btnAutoPrefixe"
        Me.btnAutoPrefixe.Size = New System.Drawing.Size(79, 23)
        Me.btnAutoPrefixe.TabIndex = 9
        Me.btnAutoPrefixe.Text = "AutoPrefixe"
        Me.btnAutoPrefixe.UseVisualStyleBackColor = True
        '
        'cbAutoPrefixe
        '
        Me.cbAutoPrefixe.AutoSize = True
        Me.cbAutoPrefixe.Location = New System.Drawing.Point(18, 168)
        Me.cbAutoPrefixe.Name = "cbAutoPrefixe"
        Me.cbAutoPrefixe.Size = New System.Drawing.Size(80, 17)
        Me.cbAutoPrefixe.TabIndex = 10
        Me.cbAutoPrefixe.Text = "AutoPrefixe"
        Me.cbAutoPrefixe.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Sauvegarder dans :"
        '
        'cboTracks
        '
        Me.cboTracks.FormattingEnabled = True
        Me.cboTracks.Location = New System.Drawing.Point(12, 23)
        Me.cboTracks.Name = "cboTracks"
        Me.cboTracks.Size = New System.Drawing.Size(180, 21)
        Me.cboTracks.TabIndex = 11
        '
        'frmSaveAs
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAnnuler
        Me.ClientSize = New System.Drawing.Size(441, 262)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboTracks)
        Me.Controls.Add(Me.cbAutoPrefixe)
        Me.Controls.Add(Me.btnAutoPrefixe)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tbSetupFile)
        Me.Controls.Add(Me.lblSetupFile)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSaveAs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sauvegarder sous..."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents tbSetupFile As System.Windows.Forms.TextBox
    Friend WithEvents lblSetupFile As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAutoPrefixe As System.Windows.Forms.Button
    Friend WithEvents cbAutoPrefixe As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTracks As System.Windows.Forms.ComboBox
End Class
