''' <summary>
''' The inventory-item window that ManageInventory opens (its Tag holds the item's InventoryID, or 0
''' for a new item) and whose vendor choice and amount PurchaseOrderForm copies when
''' AppState.Version is 1. No form of the first commit has these members and no caller shows
''' what it loads or saves, so it is written from its callers: one shared MDI child holding the
''' four fields they read.
''' </summary>
Friend Class AccountSetup
    Inherits System.Windows.Forms.Form

    Private Shared s_DefInst As AccountSetup

    Friend VendorNameList As New ComboBox With {.Dock = DockStyle.Top}
    Friend VendorIdText As New TextBox With {.Dock = DockStyle.Top}
    Friend VendorNameText As New TextBox With {.Dock = DockStyle.Top}
    Friend AmountText As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New()
        Controls.AddRange(New Control() {AmountText, VendorNameText, VendorIdText, VendorNameList})
        Me.MdiParent = Startup.DefInst
    End Sub

    Public Shared ReadOnly Property DefInst() As AccountSetup
        Get
            If s_DefInst Is Nothing OrElse s_DefInst.IsDisposed Then s_DefInst = New AccountSetup
            Return s_DefInst
        End Get
    End Property

    Public Shared Function GetInstance() As AccountSetup
        Return DefInst
    End Function

End Class
