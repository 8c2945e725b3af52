''' <summary>
''' Splash screen that labels itself with the product name and version on load, like the about box.
''' </summary>
Public NotInheritable Class frmsplash
    Private Sub frmsplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblname.Text = My.Application.Info.ProductName
        lblversion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
