<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenOrder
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
        Me.components = New System.ComponentModel.Container()
        Me.gridOrders = New System.Windows.Forms.DataGridView()
        Me.order_number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.order_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.po_number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderheaderlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOrders = New BRALENO.dsOrders()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.gridOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderheaderlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridOrders
        '
        Me.gridOrders.AllowUserToAddRows = False
        Me.gridOrders.AllowUserToDeleteRows = False
        Me.gridOrders.AutoGenerateColumns = False
        Me.gridOrders.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridOrders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridOrders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.order_number, Me.name_column, Me.order_date, Me.po_number})
        Me.gridOrders.DataSource = Me.OrderheaderlistBindingSource
        Me.gridOrders.Location = New System.Drawing.Point(12, 12)
        Me.gridOrders.MultiSelect = False
        Me.gridOrders.Name = "gridOrders"
        Me.gridOrders.ReadOnly = True
        Me.gridOrders.RowHeadersWidth = 16
        Me.gridOrders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridOrders.Size = New System.Drawing.Size(520, 260)
        Me.gridOrders.TabIndex = 0
        '
        'order_number
        '
        Me.order_number.DataPropertyName = "order_number"
        Me.order_number.HeaderText = "Order Number"
        Me.order_number.Name = "order_number"
        Me.order_number.ReadOnly = True
        '
        'name_column
        '
        Me.name_column.DataPropertyName = "name"
        Me.name_column.HeaderText = "Customer"
        Me.name_column.Name = "name_column"
        Me.name_column.ReadOnly = True
        Me.name_column.Width = 180
        '
        'order_date
        '
        Me.order_date.DataPropertyName = "order_date"
        Me.order_date.HeaderText = "Order Date"
        Me.order_date.Name = "order_date"
        Me.order_date.ReadOnly = True
        '
        'po_number
        '
        Me.po_number.DataPropertyName = "po_number"
        Me.po_number.HeaderText = "PO Number"
        Me.po_number.Name = "po_number"
        Me.po_number.ReadOnly = True
        '
        'OrderheaderlistBindingSource
        '
        Me.OrderheaderlistBindingSource.DataMember = "order_header_list"
        Me.OrderheaderlistBindingSource.DataSource = Me.DsOrders
        '
        'DsOrders
        '
        Me.DsOrders.DataSetName = "dsOrders"
        Me.DsOrders.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(376, 282)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen.TabIndex = 1
        Me.btnOpen.Text = "Open"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(457, 282)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmOpenOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(544, 317)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.gridOrders)
        Me.Name = "frmOpenOrder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open Saved Order"
        CType(Me.gridOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderheaderlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridOrders As System.Windows.Forms.DataGridView
    Friend WithEvents order_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents po_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderheaderlistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsOrders As BRALENO.dsOrders
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
