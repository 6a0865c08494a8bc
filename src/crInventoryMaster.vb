' Inventory master listing (master_inventory), shown by frmInventoryMaster.
Public Class crInventoryMaster
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
