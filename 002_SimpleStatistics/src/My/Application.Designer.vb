Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SimpleStatistics.Explorer
        End Sub
    End Class
End Namespace
