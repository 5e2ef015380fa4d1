Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Form2.Show()
        End Sub ' < ------ Opens the text-art form beside the icon form |
    End Class
End Namespace
