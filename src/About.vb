Public NotInheritable Class About

#Region " Properties "

#End Region

#Region " Forms "

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblApplicationTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version (" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ")"
        lblCopyright.Text = My.Application.Info.Copyright

    End Sub

#End Region

#Region " Methods "

#End Region

End Class
