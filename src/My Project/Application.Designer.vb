Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SBP.SBPmain
        End Sub

    End Class

End Namespace
