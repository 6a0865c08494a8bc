Module modDemo
    ''' <summary>
    ''' connPart must be closed on entry, since it is opened here and closed before returning.
    ''' Returns 0, 1 or 2.
    ''' </summary>
    Public Function CheckDemo() As Integer
        connPart.Open()
        Dim Result As Integer = 0
        Dim iRecords As Integer
        '**********************************
        'this section gets the IF_records count
        '**********************************
        sSQL = "SELECT count(id) as total_count FROM inventory"

        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart  'connect the command object to the connection
        reader = cmd.ExecuteReader() 'create the reader
        '**********************************
        'read the record
        '**********************************
        If reader.HasRows = True Then
            reader.Read()
            iRecords = reader.Item("total_count")   'save the column value
        End If
        '**********************************
        ' Close reader
        reader.Close()
        If iRecords > 100 Then
            Result = 1
        End If
        '**********************************
        'this section gets the line_codes count
        '**********************************
        sSQL = "SELECT count(id) as total_count FROM line_codes"

        ' The first reader is closed above, so the same command and connection can run this query.
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart  'connect the command object to the connection
        reader = cmd.ExecuteReader() 'create the reader
        '**********************************
        'read the record
        '**********************************
        If reader.HasRows = True Then
            reader.Read()
            ' This overwrites the inventory count in iRecords, which was already tested above.
            iRecords = reader.Item("total_count")   'save the column value
        End If
        '**********************************
        ' Close reader
        reader.Close()
        ' Tested after the inventory limit, so when both limits are exceeded the result is 2.
        If iRecords > 10 Then
            Result = 2
        End If


        connPart.Close()
        Return Result
    End Function
End Module
