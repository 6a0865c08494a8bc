Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Each test gets its own database made from src/braleno.sql in a temp folder, and the program's
''' connection strings and shared connections point at it. The modal dgMessage is answered by a
''' timer, and the messages it showed are kept in Messages.
''' </summary>
Public Module TestDb
    Public DbFile As String
    Public Messages As New List(Of String)
    Public Answer As Integer = 1
    Private WithEvents tmrDialogs As Timer

    Public Function NewDatabase() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "braleno-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        DbFile = Path.Combine(folder, "braleno.srs")
        Using c As New SqliteConnection("Data Source=" & DbFile)
            c.Open()
            Using k As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "braleno.sql")), c)
                k.ExecuteNonQuery()
            End Using
        End Using
        For Each conn In {connPart, connInsert, connUpdate, connHistory}
            If conn.State = ConnectionState.Open Then conn.Close()
        Next
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DbFile
        strPartsConn = strConn
        For Each conn In {connPart, connInsert, connUpdate, connHistory}
            conn.ConnectionString = strConn
        Next
        Messages.Clear()
        Answer = 1
        If tmrDialogs Is Nothing Then
            tmrDialogs = New Timer With {.Interval = 50}
        End If
        tmrDialogs.Start()
        Return DbFile
    End Function

    ''' <summary>Runs SQL straight on the test database, outside the program.</summary>
    Public Sub Exec(ByVal sql As String, ParamArray values() As Object)
        Using c As New SqliteConnection("Data Source=" & DbFile)
            c.Open()
            Using k As New SqliteCommand(sql, c)
                For Each v In values
                    k.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using c As New SqliteConnection("Data Source=" & DbFile)
            c.Open()
            Using k As New SqliteCommand(sql, c)
                For Each v In values
                    k.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                Return k.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs action under the named culture, such as en-GB, which puts the day before the month.</summary>
    Public Sub InCulture(ByVal name As String, ByVal action As Action)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    Private Sub tmrDialogs_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDialogs.Tick
        For Each f As Form In Application.OpenForms
            Dim dlg = TryCast(f, dgMessage)
            If dlg IsNot Nothing AndAlso dlg.Visible Then
                Messages.Add(dlg.MessageText)
                If Answer <> 1 Then
                    dlg.btnNo.PerformClick()
                ElseIf dlg.btnOK.Visible Then
                    dlg.btnOK.PerformClick()
                Else
                    dlg.btnYes.PerformClick()
                End If
                Exit For
            End If
        Next
    End Sub
End Module
