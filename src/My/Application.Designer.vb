Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CcEncoder.Form1
        End Sub

    End Class

End Namespace
