Namespace My

    Partial Friend Class MyApplication

        'главная форма программы
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FlatOut2_client_Server.Form1
        End Sub

    End Class

End Namespace
