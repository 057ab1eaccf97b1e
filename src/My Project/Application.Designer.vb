Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Lotto_Calculator_FE.Form1
        End Sub

    End Class

End Namespace
