' Handles the main window's exit, View and Window menu commands: toolbar and status bar visibility
' follow their menu ticks, and the MDI child windows can be arranged or all closed.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Private Event Handlers"

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Ends every message loop of the application and closes its open forms, not just this one.
        Application.Exit()
    End Sub


    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Copies the item's Checked state rather than toggling it, so visibility always matches
        ' the tick.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub


    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub


    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub


    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub


    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub


    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        ' Only minimized children are moved.
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub


    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array copy, so closing children inside the loop is safe.
        For Each ChildForm As Form In Me.MdiChildren
            ' A child whose FormClosing handler cancels stays open.
            ChildForm.Close()
        Next
    End Sub

#End Region

End Class
