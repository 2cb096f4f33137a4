Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DX4Win_Starter.Form1
        End Sub

    End Class

End Namespace
