<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraForm1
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESSAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colweightfrommachine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstablerate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colposweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmesure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaving = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSTDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTRate_New = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colwithoutGSTTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB2cTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Sale_Invoice_Item_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(169, 88)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.CustomButtons.AddRange(New DevExpress.XtraEditors.NavigatorCustomButton() {New DevExpress.XtraEditors.NavigatorCustomButton()})
        Me.GridControl1.Location = New System.Drawing.Point(14, 130)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1116, 337)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Sale Invoice Item List"
        Me.BindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colItem, Me.colDescription, Me.colType, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colTotalDiscount, Me.colTaxableValues, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.colInvoiceCode, Me.colCompanyCode, Me.colweightfrommachine, Me.colstablerate, Me.colposweight, Me.colmesure, Me.colsaving, Me.colGSTDiscount, Me.colWithoutGSTRate_New, Me.colwithoutGSTTotal, Me.colB2cTaxable, Me.colLastQuantity, Me.colQuantity})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.None
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colItem
        '
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 1
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 3
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "1/Rate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "1/Discount"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 7
        '
        'colTaxableValues
        '
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        Me.colTaxableValues.Visible = True
        Me.colTaxableValues.VisibleIndex = 8
        '
        'colCGST
        '
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        Me.colCGST.Visible = True
        Me.colCGST.VisibleIndex = 9
        '
        'colCGSTAmt_
        '
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        Me.colCGSTAmt_.Visible = True
        Me.colCGSTAmt_.VisibleIndex = 10
        '
        'colSGST
        '
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        Me.colSGST.Visible = True
        Me.colSGST.VisibleIndex = 11
        '
        'colSGSTAmt_
        '
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        Me.colSGSTAmt_.Visible = True
        Me.colSGSTAmt_.VisibleIndex = 12
        '
        'colIGST
        '
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        Me.colIGST.Visible = True
        Me.colIGST.VisibleIndex = 13
        '
        'colIGSTAmt_
        '
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        Me.colIGSTAmt_.Visible = True
        Me.colIGSTAmt_.VisibleIndex = 14
        '
        'colCESS
        '
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        Me.colCESS.Visible = True
        Me.colCESS.VisibleIndex = 15
        '
        'colCESSAmt_
        '
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        Me.colCESSAmt_.Visible = True
        Me.colCESSAmt_.VisibleIndex = 16
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.Visible = True
        Me.colTotalAmt_.VisibleIndex = 17
        '
        'colInvoiceCode
        '
        Me.colInvoiceCode.FieldName = "Invoice Code"
        Me.colInvoiceCode.Name = "colInvoiceCode"
        Me.colInvoiceCode.Visible = True
        Me.colInvoiceCode.VisibleIndex = 18
        '
        'colCompanyCode
        '
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        Me.colCompanyCode.Visible = True
        Me.colCompanyCode.VisibleIndex = 19
        '
        'colweightfrommachine
        '
        Me.colweightfrommachine.FieldName = "weightfrommachine"
        Me.colweightfrommachine.Name = "colweightfrommachine"
        Me.colweightfrommachine.Visible = True
        Me.colweightfrommachine.VisibleIndex = 20
        '
        'colstablerate
        '
        Me.colstablerate.FieldName = "stablerate"
        Me.colstablerate.Name = "colstablerate"
        Me.colstablerate.Visible = True
        Me.colstablerate.VisibleIndex = 21
        '
        'colposweight
        '
        Me.colposweight.FieldName = "posweight"
        Me.colposweight.Name = "colposweight"
        Me.colposweight.Visible = True
        Me.colposweight.VisibleIndex = 22
        '
        'colmesure
        '
        Me.colmesure.FieldName = "mesure"
        Me.colmesure.Name = "colmesure"
        Me.colmesure.Visible = True
        Me.colmesure.VisibleIndex = 23
        '
        'colsaving
        '
        Me.colsaving.FieldName = "saving"
        Me.colsaving.Name = "colsaving"
        Me.colsaving.Visible = True
        Me.colsaving.VisibleIndex = 24
        '
        'colGSTDiscount
        '
        Me.colGSTDiscount.FieldName = "GSTDiscount"
        Me.colGSTDiscount.Name = "colGSTDiscount"
        Me.colGSTDiscount.Visible = True
        Me.colGSTDiscount.VisibleIndex = 25
        '
        'colWithoutGSTRate_New
        '
        Me.colWithoutGSTRate_New.FieldName = "WithoutGSTRate_New"
        Me.colWithoutGSTRate_New.Name = "colWithoutGSTRate_New"
        Me.colWithoutGSTRate_New.Visible = True
        Me.colWithoutGSTRate_New.VisibleIndex = 26
        '
        'colwithoutGSTTotal
        '
        Me.colwithoutGSTTotal.FieldName = "withoutGSTTotal"
        Me.colwithoutGSTTotal.Name = "colwithoutGSTTotal"
        Me.colwithoutGSTTotal.Visible = True
        Me.colwithoutGSTTotal.VisibleIndex = 27
        '
        'colB2cTaxable
        '
        Me.colB2cTaxable.FieldName = "B2cTaxable"
        Me.colB2cTaxable.Name = "colB2cTaxable"
        Me.colB2cTaxable.Visible = True
        Me.colB2cTaxable.VisibleIndex = 28
        '
        'colLastQuantity
        '
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        Me.colLastQuantity.Visible = True
        Me.colLastQuantity.VisibleIndex = 29
        '
        'colQuantity
        '
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 30
        '
        'Sale_Invoice_Item_ListTableAdapter
        '
        Me.Sale_Invoice_Item_ListTableAdapter.ClearBeforeFill = True
        '
        'XtraForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1175, 531)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "XtraForm1"
        Me.Text = "XtraForm1"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxableValues As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCGSTAmt_ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSGSTAmt_ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIGSTAmt_ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCESSAmt_ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalAmt_ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colweightfrommachine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstablerate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colposweight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmesure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaving As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGSTDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWithoutGSTRate_New As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colwithoutGSTTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB2cTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Sale_Invoice_Item_ListTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter
End Class
