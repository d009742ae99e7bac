Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NumericalQuest.MainForm
        End Sub

    End Class

End Namespace
