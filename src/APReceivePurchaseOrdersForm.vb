' Loads the web service's purchase order list into a grid, opens a purchase order form for a
' double-clicked row, and removes the selected order. Both row actions use the first cell of the
' first selected row as the order key and do nothing when no row is selected. A successful removal
' reloads the grid by rerunning the Load handler.
Imports ObleVik.MelvatoOnlineWebService

Public Class APReceivePurchaseOrdersForm
    Dim service As New Service

    Private Sub APReceivePurchaseOrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PurchaseOrdersDataGridView.DataSource = service.GetPurchaseOrdersList()
    End Sub

    Private Sub PurchaseOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PurchaseOrdersDataGridView.MouseDoubleClick
        If Me.PurchaseOrdersDataGridView.SelectedRows.Count = 0 Then
            Return
        End If
        Dim purchaseOrderForm As New APPurchaseOrderForm
        purchaseOrderForm.MdiParent = Me.MdiParent
        ' The new form shares this form's MDI parent, so it opens as a sibling child window.
        purchaseOrderForm.purchaseOrder = CStr(Me.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value)
        purchaseOrderForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' The Load handler ignores its arguments, so passing Nothing is enough to query the
        ' service again and rebind the grid.
        APReceivePurchaseOrdersForm_Load(Me, Nothing)
    End Sub

    Public Sub RemovePurchaseOrder()
        If Me.PurchaseOrdersDataGridView.SelectedRows.Count = 0 Then
            Return
        End If
        ' On a False result the grid is left unchanged.
        If Not service.RemovePurchaseOrder(CStr(Me.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show( _
                        String.Format("You can't remove the purchase order '{0}', becouse there are related data.", Me.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value), _
                        "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            RefreshForm()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every activation, so the toolbar is reset whenever this form regains focus.
    ''' </summary>
    Private Sub APReceivePurchaseOrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Adjust the toolbar for the FORM instance.
        Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, True, True, False, False, False, False)
    End Sub
End Class
