Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MW_WalkGen.main
        End Sub
    End Class
End Namespace
