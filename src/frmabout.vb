''' <summary>
''' Shows the assembly's product name and version, read from application info on load; the OK button
''' closes the form.
''' </summary>
Public Class frmabout
    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblname.Text = My.Application.Info.ProductName
        ' Version.ToString gives every defined part, for example 1.0.0.0.
        lblversion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Me.Close()
    End Sub
End Class
