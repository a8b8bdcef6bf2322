<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGSTR_1_Summary
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoOfInvoices = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceValue = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(8)
        Me.LabelControl1.Size = New System.Drawing.Size(140, 37)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "GSTR-1 Summary"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 37)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(900, 263)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSection, Me.colNoOfInvoices, Me.colTaxableValue, Me.colIGST, Me.colCGST, Me.colSGST, Me.colCESS, Me.colInvoiceValue})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colSection
        '
        Me.colSection.Caption = "Section"
        Me.colSection.FieldName = "Section"
        Me.colSection.Name = "colSection"
        Me.colSection.Visible = True
        Me.colSection.VisibleIndex = 0
        '
        'colNoOfInvoices
        '
        Me.colNoOfInvoices.Caption = "No. of Invoices"
        Me.colNoOfInvoices.DisplayFormat.FormatString = "{0:n0}"
        Me.colNoOfInvoices.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNoOfInvoices.FieldName = "No. of Invoices"
        Me.colNoOfInvoices.Name = "colNoOfInvoices"
        Me.colNoOfInvoices.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "No. of Invoices", "{0:n0}")})
        Me.colNoOfInvoices.Visible = True
        Me.colNoOfInvoices.VisibleIndex = 1
        '
        'colTaxableValue
        '
        Me.colTaxableValue.Caption = "Taxable Value"
        Me.colTaxableValue.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTaxableValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTaxableValue.FieldName = "Taxable Value"
        Me.colTaxableValue.Name = "colTaxableValue"
        Me.colTaxableValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Taxable Value", "₹ {0:n2}")})
        Me.colTaxableValue.Visible = True
        Me.colTaxableValue.VisibleIndex = 2
        '
        'colIGST
        '
        Me.colIGST.Caption = "Integrated Tax"
        Me.colIGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        Me.colIGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST", "₹ {0:n2}")})
        Me.colIGST.Visible = True
        Me.colIGST.VisibleIndex = 3
        '
        'colCGST
        '
        Me.colCGST.Caption = "Central Tax"
        Me.colCGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        Me.colCGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST", "₹ {0:n2}")})
        Me.colCGST.Visible = True
        Me.colCGST.VisibleIndex = 4
        '
        'colSGST
        '
        Me.colSGST.Caption = "State/UT Tax"
        Me.colSGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        Me.colSGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST", "₹ {0:n2}")})
        Me.colSGST.Visible = True
        Me.colSGST.VisibleIndex = 5
        '
        'colCESS
        '
        Me.colCESS.Caption = "Cess"
        Me.colCESS.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        Me.colCESS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS", "₹ {0:n2}")})
        Me.colCESS.Visible = True
        Me.colCESS.VisibleIndex = 6
        '
        'colInvoiceValue
        '
        Me.colInvoiceValue.Caption = "Invoice Value"
        Me.colInvoiceValue.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colInvoiceValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInvoiceValue.FieldName = "Invoice Value"
        Me.colInvoiceValue.Name = "colInvoiceValue"
        Me.colInvoiceValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Invoice Value", "₹ {0:n2}")})
        Me.colInvoiceValue.Visible = True
        Me.colInvoiceValue.VisibleIndex = 7
        '
        'frmGSTR_1_Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 300)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmGSTR_1_Summary"
        Me.Text = "GSTR-1 Summary"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoOfInvoices As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxableValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceValue As DevExpress.XtraGrid.Columns.GridColumn
End Class
