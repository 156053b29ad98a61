Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FSX.FSXForm
        End Sub

    End Class

End Namespace
