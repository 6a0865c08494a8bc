<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReprintInvoice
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
        Me.gridInvoices = New System.Windows.Forms.DataGridView()
        Me.Invoice_header_reprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOrders = New BRALENO.dsOrders()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.crvInvoice = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crInvoice = New BRALENO.crInvoice()
        CType(Me.gridInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Invoice_header_reprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridInvoices
        '
        Me.gridInvoices.AllowUserToAddRows = False
        Me.gridInvoices.AllowUserToDeleteRows = False
        Me.gridInvoices.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.gridInvoices.DataSource = Me.Invoice_header_reprintBindingSource
        Me.gridInvoices.Location = New System.Drawing.Point(12, 12)
        Me.gridInvoices.MultiSelect = False
        Me.gridInvoices.Name = "gridInvoices"
        Me.gridInvoices.ReadOnly = True
        Me.gridInvoices.RowHeadersVisible = False
        Me.gridInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridInvoices.Size = New System.Drawing.Size(540, 160)
        Me.gridInvoices.TabIndex = 0
        '
        'Invoice_header_reprintBindingSource
        '
        Me.Invoice_header_reprintBindingSource.DataMember = "invoice_header_reprint"
        Me.Invoice_header_reprintBindingSource.DataSource = Me.DsOrders
        '
        'DsOrders
        '
        Me.DsOrders.DataSetName = "dsOrders"
        Me.DsOrders.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(568, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 23)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Print Invoice"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(568, 41)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'crvInvoice
        '
        Me.crvInvoice.ActiveViewIndex = 0
        Me.crvInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crvInvoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvInvoice.DisplayGroupTree = False
        Me.crvInvoice.Location = New System.Drawing.Point(0, 184)
        Me.crvInvoice.Name = "crvInvoice"
        Me.crvInvoice.ReportSource = Me.crInvoice
        Me.crvInvoice.Size = New System.Drawing.Size(684, 336)
        Me.crvInvoice.TabIndex = 3
        '
        'frmReprintInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(684, 520)
        Me.Controls.Add(Me.crvInvoice)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.gridInvoices)
        Me.Name = "frmReprintInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reprint Invoices"
        CType(Me.gridInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Invoice_header_reprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents Invoice_header_reprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsOrders As BRALENO.dsOrders
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents crvInvoice As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crInvoice As BRALENO.crInvoice
End Class
