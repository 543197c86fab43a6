Public NotInheritable Class EvvofenSplashScreen

    Private Sub EvvofenSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Product name from the assembly information, or the assembly name when none is set
        If My.Application.Info.ProductName <> "" Then
            ApplicationTitle.Text = My.Application.Info.ProductName
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
    End Sub

End Class
