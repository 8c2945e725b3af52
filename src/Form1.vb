''' <summary>
''' Menu handlers for a form with an embedded WebBrowser1 that refresh the page, step back or
''' forward through its history, hide a logo, show the about form or end the program.
''' </summary>
Public Class Form1
    Private Sub AboutViKingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutViKingToolStripMenuItem.Click
        ' Show is modeless, so the about form opens without blocking this one.
        frmabout.Show()
    End Sub

    Private Sub ShutDownVikingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShutDownVikingToolStripMenuItem.Click
        End
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Nothing shown here makes the logo visible again.
        imglogo.Visible = False
    End Sub

    Private Sub ToolStripSeparator1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSeparator1.Click
        ' GoBack returns False rather than throwing when there is no earlier page.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        WebBrowser1.GoForward()
    End Sub
End Class
