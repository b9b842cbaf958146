Namespace My

    Partial Friend Class MyApplication

        ' et_main is the My.Forms default instance, which et_registration reaches as et_main.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ExerciseTraining.et_main
        End Sub

    End Class

End Namespace
