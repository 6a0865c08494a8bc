<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetNetworkDatabaseLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterPriceLevelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaintainLineCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaintainInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdjustMinimumQuantitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePartNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockLookupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetRetailPriceByLineCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaintainCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesAndReturnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiveAccountPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReprintInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintAccountStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaintainVendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneratePurchaseOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreatePurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditPurchaseOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivePurchaseOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrepareCoreReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrepareDefectivePartReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerAgingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerPurchaseHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorPurchaseHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryMasterListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimumsAndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintReOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LostSalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnedCoreInventoryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefectivePartsInventoryListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesByInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseCashDrawerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateDepositsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDepositReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonthEndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClosePeriodToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picDivider = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.picCustomers = New System.Windows.Forms.PictureBox()
        Me.picSales = New System.Windows.Forms.PictureBox()
        Me.picPayments = New System.Windows.Forms.PictureBox()
        Me.picLineCodes = New System.Windows.Forms.PictureBox()
        Me.picInventory = New System.Windows.Forms.PictureBox()
        Me.picLookup = New System.Windows.Forms.PictureBox()
        Me.picCreatePO = New System.Windows.Forms.PictureBox()
        Me.picEditPO = New System.Windows.Forms.PictureBox()
        Me.picReceivePO = New System.Windows.Forms.PictureBox()
        Me.QuickStartGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        CType(Me.picDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLineCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCreatePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEditPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReceivePO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(511, 374)
        '
        'mnuMain
        '
        Me.mnuMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.MonthEndToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(684, 24)
        Me.mnuMain.TabIndex = 9
        Me.mnuMain.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem, Me.ActivateSoftwareToolStripMenuItem, Me.SetNetworkDatabaseLocationToolStripMenuItem, Me.ImportExportToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ActivateSoftwareToolStripMenuItem
        '
        Me.ActivateSoftwareToolStripMenuItem.Name = "ActivateSoftwareToolStripMenuItem"
        Me.ActivateSoftwareToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ActivateSoftwareToolStripMenuItem.Text = "Activate Software"
        '
        'SetNetworkDatabaseLocationToolStripMenuItem
        '
        Me.SetNetworkDatabaseLocationToolStripMenuItem.Name = "SetNetworkDatabaseLocationToolStripMenuItem"
        Me.SetNetworkDatabaseLocationToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SetNetworkDatabaseLocationToolStripMenuItem.Text = "Set Network Database Location"
        '
        'ImportExportToolStripMenuItem
        '
        Me.ImportExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportFromExcelToolStripMenuItem, Me.ExportToExcelToolStripMenuItem})
        Me.ImportExportToolStripMenuItem.Name = "ImportExportToolStripMenuItem"
        Me.ImportExportToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ImportExportToolStripMenuItem.Text = "Import/Export"
        '
        'ImportFromExcelToolStripMenuItem
        '
        Me.ImportFromExcelToolStripMenuItem.Name = "ImportFromExcelToolStripMenuItem"
        Me.ImportFromExcelToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ImportFromExcelToolStripMenuItem.Text = "Import from Excel"
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        Me.ExportToExcelToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ExportToExcelToolStripMenuItem.Text = "Export to Excel"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductCategoriesToolStripMenuItem, Me.MasterPriceLevelsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ProductCategoriesToolStripMenuItem
        '
        Me.ProductCategoriesToolStripMenuItem.Name = "ProductCategoriesToolStripMenuItem"
        Me.ProductCategoriesToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ProductCategoriesToolStripMenuItem.Text = "Product Categories"
        '
        'MasterPriceLevelsToolStripMenuItem
        '
        Me.MasterPriceLevelsToolStripMenuItem.Name = "MasterPriceLevelsToolStripMenuItem"
        Me.MasterPriceLevelsToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.MasterPriceLevelsToolStripMenuItem.Text = "Master Price Levels"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaintainLineCodesToolStripMenuItem, Me.MaintainInventoryToolStripMenuItem, Me.AdjustMinimumQuantitiesToolStripMenuItem, Me.ChangePartNumberToolStripMenuItem, Me.StockLookupToolStripMenuItem, Me.InventoryAdjustmentToolStripMenuItem, Me.SetRetailPriceByLineCodeToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.InventoryToolStripMenuItem.Text = "Inventory"
        '
        'MaintainLineCodesToolStripMenuItem
        '
        Me.MaintainLineCodesToolStripMenuItem.Name = "MaintainLineCodesToolStripMenuItem"
        Me.MaintainLineCodesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.MaintainLineCodesToolStripMenuItem.Text = "Maintain Line Codes"
        '
        'MaintainInventoryToolStripMenuItem
        '
        Me.MaintainInventoryToolStripMenuItem.Name = "MaintainInventoryToolStripMenuItem"
        Me.MaintainInventoryToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.MaintainInventoryToolStripMenuItem.Text = "Maintain Inventory"
        '
        'AdjustMinimumQuantitiesToolStripMenuItem
        '
        Me.AdjustMinimumQuantitiesToolStripMenuItem.Name = "AdjustMinimumQuantitiesToolStripMenuItem"
        Me.AdjustMinimumQuantitiesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.AdjustMinimumQuantitiesToolStripMenuItem.Text = "Adjust Minimum Quantities"
        '
        'ChangePartNumberToolStripMenuItem
        '
        Me.ChangePartNumberToolStripMenuItem.Name = "ChangePartNumberToolStripMenuItem"
        Me.ChangePartNumberToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ChangePartNumberToolStripMenuItem.Text = "Change Product Code"
        '
        'StockLookupToolStripMenuItem
        '
        Me.StockLookupToolStripMenuItem.Name = "StockLookupToolStripMenuItem"
        Me.StockLookupToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.StockLookupToolStripMenuItem.Text = "Stock Lookup"
        '
        'InventoryAdjustmentToolStripMenuItem
        '
        Me.InventoryAdjustmentToolStripMenuItem.Name = "InventoryAdjustmentToolStripMenuItem"
        Me.InventoryAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.InventoryAdjustmentToolStripMenuItem.Text = "Inventory Adjustment"
        '
        'SetRetailPriceByLineCodeToolStripMenuItem
        '
        Me.SetRetailPriceByLineCodeToolStripMenuItem.Name = "SetRetailPriceByLineCodeToolStripMenuItem"
        Me.SetRetailPriceByLineCodeToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SetRetailPriceByLineCodeToolStripMenuItem.Text = "Set Retail Price by Line Code"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaintainCustomersToolStripMenuItem, Me.TransactionsToolStripMenuItem, Me.PrintAccountStatementsToolStripMenuItem})
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.CustomersToolStripMenuItem.Text = "Customers"
        '
        'MaintainCustomersToolStripMenuItem
        '
        Me.MaintainCustomersToolStripMenuItem.Name = "MaintainCustomersToolStripMenuItem"
        Me.MaintainCustomersToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.MaintainCustomersToolStripMenuItem.Text = "Maintain Customers"
        '
        'TransactionsToolStripMenuItem
        '
        Me.TransactionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesAndReturnsToolStripMenuItem, Me.ReceiveAccountPaymentToolStripMenuItem, Me.ReprintInvoicesToolStripMenuItem, Me.CustomerAdjustmentToolStripMenuItem})
        Me.TransactionsToolStripMenuItem.Name = "TransactionsToolStripMenuItem"
        Me.TransactionsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.TransactionsToolStripMenuItem.Text = "Transactions"
        '
        'SalesAndReturnsToolStripMenuItem
        '
        Me.SalesAndReturnsToolStripMenuItem.Name = "SalesAndReturnsToolStripMenuItem"
        Me.SalesAndReturnsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.SalesAndReturnsToolStripMenuItem.Text = "Sales and Returns"
        '
        'ReceiveAccountPaymentToolStripMenuItem
        '
        Me.ReceiveAccountPaymentToolStripMenuItem.Name = "ReceiveAccountPaymentToolStripMenuItem"
        Me.ReceiveAccountPaymentToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ReceiveAccountPaymentToolStripMenuItem.Text = "Receive Account Payment"
        '
        'ReprintInvoicesToolStripMenuItem
        '
        Me.ReprintInvoicesToolStripMenuItem.Name = "ReprintInvoicesToolStripMenuItem"
        Me.ReprintInvoicesToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ReprintInvoicesToolStripMenuItem.Text = "Reprint Invoices"
        '
        'CustomerAdjustmentToolStripMenuItem
        '
        Me.CustomerAdjustmentToolStripMenuItem.Name = "CustomerAdjustmentToolStripMenuItem"
        Me.CustomerAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.CustomerAdjustmentToolStripMenuItem.Text = "Customer Adjustment"
        '
        'PrintAccountStatementsToolStripMenuItem
        '
        Me.PrintAccountStatementsToolStripMenuItem.Name = "PrintAccountStatementsToolStripMenuItem"
        Me.PrintAccountStatementsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.PrintAccountStatementsToolStripMenuItem.Text = "Print Account Statements"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaintainVendorsToolStripMenuItem, Me.TransactionsToolStripMenuItem1})
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'MaintainVendorsToolStripMenuItem
        '
        Me.MaintainVendorsToolStripMenuItem.Name = "MaintainVendorsToolStripMenuItem"
        Me.MaintainVendorsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.MaintainVendorsToolStripMenuItem.Text = "Maintain Vendors"
        '
        'TransactionsToolStripMenuItem1
        '
        Me.TransactionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneratePurchaseOrdersToolStripMenuItem, Me.CreatePurchaseOrderToolStripMenuItem, Me.EditPurchaseOrdersToolStripMenuItem, Me.ReceivePurchaseOrdersToolStripMenuItem, Me.PrepareCoreReturnToolStripMenuItem, Me.PrepareDefectivePartReturnToolStripMenuItem})
        Me.TransactionsToolStripMenuItem1.Name = "TransactionsToolStripMenuItem1"
        Me.TransactionsToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.TransactionsToolStripMenuItem1.Text = "Transactions"
        '
        'GeneratePurchaseOrdersToolStripMenuItem
        '
        Me.GeneratePurchaseOrdersToolStripMenuItem.Name = "GeneratePurchaseOrdersToolStripMenuItem"
        Me.GeneratePurchaseOrdersToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.GeneratePurchaseOrdersToolStripMenuItem.Text = "Generate Purchase Orders"
        '
        'CreatePurchaseOrderToolStripMenuItem
        '
        Me.CreatePurchaseOrderToolStripMenuItem.Name = "CreatePurchaseOrderToolStripMenuItem"
        Me.CreatePurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.CreatePurchaseOrderToolStripMenuItem.Text = "Create Purchase Order"
        '
        'EditPurchaseOrdersToolStripMenuItem
        '
        Me.EditPurchaseOrdersToolStripMenuItem.Name = "EditPurchaseOrdersToolStripMenuItem"
        Me.EditPurchaseOrdersToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.EditPurchaseOrdersToolStripMenuItem.Text = "Edit Purchase Orders"
        '
        'ReceivePurchaseOrdersToolStripMenuItem
        '
        Me.ReceivePurchaseOrdersToolStripMenuItem.Name = "ReceivePurchaseOrdersToolStripMenuItem"
        Me.ReceivePurchaseOrdersToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ReceivePurchaseOrdersToolStripMenuItem.Text = "Receive Purchase Orders"
        '
        'PrepareCoreReturnToolStripMenuItem
        '
        Me.PrepareCoreReturnToolStripMenuItem.Name = "PrepareCoreReturnToolStripMenuItem"
        Me.PrepareCoreReturnToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.PrepareCoreReturnToolStripMenuItem.Text = "Prepare Core Return"
        '
        'PrepareDefectivePartReturnToolStripMenuItem
        '
        Me.PrepareDefectivePartReturnToolStripMenuItem.Name = "PrepareDefectivePartReturnToolStripMenuItem"
        Me.PrepareDefectivePartReturnToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.PrepareDefectivePartReturnToolStripMenuItem.Text = "Prepare Defective Product Return"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersToolStripMenuItem1, Me.VendorsToolStripMenuItem1, Me.InventoryToolStripMenuItem1, Me.SalesAnalysisToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'CustomersToolStripMenuItem1
        '
        Me.CustomersToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerAgingReportToolStripMenuItem, Me.CustomerPurchaseHistoryToolStripMenuItem})
        Me.CustomersToolStripMenuItem1.Name = "CustomersToolStripMenuItem1"
        Me.CustomersToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.CustomersToolStripMenuItem1.Text = "Customers"
        '
        'CustomerAgingReportToolStripMenuItem
        '
        Me.CustomerAgingReportToolStripMenuItem.Name = "CustomerAgingReportToolStripMenuItem"
        Me.CustomerAgingReportToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CustomerAgingReportToolStripMenuItem.Text = "Customer Aged Report"
        '
        'CustomerPurchaseHistoryToolStripMenuItem
        '
        Me.CustomerPurchaseHistoryToolStripMenuItem.Name = "CustomerPurchaseHistoryToolStripMenuItem"
        Me.CustomerPurchaseHistoryToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CustomerPurchaseHistoryToolStripMenuItem.Text = "Customer Sales History"
        '
        'VendorsToolStripMenuItem1
        '
        Me.VendorsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendorPurchaseHistoryToolStripMenuItem})
        Me.VendorsToolStripMenuItem1.Name = "VendorsToolStripMenuItem1"
        Me.VendorsToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.VendorsToolStripMenuItem1.Text = "Vendors"
        '
        'VendorPurchaseHistoryToolStripMenuItem
        '
        Me.VendorPurchaseHistoryToolStripMenuItem.Name = "VendorPurchaseHistoryToolStripMenuItem"
        Me.VendorPurchaseHistoryToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.VendorPurchaseHistoryToolStripMenuItem.Text = "Vendor Purchase History"
        '
        'InventoryToolStripMenuItem1
        '
        Me.InventoryToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventoryMasterListingToolStripMenuItem, Me.MinimumsAndToolStripMenuItem, Me.PrintReOrderReportToolStripMenuItem, Me.LostSalesReportToolStripMenuItem, Me.ReturnedCoreInventoryReportToolStripMenuItem, Me.DefectivePartsInventoryListingToolStripMenuItem})
        Me.InventoryToolStripMenuItem1.Name = "InventoryToolStripMenuItem1"
        Me.InventoryToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.InventoryToolStripMenuItem1.Text = "Inventory"
        '
        'InventoryMasterListingToolStripMenuItem
        '
        Me.InventoryMasterListingToolStripMenuItem.Name = "InventoryMasterListingToolStripMenuItem"
        Me.InventoryMasterListingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.InventoryMasterListingToolStripMenuItem.Text = "Inventory Master Listing"
        '
        'MinimumsAndToolStripMenuItem
        '
        Me.MinimumsAndToolStripMenuItem.Name = "MinimumsAndToolStripMenuItem"
        Me.MinimumsAndToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.MinimumsAndToolStripMenuItem.Text = "Minimums and Multiples"
        '
        'PrintReOrderReportToolStripMenuItem
        '
        Me.PrintReOrderReportToolStripMenuItem.Name = "PrintReOrderReportToolStripMenuItem"
        Me.PrintReOrderReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.PrintReOrderReportToolStripMenuItem.Text = "Print Re-Order Report"
        '
        'LostSalesReportToolStripMenuItem
        '
        Me.LostSalesReportToolStripMenuItem.Name = "LostSalesReportToolStripMenuItem"
        Me.LostSalesReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.LostSalesReportToolStripMenuItem.Text = "Lost Sales Report"
        '
        'ReturnedCoreInventoryReportToolStripMenuItem
        '
        Me.ReturnedCoreInventoryReportToolStripMenuItem.Name = "ReturnedCoreInventoryReportToolStripMenuItem"
        Me.ReturnedCoreInventoryReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ReturnedCoreInventoryReportToolStripMenuItem.Text = "Returned Core Inventory Report"
        '
        'DefectivePartsInventoryListingToolStripMenuItem
        '
        Me.DefectivePartsInventoryListingToolStripMenuItem.Name = "DefectivePartsInventoryListingToolStripMenuItem"
        Me.DefectivePartsInventoryListingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.DefectivePartsInventoryListingToolStripMenuItem.Text = "Defective Product Inventory Listing"
        '
        'SalesAnalysisToolStripMenuItem
        '
        Me.SalesAnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesByInventoryToolStripMenuItem, Me.SalesByCustomerToolStripMenuItem})
        Me.SalesAnalysisToolStripMenuItem.Name = "SalesAnalysisToolStripMenuItem"
        Me.SalesAnalysisToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SalesAnalysisToolStripMenuItem.Text = "Sales Analysis"
        '
        'SalesByInventoryToolStripMenuItem
        '
        Me.SalesByInventoryToolStripMenuItem.Name = "SalesByInventoryToolStripMenuItem"
        Me.SalesByInventoryToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SalesByInventoryToolStripMenuItem.Text = "Sales by Inventory"
        '
        'SalesByCustomerToolStripMenuItem
        '
        Me.SalesByCustomerToolStripMenuItem.Name = "SalesByCustomerToolStripMenuItem"
        Me.SalesByCustomerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SalesByCustomerToolStripMenuItem.Text = "Sales by Customer"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseCashDrawerToolStripMenuItem, Me.CreateDepositsToolStripMenuItem, Me.PrintDepositReportToolStripMenuItem1})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.UtilitiesToolStripMenuItem.Text = "Cash and Deposits"
        '
        'CloseCashDrawerToolStripMenuItem
        '
        Me.CloseCashDrawerToolStripMenuItem.Name = "CloseCashDrawerToolStripMenuItem"
        Me.CloseCashDrawerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CloseCashDrawerToolStripMenuItem.Text = "Close Cash Drawer"
        '
        'CreateDepositsToolStripMenuItem
        '
        Me.CreateDepositsToolStripMenuItem.Name = "CreateDepositsToolStripMenuItem"
        Me.CreateDepositsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CreateDepositsToolStripMenuItem.Text = "Create Deposits"
        '
        'PrintDepositReportToolStripMenuItem1
        '
        Me.PrintDepositReportToolStripMenuItem1.Name = "PrintDepositReportToolStripMenuItem1"
        Me.PrintDepositReportToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.PrintDepositReportToolStripMenuItem1.Text = "Print Deposit Report"
        '
        'MonthEndToolStripMenuItem
        '
        Me.MonthEndToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClosePeriodToolStripMenuItem1})
        Me.MonthEndToolStripMenuItem.Name = "MonthEndToolStripMenuItem"
        Me.MonthEndToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.MonthEndToolStripMenuItem.Text = "Month End"
        '
        'ClosePeriodToolStripMenuItem1
        '
        Me.ClosePeriodToolStripMenuItem1.Name = "ClosePeriodToolStripMenuItem1"
        Me.ClosePeriodToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.ClosePeriodToolStripMenuItem1.Text = "Close Period"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickStartGuideToolStripMenuItem, Me.UserManualToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'UserManualToolStripMenuItem
        '
        Me.UserManualToolStripMenuItem.Name = "UserManualToolStripMenuItem"
        Me.UserManualToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.UserManualToolStripMenuItem.Text = "User Manual"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(35, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 24)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Customers"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(35, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Inventory"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(35, 398)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 24)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Purchases"
        '
        'picDivider
        '
        Me.picDivider.Image = My.Resources.Resources.Divider
        Me.picDivider.Location = New System.Drawing.Point(39, 59)
        Me.picDivider.Name = "picDivider"
        Me.picDivider.Size = New System.Drawing.Size(600, 12)
        Me.picDivider.TabIndex = 19
        Me.picDivider.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Divider
        Me.PictureBox1.Location = New System.Drawing.Point(39, 238)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(600, 12)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Divider
        Me.PictureBox2.Location = New System.Drawing.Point(39, 425)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(600, 12)
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'picCustomers
        '
        Me.picCustomers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCustomers.Image = My.Resources.Resources.Maintain_Customers
        Me.picCustomers.Location = New System.Drawing.Point(72, 77)
        Me.picCustomers.Name = "picCustomers"
        Me.picCustomers.Size = New System.Drawing.Size(105, 125)
        Me.picCustomers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCustomers.TabIndex = 22
        Me.picCustomers.TabStop = False
        '
        'picSales
        '
        Me.picSales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSales.Image = My.Resources.Resources.sales
        Me.picSales.Location = New System.Drawing.Point(277, 77)
        Me.picSales.Name = "picSales"
        Me.picSales.Size = New System.Drawing.Size(105, 125)
        Me.picSales.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSales.TabIndex = 23
        Me.picSales.TabStop = False
        '
        'picPayments
        '
        Me.picPayments.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPayments.Image = My.Resources.Resources.Receive_Payments
        Me.picPayments.Location = New System.Drawing.Point(482, 77)
        Me.picPayments.Name = "picPayments"
        Me.picPayments.Size = New System.Drawing.Size(105, 125)
        Me.picPayments.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPayments.TabIndex = 24
        Me.picPayments.TabStop = False
        '
        'picLineCodes
        '
        Me.picLineCodes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLineCodes.Image = My.Resources.Resources.Maintain_Line_Codes
        Me.picLineCodes.Location = New System.Drawing.Point(72, 256)
        Me.picLineCodes.Name = "picLineCodes"
        Me.picLineCodes.Size = New System.Drawing.Size(105, 125)
        Me.picLineCodes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLineCodes.TabIndex = 25
        Me.picLineCodes.TabStop = False
        '
        'picInventory
        '
        Me.picInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picInventory.Image = My.Resources.Resources.maintain_inventory2
        Me.picInventory.Location = New System.Drawing.Point(277, 256)
        Me.picInventory.Name = "picInventory"
        Me.picInventory.Size = New System.Drawing.Size(105, 125)
        Me.picInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInventory.TabIndex = 26
        Me.picInventory.TabStop = False
        '
        'picLookup
        '
        Me.picLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLookup.Image = My.Resources.Resources.Stock_Lookup
        Me.picLookup.Location = New System.Drawing.Point(482, 256)
        Me.picLookup.Name = "picLookup"
        Me.picLookup.Size = New System.Drawing.Size(105, 125)
        Me.picLookup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLookup.TabIndex = 27
        Me.picLookup.TabStop = False
        '
        'picCreatePO
        '
        Me.picCreatePO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCreatePO.Image = My.Resources.Resources.Create_PO
        Me.picCreatePO.Location = New System.Drawing.Point(72, 443)
        Me.picCreatePO.Name = "picCreatePO"
        Me.picCreatePO.Size = New System.Drawing.Size(105, 125)
        Me.picCreatePO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCreatePO.TabIndex = 28
        Me.picCreatePO.TabStop = False
        '
        'picEditPO
        '
        Me.picEditPO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEditPO.Image = My.Resources.Resources.Edit_PO
        Me.picEditPO.Location = New System.Drawing.Point(277, 443)
        Me.picEditPO.Name = "picEditPO"
        Me.picEditPO.Size = New System.Drawing.Size(105, 125)
        Me.picEditPO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEditPO.TabIndex = 29
        Me.picEditPO.TabStop = False
        '
        'picReceivePO
        '
        Me.picReceivePO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picReceivePO.Image = My.Resources.Resources.Receive_Inventory
        Me.picReceivePO.Location = New System.Drawing.Point(482, 443)
        Me.picReceivePO.Name = "picReceivePO"
        Me.picReceivePO.Size = New System.Drawing.Size(105, 125)
        Me.picReceivePO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picReceivePO.TabIndex = 30
        Me.picReceivePO.TabStop = False
        '
        'QuickStartGuideToolStripMenuItem
        '
        Me.QuickStartGuideToolStripMenuItem.Name = "QuickStartGuideToolStripMenuItem"
        Me.QuickStartGuideToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.QuickStartGuideToolStripMenuItem.Text = "Quick Start Guide"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background1
        Me.ClientSize = New System.Drawing.Size(684, 598)
        Me.Controls.Add(Me.picReceivePO)
        Me.Controls.Add(Me.picEditPO)
        Me.Controls.Add(Me.picCreatePO)
        Me.Controls.Add(Me.picLookup)
        Me.Controls.Add(Me.picInventory)
        Me.Controls.Add(Me.picLineCodes)
        Me.Controls.Add(Me.picPayments)
        Me.Controls.Add(Me.picSales)
        Me.Controls.Add(Me.picCustomers)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.picDivider)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BRALENO"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        CType(Me.picDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLineCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCreatePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEditPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReceivePO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductCategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterPriceLevelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintainLineCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintainInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustMinimumQuantitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePartNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockLookupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintainCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesAndReturnsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiveAccountPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAccountStatementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintainVendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneratePurchaseOrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditPurchaseOrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivePurchaseOrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintReOrderReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseCashDrawerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LostSalesReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreatePurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReprintInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnedCoreInventoryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryMasterListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimumsAndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picDivider As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCustomers As System.Windows.Forms.PictureBox
    Friend WithEvents picSales As System.Windows.Forms.PictureBox
    Friend WithEvents picPayments As System.Windows.Forms.PictureBox
    Friend WithEvents picLineCodes As System.Windows.Forms.PictureBox
    Friend WithEvents picInventory As System.Windows.Forms.PictureBox
    Friend WithEvents picLookup As System.Windows.Forms.PictureBox
    Friend WithEvents picCreatePO As System.Windows.Forms.PictureBox
    Friend WithEvents picEditPO As System.Windows.Forms.PictureBox
    Friend WithEvents picReceivePO As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerAgingReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefectivePartsInventoryListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateDepositsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDepositReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrepareCoreReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrepareDefectivePartReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFromExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetRetailPriceByLineCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetNetworkDatabaseLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerPurchaseHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorPurchaseHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthEndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClosePeriodToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickStartGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
