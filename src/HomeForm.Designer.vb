<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.StockControlToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem, Me.SalesOrderToolStripMenuItem, Me.LogOutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(467, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteAccountsToolStripMenuItem, Me.CreateNewAccountToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripMenuItem1.Text = "Home"
        '
        'DeleteAccountsToolStripMenuItem
        '
        Me.DeleteAccountsToolStripMenuItem.Name = "DeleteAccountsToolStripMenuItem"
        Me.DeleteAccountsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DeleteAccountsToolStripMenuItem.Text = "Delete Accounts"
        '
        'CreateNewAccountToolStripMenuItem1
        '
        Me.CreateNewAccountToolStripMenuItem1.Name = "CreateNewAccountToolStripMenuItem1"
        Me.CreateNewAccountToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.CreateNewAccountToolStripMenuItem1.Text = "Create/ Edit Account"
        '
        'StockControlToolStripMenuItem
        '
        Me.StockControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewStockToolStripMenuItem, Me.StockPageToolStripMenuItem})
        Me.StockControlToolStripMenuItem.Name = "StockControlToolStripMenuItem"
        Me.StockControlToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.StockControlToolStripMenuItem.Text = "Stock Control"
        '
        'AddNewStockToolStripMenuItem
        '
        Me.AddNewStockToolStripMenuItem.Name = "AddNewStockToolStripMenuItem"
        Me.AddNewStockToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddNewStockToolStripMenuItem.Text = "Add New Stock"
        '
        'StockPageToolStripMenuItem
        '
        Me.StockPageToolStripMenuItem.Name = "StockPageToolStripMenuItem"
        Me.StockPageToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.StockPageToolStripMenuItem.Text = "Stock Page"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalendarToolStripMenuItem, Me.NewOrderToolStripMenuItem, Me.PurchaseOrdersToolStripMenuItem})
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order "
        '
        'CalendarToolStripMenuItem
        '
        Me.CalendarToolStripMenuItem.Name = "CalendarToolStripMenuItem"
        Me.CalendarToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CalendarToolStripMenuItem.Text = "Calendar"
        '
        'NewOrderToolStripMenuItem
        '
        Me.NewOrderToolStripMenuItem.Name = "NewOrderToolStripMenuItem"
        Me.NewOrderToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.NewOrderToolStripMenuItem.Text = "New Order"
        '
        'PurchaseOrdersToolStripMenuItem
        '
        Me.PurchaseOrdersToolStripMenuItem.Name = "PurchaseOrdersToolStripMenuItem"
        Me.PurchaseOrdersToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PurchaseOrdersToolStripMenuItem.Text = "Purchase Orders"
        '
        'SalesOrderToolStripMenuItem
        '
        Me.SalesOrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewSalesToolStripMenuItem, Me.NewSaleToolStripMenuItem})
        Me.SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem"
        Me.SalesOrderToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.SalesOrderToolStripMenuItem.Text = "Sales Order"
        '
        'ViewSalesToolStripMenuItem
        '
        Me.ViewSalesToolStripMenuItem.Name = "ViewSalesToolStripMenuItem"
        Me.ViewSalesToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ViewSalesToolStripMenuItem.Text = "View Sales"
        '
        'NewSaleToolStripMenuItem
        '
        Me.NewSaleToolStripMenuItem.Name = "NewSaleToolStripMenuItem"
        Me.NewSaleToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.NewSaleToolStripMenuItem.Text = "New Sale"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewAccountToolStripMenuItem})
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.LogOutToolStripMenuItem.Text = "Log Out "
        '
        'CreateNewAccountToolStripMenuItem
        '
        Me.CreateNewAccountToolStripMenuItem.Name = "CreateNewAccountToolStripMenuItem"
        Me.CreateNewAccountToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CreateNewAccountToolStripMenuItem.Text = "Create New Account"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(295, 59)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(145, 212)
        Me.ListBox1.TabIndex = 1
        '
        'HomeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(467, 330)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "HomeForm"
        Me.Text = "HomeForm"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DeleteAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewAccountToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
