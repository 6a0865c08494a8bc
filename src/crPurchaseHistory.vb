' Vendor purchase history (vendor_purchase_history), shown by frmVendorHistory.
Public Class crPurchaseHistory
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
