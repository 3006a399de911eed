Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Name, version, copyright and description come from the assembly's attributes.
        Me.Text = "Info über " & My.Application.Info.Title
        Me.lblProductName.Text = My.Application.Info.ProductName
        Me.lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        Me.lblCopyright.Text = My.Application.Info.Copyright
        Me.lblDescription.Text = My.Application.Info.Description
    End Sub

End Class
