<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesDatewiseReport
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
        Me.components = New System.ComponentModel.Container()
        Dim CustomSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter8 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter9 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesDatewiseReport))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.SQLExpenses = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.tblExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotDisount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotTaxbleValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotGrandTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProfite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlert_Email = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Sending..."
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(12, 31)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(260, 18)
        Me.MarqueeProgressBarControl1.TabIndex = 2
        '
        'SQLExpenses
        '
        Me.SQLExpenses.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SQLExpenses.Name = "SQLExpenses"
        CustomSqlQuery3.Name = "tblExpenses"
        QueryParameter7.Name = "Parameter1"
        QueryParameter7.Type = GetType(Integer)
        QueryParameter7.ValueInfo = "0"
        QueryParameter8.Name = "Parameter2"
        QueryParameter8.Type = GetType(Date)
        QueryParameter8.ValueInfo = "1753-01-01"
        QueryParameter9.Name = "Parameter3"
        QueryParameter9.Type = GetType(Date)
        QueryParameter9.ValueInfo = "1753-01-01"
        CustomSqlQuery3.Parameters.Add(QueryParameter7)
        CustomSqlQuery3.Parameters.Add(QueryParameter8)
        CustomSqlQuery3.Parameters.Add(QueryParameter9)
        CustomSqlQuery3.Sql = resources.GetString("CustomSqlQuery3.Sql")
        Me.SQLExpenses.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery3})
        Me.SQLExpenses.ResultSchemaSerializable = resources.GetString("SQLExpenses.ResultSchemaSerializable")
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.tblExpensesBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(12, 198)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(507, 118)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'tblExpensesBindingSource
        '
        Me.tblExpensesBindingSource.DataMember = "tblExpenses"
        Me.tblExpensesBindingSource.DataSource = Me.SQLExpenses
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceDate, Me.colQty, Me.colTotDisount, Me.colTotTaxbleValue, Me.colTotTax, Me.colTotIGST, Me.colTotSGST, Me.colTotCGST, Me.colTotCESS, Me.colTotGrandTot, Me.colCost, Me.colTotCost, Me.colSales, Me.colProfite, Me.colCompanyName, Me.colAlert_Email})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colInvoiceDate
        '
        Me.colInvoiceDate.FieldName = "Invoice Date"
        Me.colInvoiceDate.Name = "colInvoiceDate"
        Me.colInvoiceDate.Visible = True
        Me.colInvoiceDate.VisibleIndex = 0
        '
        'colQty
        '
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 1
        '
        'colTotDisount
        '
        Me.colTotDisount.FieldName = "TotDisount"
        Me.colTotDisount.Name = "colTotDisount"
        Me.colTotDisount.Visible = True
        Me.colTotDisount.VisibleIndex = 2
        '
        'colTotTaxbleValue
        '
        Me.colTotTaxbleValue.FieldName = "TotTaxbleValue"
        Me.colTotTaxbleValue.Name = "colTotTaxbleValue"
        Me.colTotTaxbleValue.Visible = True
        Me.colTotTaxbleValue.VisibleIndex = 3
        '
        'colTotTax
        '
        Me.colTotTax.FieldName = "TotTax"
        Me.colTotTax.Name = "colTotTax"
        Me.colTotTax.Visible = True
        Me.colTotTax.VisibleIndex = 4
        '
        'colTotIGST
        '
        Me.colTotIGST.FieldName = "TotIGST"
        Me.colTotIGST.Name = "colTotIGST"
        Me.colTotIGST.Visible = True
        Me.colTotIGST.VisibleIndex = 5
        '
        'colTotSGST
        '
        Me.colTotSGST.FieldName = "TotSGST"
        Me.colTotSGST.Name = "colTotSGST"
        Me.colTotSGST.Visible = True
        Me.colTotSGST.VisibleIndex = 6
        '
        'colTotCGST
        '
        Me.colTotCGST.FieldName = "TotCGST"
        Me.colTotCGST.Name = "colTotCGST"
        Me.colTotCGST.Visible = True
        Me.colTotCGST.VisibleIndex = 7
        '
        'colTotCESS
        '
        Me.colTotCESS.FieldName = "TotCESS"
        Me.colTotCESS.Name = "colTotCESS"
        Me.colTotCESS.Visible = True
        Me.colTotCESS.VisibleIndex = 8
        '
        'colTotGrandTot
        '
        Me.colTotGrandTot.FieldName = "TotGrandTot"
        Me.colTotGrandTot.Name = "colTotGrandTot"
        Me.colTotGrandTot.Visible = True
        Me.colTotGrandTot.VisibleIndex = 9
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 10
        '
        'colTotCost
        '
        Me.colTotCost.FieldName = "TotCost"
        Me.colTotCost.Name = "colTotCost"
        Me.colTotCost.Visible = True
        Me.colTotCost.VisibleIndex = 11
        '
        'colSales
        '
        Me.colSales.FieldName = "Sales"
        Me.colSales.Name = "colSales"
        Me.colSales.Visible = True
        Me.colSales.VisibleIndex = 12
        '
        'colProfite
        '
        Me.colProfite.FieldName = "Profite"
        Me.colProfite.Name = "colProfite"
        Me.colProfite.Visible = True
        Me.colProfite.VisibleIndex = 13
        '
        'colCompanyName
        '
        Me.colCompanyName.FieldName = "CompanyName"
        Me.colCompanyName.Name = "colCompanyName"
        Me.colCompanyName.Visible = True
        Me.colCompanyName.VisibleIndex = 14
        '
        'colAlert_Email
        '
        Me.colAlert_Email.FieldName = "Alert_Email"
        Me.colAlert_Email.Name = "colAlert_Email"
        Me.colAlert_Email.Visible = True
        Me.colAlert_Email.VisibleIndex = 15
        '
        'frmSalesDatewiseReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(286, 66)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmSalesDatewiseReport"
        Me.Text = " Sale Date Notifyxox"
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents SQLExpenses As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents tblExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotDisount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotTaxbleValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotGrandTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProfite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlert_Email As DevExpress.XtraGrid.Columns.GridColumn
End Class
