Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' frmMain is the window that the program opens at its start.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ACSetupsManager.frmMain
        End Sub

    End Class

End Namespace
