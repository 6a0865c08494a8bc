''' <summary>
''' Lets the user pick a start and an end period from closed periods, then opens the matching report
''' window. The caller must set ReportName before Print is pressed. Only "Lost Sales" opens a
''' report; any other name just closes the form.
''' </summary>
Public Class frmPrintPeriodSelect
    Public ReportName As String

    Private Sub frmPrintPeriodSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Periods2TableAdapter.Connection.ConnectionString = strPartsConn
        Me.PeriodsTableAdapter.Connection.ConnectionString = strPartsConn
        ' Both adapters load closed periods only, and each must already point at strPartsConn.
        Me.Periods2TableAdapter.FillClosed(Me.DsLists.periods2)
        Me.PeriodsTableAdapter.FillClosed(Me.DsLists.periods)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Select Case ReportName
            Case "Lost Sales"
                ' With no selection, SelectedValue is Nothing and CInt turns it into period 0.
                frmReportViewbyDate.FromPeriod = CInt(cmbFromPeriod.SelectedValue)
                frmReportViewbyDate.ToPeriod = CInt(cmbToPeriod.SelectedValue)
                ' Both periods are set before Show because the viewer's Load reads them straight
                ' away.
                frmReportViewbyDate.Show()
        End Select
        Me.Close()
    End Sub
End Class
