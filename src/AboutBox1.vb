''' <summary>
''' Shows an About window whose title and labels come from the assembly's product name and version,
''' and closes itself when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.ProductName
        productLbl.Text = My.Application.Info.ProductName
        versionLbl.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub okBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBtn.Click
        Me.Close()
    End Sub
End Class
