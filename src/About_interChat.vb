''' <summary>
''' Shows the program's product name and version from the assembly info when the form loads, and
''' closes the form when OK is clicked.
''' </summary>
Public Class About_interChat

    Private Sub About_interChat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblname.Text = My.Application.Info.ProductName
        lblversion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdok.Click
        Me.Close()
    End Sub
End Class
