Public NotInheritable Class SplashScreen

#Region " Properties "

#End Region

#Region " Forms "

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' An empty Title falls back to the assembly name minus any extension, so App.exe shows
        ' App.
        If My.Application.Info.Title <> "" Then
            lblApplicationTitle.Text = My.Application.Info.Title
        Else
            lblApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        lblVersion.Text = "Version (" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ")"
        lblCopyright.Text = My.Application.Info.Copyright

    End Sub

#End Region

#Region " Methods "

#End Region

End Class
