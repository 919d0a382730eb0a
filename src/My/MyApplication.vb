Namespace My

    Partial Friend Class MyApplication

        ' The program starts with its main menu.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Project1.Form1
        End Sub

    End Class

End Namespace
