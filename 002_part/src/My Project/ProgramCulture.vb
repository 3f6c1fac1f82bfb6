Namespace My
    ' The program's culture is set before FrmMain opens (see UseProgramCulture).
    Partial Friend Class MyApplication
        Private Sub MyApplication_Culture(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            UseProgramCulture()
        End Sub
    End Class
End Namespace
