Namespace My

    Partial Friend Class MyApplication

        ' Form1's default instance is the main window, the same one that Fonctions_Audio writes to.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SampleSetCreator.Form1
        End Sub

    End Class

End Namespace
