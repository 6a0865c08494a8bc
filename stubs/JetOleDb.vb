' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0). Mono's System.Data.OleDb classes
' are empty shells that throw and there is no Jet engine here, so these classes hand the work to
' SQLite through Mono.Data.Sqlite. The "Data Source" of the Jet connection string names the SQLite
' file (backslashes become "/"). The Jet SQL the program sends is rewritten on the way:
'   #date# literals -> 'yyyy-MM-dd HH:mm:ss'; a quoted literal that is a whole date (the culture's
'   short date or general form, or ISO) -> 'yyyy-MM-dd HH:mm:ss'; ? and @name markers -> ?, bound by
'   position in the order the parameters were added, as Jet does.
' Date parameter values are bound as the same ISO text. Values are read back as the column's
' declared type (see JetSql.DeclaredType), expression columns as SQLite stored them.
' Readers are read to the end at once, so no SQLite lock outlives ExecuteReader. A transaction is
' SQLite's; while it runs, every command on its connection must name it.
Option Strict On

Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private ReadOnly mSqlite As New SqliteConnection()
        Private mConnectionString As String = ""
        Private mDataSource As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return mSqlite
            End Get
        End Property

        Public Overrides Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = If(value, "")
                mDataSource = ""
                For Each part As String In mConnectionString.Split(";"c)
                    Dim pos As Integer = part.IndexOf("="c)
                    If pos > 0 AndAlso String.Equals(part.Substring(0, pos).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        mDataSource = part.Substring(pos + 1).Trim().Trim(""""c).Replace("\"c, "/"c)
                    End If
                Next
                ' A missing file is an error, as with Jet, instead of a new empty database.
                mSqlite.ConnectionString = "Data Source=" & mDataSource & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return mDataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return mSqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return mSqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            mSqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Transaction = Nothing
            mSqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ' The transaction that every command on this connection must name until it ends, as the
        ' OLE DB provider requires.
        Friend Property Transaction As OleDbTransaction

        ''' <summary>
        ''' isolationLevel is ignored and SQLite's own transaction is begun, while the real class
        ''' asks the provider for the level given.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Transaction = New OleDbTransaction(Me)
            Return Transaction
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly mParameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Overrides Property DesignTimeVisible As Boolean = True
        Protected Overrides Property DbTransaction As DbTransaction
        Public Shadows Property Connection As OleDbConnection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        ''' <summary>
        ''' Empty, so a running command is not stopped, unlike the real Cancel.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty, so nothing is prepared or checked, while the real Prepare needs an open
        ''' connection and prepares the command on it.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = BuildCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                If reader.FieldCount > 0 AndAlso reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return DirectCast(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        ''' <summary>
        ''' behavior is ignored, so CloseConnection, SingleRow or SchemaOnly change nothing; with
        ''' the real class, CloseConnection closes the connection when the reader is closed.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Using command As SqliteCommand = BuildCommand()
                Using source As SqliteDataReader = command.ExecuteReader()
                    Return New OleDbDataReader(source)
                End Using
            End Using
        End Function

        ' The Jet SQL rewritten for SQLite, with one value for each marker, taken by position.
        Private Function BuildCommand() As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The Connection property has not been initialized.")
            If Connection.Transaction IsNot Nothing AndAlso Transaction IsNot Connection.Transaction Then
                Throw New InvalidOperationException("The command must have the transaction that its connection is in.")
            End If
            Dim markers As Integer
            ' CommandType is not read, so StoredProcedure or TableDirect text runs as plain SQL,
            ' unlike the real class.
            Dim command As New SqliteCommand(JetSql.Rewrite(If(CommandText, ""), markers), Connection.Sqlite)
            command.CommandTimeout = CommandTimeout
            For i As Integer = 0 To Math.Min(markers, mParameters.Count) - 1
                ' Only Value of each parameter is bound; OleDbType, Size and Direction play no
                ' part and output parameters get nothing back, while the real class binds by
                ' OleDbType.
                command.Parameters.Add(New SqliteParameter() With {.Value = JetSql.ToStored(mParameters(i).Value)})
            Next
            Return command
        End Function
    End Class

    ' A transaction of the SQLite connection, which the connection's commands run in.
    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly mConnection As OleDbConnection
        Private ReadOnly mSqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection)
            mConnection = connection
            mSqlite = connection.Sqlite.BeginTransaction()
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        Public Overrides Sub Commit()
            mSqlite.Commit()
            mConnection.Transaction = Nothing
        End Sub

        Public Overrides Sub Rollback()
            mSqlite.Rollback()
            mConnection.Transaction = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly mNames As String()
        Private ReadOnly mDeclared As String()
        Private ReadOnly mTypes As Type()
        Private ReadOnly mRows As New List(Of Object())
        Private mRow As Integer = -1
        Private mClosed As Boolean

        Friend Sub New(ByVal source As SqliteDataReader)
            Dim count As Integer = source.FieldCount
            ReDim mNames(count - 1)
            ReDim mDeclared(count - 1)
            ReDim mTypes(count - 1)
            For i As Integer = 0 To count - 1
                mNames(i) = source.GetName(i)
                mDeclared(i) = If(source.GetDataTypeName(i), "")
                mTypes(i) = JetSql.DeclaredType(mDeclared(i))
            Next
            Do While source.Read()
                Dim row(count - 1) As Object
                For i As Integer = 0 To count - 1
                    row(i) = ReadValue(source, i)
                Next
                mRows.Add(row)
            Loop
            ' A column with no declared type (an expression) takes the type of its values; a mix of
            ' integers and reals is Double.
            For i As Integer = 0 To count - 1
                If mTypes(i) Is Nothing Then
                    For Each row As Object() In mRows
                        If Not TypeOf row(i) Is DBNull Then
                            ' The real class gives each column one type for all its values. Here
                            ' values 1, 2.5, 3 make the type Long, then Double at 2.5, and the
                            ' later 3 keeps Double, yet the values stay as read, so 1 and 3 remain
                            ' Long.
                            If mTypes(i) Is Nothing OrElse TypeOf row(i) Is Double Then mTypes(i) = row(i).GetType()
                        End If
                    Next
                    If mTypes(i) Is Nothing Then mTypes(i) = GetType(Object)
                End If
            Next
            RecordsAffected = source.RecordsAffected
        End Sub

        Private Function ReadValue(ByVal source As SqliteDataReader, ByVal i As Integer) As Object
            If source.IsDBNull(i) Then Return DBNull.Value
            Dim wanted As Type = mTypes(i)
            Dim value As Object
            Try
                value = source.GetValue(i)
            Catch ex As FormatException When wanted Is GetType(Date)
                ' A date stored as text in the culture's form rather than in ISO form.
                Return Date.Parse(source.GetString(i), CultureInfo.CurrentCulture)
            End Try
            If wanted Is Nothing OrElse wanted Is value.GetType() Then Return value
            Return Convert.ChangeType(value, wanted, CultureInfo.InvariantCulture)
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mRows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mNames.Length
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer

        Public Overrides Function Read() As Boolean
            If mClosed Then Throw New InvalidOperationException("The reader is closed.")
            If mRow < mRows.Count Then mRow += 1
            Return mRow < mRows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            mRow = mRows.Count
            Return False
        End Function

        Public Overrides Sub Close()
            mClosed = True
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If mClosed OrElse mRow < 0 OrElse mRow >= mRows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return mRows(mRow)(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i As Integer = 0 To mNames.Length - 1
                If String.Equals(mNames(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return mNames(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return mTypes(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return If(mDeclared(ordinal) <> "", mDeclared(ordinal), mTypes(ordinal).Name)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' Each typed getter converts whatever value is there, so GetInt32 on a Double column
            ' rounds (2.5 gives 2, 3.5 gives 4) and GetString on a Date gives culture text; the
            ' real class throws InvalidCastException unless the column is of that type.
            Return Convert.ToBoolean(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return DirectCast(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.CurrentCulture)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            ' Always throws, while the real class copies bytes of the column into buffer.
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            ' Only four columns, with AllowDBNull always True; the real schema table has more,
            ' such as ColumnSize and IsKey, and reads nullability from the database.
            Dim schema As New DataTable("SchemaTable")
            schema.Columns.Add("ColumnName", GetType(String))
            schema.Columns.Add("ColumnOrdinal", GetType(Integer))
            schema.Columns.Add("DataType", GetType(Type))
            schema.Columns.Add("AllowDBNull", GetType(Boolean))
            For i As Integer = 0 To mNames.Length - 1
                schema.Rows.Add(mNames(i), i, mTypes(i), True)
            Next
            Return schema
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand() With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            SourceColumn = srcColumn
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Value As Object
        ''' <summary>
        ''' The type is not inferred from Value, so AddWithValue with an Integer still reports
        ''' VarWChar and String; the real class takes the type from the value unless it is set, and
        ''' keeps OleDbType and DbType in step.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property DbType As DbType = DbType.String

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mItems As New List(Of OleDbParameter)

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
            Set(ByVal value As OleDbParameter)
                mItems(index) = value
            End Set
        End Property

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            mItems.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            mItems.Add(DirectCast(value, OleDbParameter))
            Return mItems.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            mItems.Clear()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mItems
            End Get
        End Property

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(mItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mItems.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mItems.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mItems.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mItems.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mItems.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            mItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            mItems.RemoveAt(RequireIndex(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mItems(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return mItems(RequireIndex(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mItems(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            mItems(RequireIndex(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Private Function RequireIndex(ByVal parameterName As String) As Integer
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then Throw New IndexOutOfRangeException(parameterName)
            Return index
        End Function
    End Class

    ' The Jet-to-SQLite translation shared by the classes above.
    Friend NotInheritable Class JetSql

        Private Const IsoFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private Shared ReadOnly IsoForms As String() = {"yyyy-MM-dd", IsoFormat}

        ' Jet SQL -> SQLite SQL; markers counts the ? placeholders of the result.
        Public Shared Function Rewrite(ByVal sql As String, ByRef markers As Integer) As String
            Dim result As New StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            markers = 0
            Do While i < sql.Length
                Dim ch As Char = sql(i)
                Dim j As Integer
                Select Case ch
                    Case "'"c
                        ' A string literal; '' inside it is one quote.
                        j = i + 1
                        Do While j < sql.Length
                            If sql(j) = "'"c Then
                                If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                    j += 1
                                Else
                                    Exit Do
                                End If
                            End If
                            j += 1
                        Loop
                        Dim literal As String = sql.Substring(i, Math.Min(j + 1, sql.Length) - i)
                        Dim whole As Date
                        ' A quoted literal that reads as a date is rewritten even when it is
                        ' compared to a text column, so '3/4/2020' there becomes ISO text, while
                        ' Jet keeps every string literal as written.
                        If j < sql.Length AndAlso IsWholeDate(literal.Substring(1, literal.Length - 2), whole) Then
                            result.Append(IsoLiteral(whole))
                        Else
                            result.Append(literal)
                        End If
                        i = j + 1
                    Case "#"c
                        j = sql.IndexOf("#"c, i + 1)
                        If j < 0 Then j = sql.Length
                        result.Append(IsoLiteral(Date.Parse(sql.Substring(i + 1, j - i - 1), CultureInfo.InvariantCulture)))
                        i = j + 1
                    Case "?"c, "@"c
                        j = i + 1
                        If ch = "@"c Then
                            Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                                j += 1
                            Loop
                        End If
                        result.Append("?"c)
                        markers += 1
                        i = j
                    Case Else
                        result.Append(ch)
                        i += 1
                End Select
            Loop
            Return result.ToString()
        End Function

        ' True for text that is a whole date: the culture's short date or general date-and-time
        ' form (how VB turns a Date into a String), or ISO.
        Private Shared Function IsWholeDate(ByVal text As String, ByRef value As Date) As Boolean
            Dim culture As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim forms As New List(Of String)(culture.GetAllDateTimePatterns("d"c))
            forms.AddRange(culture.GetAllDateTimePatterns("G"c))
            Return Date.TryParseExact(text, forms.ToArray(), culture, DateTimeStyles.None, value) OrElse
                Date.TryParseExact(text, IsoForms, CultureInfo.InvariantCulture, DateTimeStyles.None, value)
        End Function

        Private Shared Function IsoLiteral(ByVal value As Date) As String
            Return "'" & value.ToString(IsoFormat, CultureInfo.InvariantCulture) & "'"
        End Function

        ' A parameter value as it is stored: dates as ISO text, money as Double.
        Public Shared Function ToStored(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(IsoFormat, CultureInfo.InvariantCulture)
            ' A Decimal is bound as Double, so digits a Double cannot hold are rounded, while Jet
            ' keeps Currency's four decimal places exactly.
            If TypeOf value Is Decimal Then Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
            Return value
        End Function

        ' The .NET type for a declared column type of the schema; Nothing for an expression column.
        Public Shared Function DeclaredType(ByVal declared As String) As Type
            Select Case declared.ToUpperInvariant()
                Case "INTEGER" : Return GetType(Integer)
                Case "DOUBLE" : Return GetType(Double)
                Case "CURRENCY" : Return GetType(Decimal)
                Case "DATETIME" : Return GetType(Date)
                Case "TEXT" : Return GetType(String)
                Case Else : Return Nothing
            End Select
        End Function
    End Class

End Namespace
