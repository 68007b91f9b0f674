Namespace My
    Partial Friend Class MyApplication
        ' The wizard opens on basCommon's shared step-1 instance, the one step 2's Back shows again.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = form1
        End Sub
    End Class
End Namespace
