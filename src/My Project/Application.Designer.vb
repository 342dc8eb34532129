Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WebradioS.WebradioS
        End Sub

    End Class

End Namespace
