Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BrireDex.ServerProbe
        End Sub
    End Class
End Namespace
