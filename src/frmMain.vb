''' <summary>
''' Main window that works as a launcher: each menu item and toolbar picture handler opens another
''' form through its Visual Basic default instance, so each form is shown modelessly and a single
''' copy is reused. A few handlers first set a public value on the target form (a new-or-edit flag,
''' a report name or a report type). Those forms are shared by several entries and use the value to
''' decide what to do, so it has to be assigned before Show. Several picture clicks repeat menu
''' actions, so the two paths must stay alike. Disposing this window or choosing Exit ends the whole
''' process with End.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Disposing the main window ends the process with End, which stops at once without running
    ''' Dispose, Finalize or the closing handlers of any other open form.
    ''' </summary>
    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        End
    End Sub

    ''' <summary>
    ''' Runs once when the main window first loads, before any menu or picture can be clicked, so
    ''' whatever SetDefaults prepares is in place before any child form opens.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Call function to set defaults
        Call SetDefaults()

    End Sub

    ''' <summary>
    ''' Exit also uses End, so it skips this form's FormClosing and FormClosed events and those of
    ''' every open child form; save logic placed in those events would not run from here.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    'DROPDOWN MENU ITEMS: All just display the appropriate form and are all self-explanatory
    Private Sub ProductCategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductCategoriesToolStripMenuItem.Click
        ' frmCategories is the default instance, so repeated clicks reuse the same window, and if
        ' it was closed and disposed, the next reference creates a new one. Show is modeless, so
        ' the main window stays usable. The handlers below follow this pattern.
        frmCategories.Show()
    End Sub
    Private Sub MasterPriceLevelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterPriceLevelsToolStripMenuItem.Click
        frmPriceCategories.Show()
    End Sub
    Private Sub MaintainLineCodesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaintainLineCodesToolStripMenuItem.Click
        frmLineCodes.Show()
    End Sub
    Private Sub MaintainInventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaintainInventoryToolStripMenuItem.Click
        frmInventory.Show()
    End Sub
    Private Sub AdjustMinimumQuantitiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdjustMinimumQuantitiesToolStripMenuItem.Click
        frmAdjustMins.Show()
    End Sub

    Private Sub ChangePartNumberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePartNumberToolStripMenuItem.Click
        frmChangePartNumber.Show()
    End Sub

    Private Sub StockLookupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockLookupToolStripMenuItem.Click
        frmStockLookup.Show()
    End Sub

    Private Sub MaintainCustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaintainCustomersToolStripMenuItem.Click
        frmCustomers.Show()
    End Sub
    Private Sub SalesAndReturnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesAndReturnsToolStripMenuItem.Click
        frmSales.Show()
    End Sub
    Private Sub ReceiveAccountPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveAccountPaymentToolStripMenuItem.Click
        frmReceivedOnAccount.Show()
    End Sub
    Private Sub PrintAccountStatementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAccountStatementsToolStripMenuItem.Click
        frmPrintStatements.Show()
    End Sub
    Private Sub MaintainVendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaintainVendorsToolStripMenuItem.Click
        frmVendors.Show()
    End Sub

    Private Sub GeneratePurchaseOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneratePurchaseOrdersToolStripMenuItem.Click
        frmGeneratePO.Show()
    End Sub

    Private Sub EditPurchaseOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPurchaseOrdersToolStripMenuItem.Click
        ' bNewPO tells the shared purchase order form whether to start a new order; False opens it
        ' to edit an existing one. It is assigned before Show, and the edit picture handler sets
        ' the same value.
        frmEditPO.bNewPO = False
        frmEditPO.Show()
    End Sub
    Private Sub ReceivePurchaseOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceivePurchaseOrdersToolStripMenuItem.Click
        frmReceivePO.Show()
    End Sub
    Private Sub PrintReOrderReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReOrderReportToolStripMenuItem.Click
        frmPrintReOrder.Show()
    End Sub
    Private Sub CloseCashDrawerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseCashDrawerToolStripMenuItem.Click
        frmCloseCash.Show()
    End Sub
    Private Sub LostSalesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LostSalesReportToolStripMenuItem.Click
        ' frmPrintPeriodSelect serves more than one report, and this string picks which one. It
        ' must match, character for character, the text that form checks, and it is set before
        ' Show.
        frmPrintPeriodSelect.ReportName = "Lost Sales"
        frmPrintPeriodSelect.Show()
    End Sub
    Private Sub CreatePurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePurchaseOrderToolStripMenuItem.Click
        ' True selects create mode on the same form that editing uses; the create picture handler
        ' does the same, so both entry points behave identically.
        frmEditPO.bNewPO = True
        frmEditPO.Show()
    End Sub
    Private Sub ReprintInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReprintInvoicesToolStripMenuItem.Click
        frmReprintInvoice.Show()
    End Sub
    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        frmPreferences.Show()
    End Sub

    Private Sub ReturnedCoreInventoryReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnedCoreInventoryReportToolStripMenuItem.Click
        frmCoreReport.Show()
    End Sub

    Private Sub SalesByInventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByInventoryToolStripMenuItem.Click
        ' Sales reports open their option or selection forms first rather than printing directly.
        ' No values are set here, so those forms gather their own choices.
        frmInventorySalesReportOptions.Show()
    End Sub
    Private Sub SalesByCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByCustomerToolStripMenuItem.Click
        frmCustomerSalesSelect.Show()
    End Sub
    Private Sub InventoryMasterListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryMasterListingToolStripMenuItem.Click
        frmInventoryMaster.Show()
    End Sub
    Private Sub MinimumsAndToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimumsAndToolStripMenuItem.Click
        frmMinimumReport.Show()
    End Sub
    'END DROPDOWN MENU ITEMS

    'ICON CLICKS: All just display the appropriate form and are all self-explanatory
    Private Sub picReceivePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picReceivePO.Click
        ' The picture handlers duplicate menu handlers above with the same forms and flags; a
        ' change to one entry point should be copied to its twin.
        frmReceivePO.Show()
    End Sub
    Private Sub picEditPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEditPO.Click
        ' Same edit-mode flag as the menu path, assigned before Show.
        frmEditPO.bNewPO = False
        frmEditPO.Show()
    End Sub
    Private Sub picCreatePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCreatePO.Click
        ' Same create-mode flag as the menu path, assigned before Show.
        frmEditPO.bNewPO = True
        frmEditPO.Show()
    End Sub
    Private Sub picLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLookup.Click
        frmStockLookup.Show()
    End Sub
    Private Sub picInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picInventory.Click
        frmInventory.Show()
    End Sub
    Private Sub picLineCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLineCodes.Click
        frmLineCodes.Show()
    End Sub
    Private Sub picPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPayments.Click
        frmReceivedOnAccount.Show()
    End Sub
    Private Sub picSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSales.Click
        frmSales.Show()
    End Sub
    Private Sub picCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCustomers.Click
        frmCustomers.Show()
    End Sub
    'END ICON CLICKS

    Private Sub CustomerAgingReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerAgingReportToolStripMenuItem.Click
        frmCustomerAging.Show()
    End Sub
    Private Sub DefectivePartsInventoryListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefectivePartsInventoryListingToolStripMenuItem.Click
        frmDefectivePartReport.Show()
    End Sub

    Private Sub InventoryAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryAdjustmentToolStripMenuItem.Click
        frmAdjustment.Show()
    End Sub

    Private Sub CreateDepositsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateDepositsToolStripMenuItem.Click
        frmDeposits.Show()
    End Sub

    Private Sub PrintDepositReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDepositReportToolStripMenuItem1.Click
        frmDepositSelect.Show()
    End Sub

    Private Sub PrepareCoreReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrepareCoreReturnToolStripMenuItem.Click
        frmCoreReturn.Show()
    End Sub
    Private Sub PrepareDefectivePartReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrepareDefectivePartReturnToolStripMenuItem.Click
        frmDefectiveReturn.Show()
    End Sub

    Private Sub CustomerAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerAdjustmentToolStripMenuItem.Click
        frmCustomerAdjustment.Show()
    End Sub

    Private Sub ImportFromExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromExcelToolStripMenuItem.Click
        ' Import and export are separate forms, and no state is passed to either.
        frmImport.Show()
    End Sub

    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        frmExport.Show()
    End Sub

    Private Sub SetRetailPriceByLineCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetRetailPriceByLineCodeToolStripMenuItem.Click
        frmSetPricebyLineCode.Show()
    End Sub

    Private Sub ActivateSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateSoftwareToolStripMenuItem.Click
        frmRegistration.Show()
    End Sub

    Private Sub SetNetworkDatabaseLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetNetworkDatabaseLocationToolStripMenuItem.Click
        ' IsLAN is a program-wide flag that is not set here. The network settings form opens only
        ' when it is True; otherwise the shared message dialog explains why.
        If IsLAN = True Then
            frmNetSetting.Show()
        Else
            ' MessageText and MessageType are set before ShowDialog, and "OK" is passed as text
            ' for dgMessage to interpret. ShowDialog is modal and blocks until the user dismisses
            ' it, unlike the other handlers.
            dgMessage.MessageText = "Network Settings are Only Available in the LAN version of BRALENO!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
        End If
    End Sub

    Private Sub UserManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManualToolStripMenuItem.Click
        frmManual.Show()
    End Sub


    Private Sub CustomerPurchaseHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerPurchaseHistoryToolStripMenuItem.Click
        ' frmDateSelect is shared by the customer and vendor history reports. ReportType, assigned
        ' before Show, tells it which report to produce, so the string must match what that form
        ' checks.
        frmDateSelect.ReportType = "CustomerSalesHistory"
        frmDateSelect.Show()
    End Sub

    Private Sub VendorPurchaseHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorPurchaseHistoryToolStripMenuItem.Click
        ' Same form for the vendor report. If it is still open from a customer report, this
        ' assignment changes ReportType on that same instance.
        frmDateSelect.ReportType = "VendorPurchaseHistory"
        frmDateSelect.Show()
    End Sub

    Private Sub ClosePeriodToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePeriodToolStripMenuItem1.Click
        ' Period close is reached only through this menu item; no picture handler opens it.
        frmMonthEnd.Show()
    End Sub

    Private Sub QuickStartGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickStartGuideToolStripMenuItem.Click
        frmQuickStart.Show()
    End Sub
End Class
