Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Virtual_Marker.main
        End Sub
    End Class
End Namespace
