<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRenommer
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnAnnuler = New System.Windows.Forms.Button()
        Me.lblSetupFile = New System.Windows.Forms.Label()
        Me.tbSetupFile = New System.Windows.Forms.TextBox()
        Me.btnAutoPrefixe = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(87, 116)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAnnuler
        '
        Me.btnAnnuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnuler.Location = New System.Drawing.Point(204, 116)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnuler.TabIndex = 1
        Me.btnAnnuler.Text = "Annuler"
        Me.btnAnnuler.UseVisualStyleBackColor = True
        '
        'lblSetupFile
        '
        Me.lblSetupFile.AutoSize = True
        Me.lblSetupFile.Location = New System.Drawing.Point(12, 9)
        Me.lblSetupFile.Name = "lblSetupFile"
        Me.lblSetupFile.Size = New System.Drawing.Size(61, 13)
        Me.lblSetupFile.TabIndex = 2
        Me.lblSetupFile.Text = "lblSetupFile"
        '
        'tbSetupFile
        '
        Me.tbSetupFile.Location = New System.Drawing.Point(12, 25)
        Me.tbSetupFile.Name = "tbSetupFile"
        Me.tbSetupFile.Size = New System.Drawing.Size(368, 20)
        Me.tbSetupFile.TabIndex = 3
        '
        'btnAutoPrefixe
        '
        Me.btnAutoPrefixe.Location = New System.Drawing.Point(153, 69)
        Me.btnAutoPrefixe.Name = "btnAutoPrefixe"
        Me.btnAutoPrefixe.Size = New System.Drawing.Size(79, 23)
        Me.btnAutoPrefixe.TabIndex = 4
        Me.btnAutoPrefixe.Text = "AutoPrefixe"
        Me.btnAutoPrefixe.UseVisualStyleBackColor = True
        '
        'frmRenommer
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAnnuler
        Me.ClientSize = New System.Drawing.Size(392, 151)
        Me.Controls.Add(Me.btnAutoPrefixe)
        Me.Controls.Add(Me.tbSetupFile)
        Me.Controls.Add(Me.lblSetupFile)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRenommer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rennomer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents lblSetupFile As System.Windows.Forms.Label
    Friend WithEvents tbSetupFile As System.Windows.Forms.TextBox
    Friend WithEvents btnAutoPrefixe As System.Windows.Forms.Button
End Class
