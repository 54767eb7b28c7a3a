Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FrostConfigs.frmMain
        End Sub

    End Class

End Namespace
