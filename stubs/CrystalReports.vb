' Stand-in for Crystal Reports. The real report renderer can't be had here, so this is a plain
' replacement: it defines only the CrystalDecisions types and members that the project uses. A
' report keeps the formula field texts and the data set it is given, and the viewer shows them
' as they are: the report's name, every formula field as "name = text", and each table of the
' data set with a caption and a read-only grid of its rows. A printer is a device, so
' PrintToPrinter is its stand-in: it opens one viewer window a copy, each showing the report as it
' is at that moment.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument

        Private ReadOnly m_definition As New DataDefinition(Me)
        Private m_data As DataSet

        ' Raised whenever a formula field or the data source changes, so a viewer can redraw.
        Friend Event Changed As EventHandler

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return m_definition
            End Get
        End Property

        Friend ReadOnly Property Data() As DataSet
            Get
                Return m_data
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            m_data = dataSet
            OnChanged()
        End Sub

        ' Each copy is a report of the same class holding the formula texts and a copy of the data,
        ' so a later SetDataSource on this report leaves the printed copies as they were. The
        ' stand-in has no pages: collated and the page range change nothing.
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            For copy As Integer = 1 To nCopies
                Dim printed As ReportDocument = DirectCast(Activator.CreateInstance(Me.GetType()), ReportDocument)
                For Each field As FormulaFieldDefinition In m_definition.FormulaFields
                    printed.DataDefinition.FormulaFields(field.Name).Text = field.Text
                Next
                If m_data IsNot Nothing Then printed.SetDataSource(m_data.Copy())
                Dim viewer As New Global.CrystalDecisions.Windows.Forms.CrystalReportViewer()
                viewer.Dock = DockStyle.Fill
                viewer.ReportSource = printed
                Dim window As New Form()
                window.Text = Me.GetType().Name & " - printed copy " & copy
                window.Size = New Size(800, 600)
                window.Controls.Add(viewer)
                window.Show()
            Next
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class DataDefinition

        Private ReadOnly m_formulas As FormulaFieldDefinitions

        Friend Sub New(ByVal report As ReportDocument)
            m_formulas = New FormulaFieldDefinitions(report)
        End Sub

        Public ReadOnly Property FormulaFields() As FormulaFieldDefinitions
            Get
                Return m_formulas
            End Get
        End Property
    End Class

    ' A field is made the first time its name is asked for, in that order.
    Public Class FormulaFieldDefinitions
        Implements IEnumerable(Of FormulaFieldDefinition)

        Private ReadOnly m_report As ReportDocument
        Private ReadOnly m_fields As New List(Of FormulaFieldDefinition)

        Friend Sub New(ByVal report As ReportDocument)
            m_report = report
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                For Each field As FormulaFieldDefinition In m_fields
                    If String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase) Then Return field
                Next
                Dim created As New FormulaFieldDefinition(m_report, name)
                m_fields.Add(created)
                Return created
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of FormulaFieldDefinition) Implements IEnumerable(Of FormulaFieldDefinition).GetEnumerator
            Return m_fields.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_fields.GetEnumerator()
        End Function
    End Class

    Public Class FormulaFieldDefinition

        Private ReadOnly m_report As ReportDocument
        Private ReadOnly m_name As String
        Private m_text As String = ""

        Friend Sub New(ByVal report As ReportDocument, ByVal name As String)
            m_report = report
            m_name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_name
            End Get
        End Property

        Public Property Text() As String
            Get
                Return m_text
            End Get
            Set(ByVal value As String)
                m_text = value
                m_report.OnChanged()
            End Set
        End Property
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private m_source As Object
        Private m_activeViewIndex As Integer
        Private m_displayGroupTree As Boolean = True

        Public Sub New()
            Me.AutoScroll = True
            Me.BackColor = Color.White
        End Sub

        ' Kept for the designer; the stand-in has a single view and no group tree.
        Public Property ActiveViewIndex() As Integer
            Get
                Return m_activeViewIndex
            End Get
            Set(ByVal value As Integer)
                m_activeViewIndex = value
            End Set
        End Property

        Public Property DisplayGroupTree() As Boolean
            Get
                Return m_displayGroupTree
            End Get
            Set(ByVal value As Boolean)
                m_displayGroupTree = value
            End Set
        End Property

        Public Property ReportSource() As Object
            Get
                Return m_source
            End Get
            Set(ByVal value As Object)
                Dim oldReport As CrystalReports.Engine.ReportDocument = TryCast(m_source, CrystalReports.Engine.ReportDocument)
                If oldReport IsNot Nothing Then RemoveHandler oldReport.Changed, AddressOf ReportChanged
                m_source = value
                Dim newReport As CrystalReports.Engine.ReportDocument = TryCast(m_source, CrystalReports.Engine.ReportDocument)
                If newReport IsNot Nothing Then AddHandler newReport.Changed, AddressOf ReportChanged
                ShowReport()
            End Set
        End Property

        Private Sub ReportChanged(ByVal sender As Object, ByVal e As EventArgs)
            ShowReport()
        End Sub

        ' Rebuilds the view from the report's current formula fields and data.
        Private Sub ShowReport()
            Dim report As CrystalReports.Engine.ReportDocument = TryCast(m_source, CrystalReports.Engine.ReportDocument)
            Dim parts As New List(Of Control)

            Me.SuspendLayout()
            While Me.Controls.Count > 0
                Me.Controls(0).Dispose()
            End While

            If report IsNot Nothing Then
                Dim heading As New System.Text.StringBuilder(report.GetType().Name)
                For Each field As CrystalReports.Engine.FormulaFieldDefinition In report.DataDefinition.FormulaFields
                    heading.AppendLine().Append(field.Name).Append(" = ").Append(field.Text)
                Next
                parts.Add(NewLabel(heading.ToString(), True))

                If report.Data IsNot Nothing Then
                    Dim emptyTables As New List(Of String)
                    For Each table As DataTable In report.Data.Tables
                        If table.Rows.Count = 0 Then
                            emptyTables.Add(table.TableName)
                        Else
                            parts.Add(NewLabel(table.TableName & " (" & table.Rows.Count & " rows)", True))
                            parts.Add(NewGrid(table))
                        End If
                    Next
                    If emptyTables.Count > 0 Then
                        parts.Add(NewLabel("No rows: " & String.Join(", ", emptyTables.ToArray()), False))
                    End If
                End If
            End If

            ' Controls docked to the top stack from the last one added, so add them in reverse.
            parts.Reverse()
            Me.Controls.AddRange(parts.ToArray())
            Me.ResumeLayout(True)
            Me.AutoScrollPosition = Point.Empty
        End Sub

        Private Function NewLabel(ByVal text As String, ByVal bold As Boolean) As Label
            Dim caption As New Label()
            caption.AutoSize = True
            caption.Dock = DockStyle.Top
            caption.Padding = New Padding(4)
            If bold Then caption.Font = New Font(Me.Font, FontStyle.Bold)
            caption.Text = text
            Return caption
        End Function

        Private Function NewGrid(ByVal table As DataTable) As DataGridView
            Dim grid As New DataGridView()
            grid.Dock = DockStyle.Top
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersVisible = False
            ' Not focused on opening, so the view starts at the top of the report.
            grid.TabStop = False
            grid.BackgroundColor = Color.White
            grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            grid.DataSource = table
            grid.Height = grid.ColumnHeadersHeight + Math.Min(table.Rows.Count, 20) * grid.RowTemplate.Height _
                + SystemInformation.HorizontalScrollBarHeight + 4
            Return grid
        End Function
    End Class

End Namespace
