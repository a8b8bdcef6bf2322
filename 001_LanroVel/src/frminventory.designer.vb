<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frminventory
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKUBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeasure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLowStockAlert = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemName2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocNo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchased2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSold2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvailable2 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 380)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Inventory"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "Inventory"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        CustomSqlQuery1.Parameters.Add(QueryParameter1)
        CustomSqlQuery1.Sql = "SELECT i.[id] AS [Item], i.[Item Name], i.[SKU/Barcode], i.[Group], i.[Measure]," & _
            " i.[Low Stock Alert], ISNULL((SELECT TOP 1 l.[Available] FROM [tblinventoryledge" & _
            "r] l WHERE l.[Item] = i.[id] ORDER BY l.[id] DESC), 0) AS [Available] FROM [Item" & _
            "] i WHERE i.[Company Code] = @Parameter1"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItem, Me.colItemName, Me.colSKUBarcode, Me.colGroup, Me.colMeasure, Me.colLowStockAlert, Me.colAvailable})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colItem
        '
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        '
        'colItemName
        '
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 0
        '
        'colSKUBarcode
        '
        Me.colSKUBarcode.FieldName = "SKU/Barcode"
        Me.colSKUBarcode.Name = "colSKUBarcode"
        Me.colSKUBarcode.Visible = True
        Me.colSKUBarcode.VisibleIndex = 1
        '
        'colGroup
        '
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 2
        '
        'colMeasure
        '
        Me.colMeasure.FieldName = "Measure"
        Me.colMeasure.Name = "colMeasure"
        Me.colMeasure.Visible = True
        Me.colMeasure.VisibleIndex = 3
        '
        'colLowStockAlert
        '
        Me.colLowStockAlert.FieldName = "Low Stock Alert"
        Me.colLowStockAlert.Name = "colLowStockAlert"
        Me.colLowStockAlert.Visible = True
        Me.colLowStockAlert.VisibleIndex = 4
        '
        'colAvailable
        '
        Me.colAvailable.FieldName = "Available"
        Me.colAvailable.Name = "colAvailable"
        Me.colAvailable.Visible = True
        Me.colAvailable.VisibleIndex = 5
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.BindingSource2
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(760, 180)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "InventoryLedger"
        Me.BindingSource2.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        CustomSqlQuery2.Name = "InventoryLedger"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        CustomSqlQuery2.Parameters.Add(QueryParameter2)
        CustomSqlQuery2.Sql = "SELECT l.[id], l.[Date], i.[Item Name], l.[Type], l.[Doc No], l.[Purchased], l.[" & _
            "Sold], l.[Available] FROM [tblinventoryledger] l INNER JOIN [Item] i ON i.[id] =" & _
            " l.[Item] WHERE i.[Company Code] = @Parameter1 ORDER BY l.[id] DESC"
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid2, Me.colDate2, Me.colItemName2, Me.colType2, Me.colDocNo2, Me.colPurchased2, Me.colSold2, Me.colAvailable2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'colid2
        '
        Me.colid2.FieldName = "id"
        Me.colid2.Name = "colid2"
        '
        'colDate2
        '
        Me.colDate2.FieldName = "Date"
        Me.colDate2.Name = "colDate2"
        Me.colDate2.Visible = True
        Me.colDate2.VisibleIndex = 0
        '
        'colItemName2
        '
        Me.colItemName2.FieldName = "Item Name"
        Me.colItemName2.Name = "colItemName2"
        Me.colItemName2.Visible = True
        Me.colItemName2.VisibleIndex = 1
        '
        'colType2
        '
        Me.colType2.FieldName = "Type"
        Me.colType2.Name = "colType2"
        Me.colType2.Visible = True
        Me.colType2.VisibleIndex = 2
        '
        'colDocNo2
        '
        Me.colDocNo2.FieldName = "Doc No"
        Me.colDocNo2.Name = "colDocNo2"
        Me.colDocNo2.Visible = True
        Me.colDocNo2.VisibleIndex = 3
        '
        'colPurchased2
        '
        Me.colPurchased2.FieldName = "Purchased"
        Me.colPurchased2.Name = "colPurchased2"
        Me.colPurchased2.Visible = True
        Me.colPurchased2.VisibleIndex = 4
        '
        'colSold2
        '
        Me.colSold2.FieldName = "Sold"
        Me.colSold2.Name = "colSold2"
        Me.colSold2.Visible = True
        Me.colSold2.VisibleIndex = 5
        '
        'colAvailable2
        '
        Me.colAvailable2.FieldName = "Available"
        Me.colAvailable2.Name = "colAvailable2"
        Me.colAvailable2.Visible = True
        Me.colAvailable2.VisibleIndex = 6
        '
        'frminventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Name = "frminventory"
        Me.Size = New System.Drawing.Size(760, 420)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKUBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeasure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLowStockAlert As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvailable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colid2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemName2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocNo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchased2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSold2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvailable2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
