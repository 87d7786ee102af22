Namespace My

    ' Start of the program: My.Application opens the default instance of Form1 as main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.M30StSupervisor.Form1
        End Sub

    End Class

End Namespace
