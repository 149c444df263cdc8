Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MojRD1.vb22USS1
        End Sub
    End Class
End Namespace
