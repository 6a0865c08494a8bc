''' <summary>
''' Recalculates the stored minimum quantity of inventory parts from their sales history in the
''' periods the user checks, and fills a report table with the results. Loading the form fills the
''' period and line code grids from the parts database; the adjust button then runs AdjustMins.
''' AdjustMins needs at least one checked period, clears the report table and walks the non-service
''' parts of each checked line code. For each part it averages sales, rounds up to the product
''' multiple, raises the result to the absolute minimum, then updates the part and adds a report
''' row. Finally it shows the report form and closes itself.
''' </summary>
Public Class frmAdjustMins

    Private Sub frmAdjustMins_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both adapters must point at strPartsConn before filling, so the grids list the periods
        ' and line codes of the same database that AdjustMins reads and updates.
        PeriodsTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        PeriodsTableAdapter.FillClosed(DsLists.periods)
        Line_codesTableAdapter.Fill(DsLists.line_codes)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjust.Click
        AdjustMins()
    End Sub


    Private Sub AdjustMins()

        'set up local variables
        Dim iLine As Integer
        Dim iQty As Integer
        Dim iTotal As Integer
        Dim iAverage As Integer
        Dim sPeriods As String = ""
        Dim iDivisor As Integer = 0
        Dim iMult As Integer
        Dim sLine As String = ""
        Dim sPart As String = ""
        Dim sDesc As String = ""
        Dim iOrigMultiple As Integer = 0
        Dim iOldMin As Integer = 0
        Dim iAbs As Integer = 0
        Dim iInc As Integer = 0
        Dim iTax As Integer

        'build the period string for the lookups
        gridPeriods.EndEdit()
        For iLine = 0 To gridPeriods.Rows.Count - 1
            ' Column 2 of each grid row is the selection checkbox and column 0 the key. Period
            ' keys are joined without quotes and go straight into the SQL IN list, so checking
            ' periods 3 and 4 gives "3,4,".
            If gridPeriods.Rows(iLine).Cells(2).Value Then
                sPeriods = sPeriods & gridPeriods.Rows(iLine).Cells(0).Value & ","
            End If
        Next
        If sPeriods = "" Then
            dgMessage.MessageText = "Please Select at Least One Period!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        ' This drops the trailing comma, turning "3,4," into "3,4". It cannot fail here because
        ' the empty case has already returned.
        sPeriods = sPeriods.Substring(0, sPeriods.Length - 1)

        ' Three connections are open at once because the inventory reader and the sales history
        ' reader stay open while updates and inserts run. Each open reader keeps its own
        ' connection busy.
        connPart.Open()
        connHistory.Open()
        connUpdate.Open()

        'clear the report table
        gridLineCodes.EndEdit()
        ' The report table is emptied on every run, before any line code is checked, so it holds
        ' only this run's rows even if nothing ends up being adjusted.
        sSQL = "DELETE FROM minimum_adjust_report"
        cmdUpdate.CommandText = sSQL
        cmdUpdate.CommandType = CommandType.Text
        cmdUpdate.Connection = connUpdate
        cmdUpdate.ExecuteNonQuery()

        'loop the line codes and parts and adjust the minimums
        For iLine = 0 To gridLineCodes.Rows.Count - 1
            If gridLineCodes.Rows(iLine).Cells(2).Value Then

                'pick up the line code
                sLine = gridLineCodes.Rows(iLine).Cells(0).Value

                ' Only parts whose service_part is 0 are read. The line code is passed through
                ' BlessSQL before it is placed inside quotes.
                sSQL = "SELECT * FROM inventory WHERE line_code = '" & BlessSQL(sLine) & "'AND service_part = 0"
                cmd.CommandText = sSQL
                cmd.CommandType = CommandType.Text
                cmd.Connection = connPart
                reader = cmd.ExecuteReader
                If reader.HasRows Then
                    Do While reader.Read

                        'set up the counters and accumulators
                        iInc = 0
                        ' The period count and the sales total are reset for each part. The
                        ' history query below adds to them row by row.
                        iTotal = 0

                        'save some essentials
                        sPart = CStr(reader("part_number"))
                        sDesc = CStr(reader("description"))
                        If CBool(reader("taxable")) Then
                            iTax = 1
                        Else
                            iTax = 0
                        End If

                        'get the current minimum
                        iOldMin = CInt(reader("minimum_quantity"))

                        'get the absolute minimum
                        iAbs = CInt(reader("absolute_minimum"))

                        'get the product mutiple, set to 1 if less than one
                        iMult = CInt(reader("product_multiple"))
                        If iMult < 1 Then
                            iMult = 1
                        End If
                        ' The unrounded multiple is kept because iMult is increased in the
                        ' rounding loop, while the report needs the original value.
                        iOrigMultiple = iMult

                        'select total sales for the part during the passed periods
                        sSQL = "SELECT sales AS total_sales FROM sales_history"
                        sSQL = sSQL & " WHERE part_number = '" & BlessSQL(sPart) & "'"
                        sSQL = sSQL & " AND line_code = '" & BlessSQL(sLine) & "'"
                        sSQL = sSQL & " AND period IN(" & sPeriods & ")"
                        cmdHistory.CommandText = sSQL
                        cmdHistory.CommandType = CommandType.Text
                        cmdHistory.Connection = connHistory
                        readerHistory = cmdHistory.ExecuteReader
                        If readerHistory.HasRows Then
                            Do While readerHistory.Read

                                'accumulate total sales
                                iTotal = iTotal + readerHistory("total_sales")

                                'increment the divisor
                                'test for a zero if checkbox for ignore zeroes is checked
                                If readerHistory("total_sales") = 0 Then
                                    If Not chkIgnore.Checked Then
                                        iInc = iInc + 1
                                    End If
                                Else
                                    iInc = iInc + 1
                                End If

                            Loop

                            'calculate the average sales for the part
                            If iInc = 0 Then
                                iAverage = 0
                            Else
                                ' The division gives a Double, and CInt rounds it half to even, so
                                ' 4.5 becomes 4 and 5.5 becomes 6. The zero test above prevents
                                ' dividing by zero when every period was skipped.
                                iAverage = CInt(iTotal / iInc)
                            End If

                            'if the average is less than the mutiple or zero then just use a mutiple
                            'if the average is greater than the mutiple, round to the next mutiple
                            If iAverage < iMult Then
                                iQty = iMult
                            Else
                                ' iDivisor holds the step size while iMult climbs in multiples
                                ' until it reaches the average. With a multiple of 4, an average
                                ' of 9 goes 4, 8, 12 and gives 12; an average of 8 gives 8; an
                                ' average of 3 takes the branch above and gives 4.
                                iDivisor = iMult
                                Do Until iMult >= iAverage
                                    iMult = iMult + iDivisor
                                Loop
                                iQty = iMult
                            End If

                            'if the average is less than the absolute minimum, set
                            'the min to the absolute minimum
                            If iQty < iAbs Then
                                ' The absolute minimum is applied after rounding, so the result
                                ' may not be a multiple. With a multiple of 4 and an absolute
                                ' minimum of 10, a rounded quantity of 4 becomes 10.
                                iQty = iAbs
                            End If

                            'update the current minimum if not ignoring the part
                            If iTax = 0 Then
                                sSQL = "UPDATE inventory SET minimum_quantity = " & iQty
                                sSQL = sSQL & " WHERE line_code = '" & BlessSQL(sLine) & "'"
                                sSQL = sSQL & " AND part_number = '" & BlessSQL(sPart) & "'"
                                cmdUpdate.CommandText = sSQL
                                cmdUpdate.CommandType = CommandType.Text
                                cmdUpdate.Connection = connUpdate
                                cmdUpdate.ExecuteNonQuery()


                                'update the report if not printing only adjusted
                                'otherwise only do this if the pars changed
                                If chkPrintAll.Checked Then
                                    If iOldMin <> iQty Then
                                        'update the report                                
                                        sSQL = "INSERT INTO minimum_adjust_report ("
                                        sSQL &= "line_code, "
                                        sSQL &= "part_number, "
                                        sSQL &= "description, "
                                        sSQL &= "multiple, "
                                        sSQL &= "absolute_minimum, "
                                        sSQL &= "exisitng_minimum, "
                                        sSQL &= "new_minimum "
                                        sSQL &= ") VALUES ("
                                        sSQL = sSQL & "'" & BlessSQL(sLine) & "',"
                                        sSQL = sSQL & "'" & BlessSQL(sPart) & "',"
                                        sSQL = sSQL & "'" & BlessSQL(sDesc) & "',"
                                        sSQL = sSQL & iOrigMultiple.ToString & ","
                                        sSQL = sSQL & iAbs.ToString & ","
                                        sSQL = sSQL & iOldMin.ToString & ","
                                        sSQL = sSQL & iQty.ToString & ")"
                                        cmdUpdate.CommandText = sSQL
                                        cmdUpdate.CommandType = CommandType.Text
                                        cmdUpdate.Connection = connUpdate
                                        cmdUpdate.ExecuteNonQuery()
                                    End If

                                Else
                                    'update the report table
                                    sSQL = "INSERT INTO minimum_adjust_report ("
                                    sSQL &= "line_code, "
                                    sSQL &= "part_number, "
                                    sSQL &= "description, "
                                    sSQL &= "multiple, "
                                    sSQL &= "absolute_minimum, "
                                    sSQL &= "exisitng_minimum, "
                                    sSQL &= "new_minimum "
                                    sSQL &= ") VALUES ("
                                    sSQL = sSQL & "'" & BlessSQL(sLine) & "',"
                                    sSQL = sSQL & "'" & BlessSQL(sPart) & "',"
                                    sSQL = sSQL & "'" & BlessSQL(sDesc) & "',"
                                    sSQL = sSQL & iOrigMultiple.ToString & ","
                                    sSQL = sSQL & iAbs.ToString & ","
                                    sSQL = sSQL & iOldMin.ToString & ","
                                    sSQL = sSQL & iQty.ToString & ")"
                                    cmdUpdate.CommandText = sSQL
                                    cmdUpdate.CommandType = CommandType.Text
                                    cmdUpdate.Connection = connUpdate
                                    cmdUpdate.ExecuteNonQuery()
                                End If


                            End If

                        End If
                        ' The history reader is closed after each part, whether or not it had
                        ' rows, because connHistory cannot run the next part's ExecuteReader while
                        ' it is still open.
                        readerHistory.Close()
                    Loop
                End If
                ' Closing the inventory reader frees connPart for the next checked line code's
                ' query.
                reader.Close()
            End If
        Next

        ' The connections are closed only after every checked line code has been processed, which
        ' the three-way split above depends on.
        connPart.Close()
        connHistory.Close()
        connUpdate.Close()

        'show the report
        frmPrintAutoAdjust.Show()

        'close the form
        Close()

    End Sub

    ''' <summary>
    ''' Despite the button's name, each row's checkbox is inverted: checked rows become 0 and
    ''' unchecked rows become 1, so pressing it on a grid with nothing checked selects every line
    ''' code.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        Dim iLine As Integer

        For iLine = 0 To gridLineCodes.Rows.Count - 1
            If gridLineCodes.Rows(iLine).Cells(2).Value Then
                gridLineCodes.Rows(iLine).Cells(2).Value = 0
            Else
                gridLineCodes.Rows(iLine).Cells(2).Value = 1
            End If
        Next
    End Sub
End Class
