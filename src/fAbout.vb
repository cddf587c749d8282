''' <summary>
''' Fills the About box at load: its title and labels take the assembly's product name and version,
''' plus the text gCopyRights returns.
''' </summary>
Public Class fAbout

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "About " & My.Application.Info.ProductName
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        Me.LabelCopyright.Text = gCopyRights()
    End Sub

End Class
