''' <summary>
''' On activation, passes its parent MainForm to ToolBar with every flag False.
''' </summary>
Public Class About

    Private Sub About_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim mf As MainForm = ParentForm
        ToolBar(mf, False, False, False, False, False, False, False, False, False)
    End Sub

End Class
