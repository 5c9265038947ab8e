Public NotInheritable Class AboutBox1
    Private Sub AboutBox1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load 'showing title and version of the program
        Me.Text = "About " & My.Application.Info.Title
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
