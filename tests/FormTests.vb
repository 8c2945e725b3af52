'ViKing's windows, clicked through the forms that the program itself builds.
Public Class FormTests

    <Fact>
    Public Sub HideLogoHidesTheLogo()
        Using main As New Form1()
            main.Show()
            Dim logo = main.Controls("imglogo")
            ' PerformClick raises the menu item's Click handler without opening the menu, so no
            ' mouse input is needed.
            logo.ContextMenuStrip.Items("ToolStripMenuItem4").PerformClick()
            Assert.False(logo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SplashShowsNameAndVersion()
        Using splash As New frmsplash()
            splash.Show()
            Assert.Equal("ViKing", splash.Controls("lblname").Text)
            ' These expected strings follow the assembly's product name and version settings.
            Assert.Equal("Version 1.0.0.0", splash.Controls("lblversion").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensWithNameAndVersionAndOkClosesIt()
        Using main As New Form1()
            main.Show()
            Dim about = main.Controls("imglogo").ContextMenuStrip.Items("AboutViKingToolStripMenuItem")
            about.PerformClick()
            ' Single fails if the click opened no about box or more than one.
            Dim box = Application.OpenForms.OfType(Of frmabout)().Single()
            Assert.Equal("ViKing", box.Controls("lblname").Text)
            Assert.Equal("Version 1.0.0.0", box.Controls("lblversion").Text)
            CType(box.Controls("btnok"), Button).PerformClick()
            ' An empty result means no about box remains open after OK.
            Assert.Empty(Application.OpenForms.OfType(Of frmabout)())
            about.PerformClick()
            ' A second click must open a new visible box, which Using then disposes.
            Using again = Application.OpenForms.OfType(Of frmabout)().Single()
                Assert.True(again.Visible)
            End Using
        End Using
    End Sub
End Class
