<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageCompany
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageCompany))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim AllColumns1 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim ShapeTransition1 As DevExpress.Utils.Animation.ShapeTransition = New DevExpress.Utils.Animation.ShapeTransition()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn6 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn7 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.layoutViewField_GridColumn8 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn9 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn10 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn11 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn12 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn13 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn14 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn15 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn16 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn17 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn18 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn19 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn20 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn21 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn22 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn23 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn24 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn25 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn26 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn27 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn28 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.companyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPanNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtraLine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLogo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailPassword = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailDisplayName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailHost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSMSURL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSMSResponse = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSendInvoiceCopyToMe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewSalePrefix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewSaleLast = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewReceiptPrefix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewReceiptLast = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewExpensePrefix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewExpenseLast = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceLength = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.OfficeNavigationBar1 = New DevExpress.XtraBars.Navigation.OfficeNavigationBar()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem3 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutView1
        '
        Me.LayoutView1.CardMinSize = New System.Drawing.Size(272, 211)
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28})
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.LayoutView1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_GridColumn3, Me.layoutViewField_GridColumn7, Me.layoutViewField_GridColumn10, Me.layoutViewField_GridColumn11, Me.layoutViewField_GridColumn12, Me.layoutViewField_GridColumn14, Me.layoutViewField_GridColumn15, Me.layoutViewField_GridColumn16, Me.layoutViewField_GridColumn17, Me.layoutViewField_GridColumn18, Me.layoutViewField_GridColumn19, Me.layoutViewField_GridColumn21, Me.layoutViewField_GridColumn22, Me.layoutViewField_GridColumn23, Me.layoutViewField_GridColumn24, Me.layoutViewField_GridColumn25, Me.layoutViewField_GridColumn26, Me.layoutViewField_GridColumn27, Me.layoutViewField_GridColumn28})
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.LayoutViewField = Me.layoutViewField_GridColumn3
        Me.GridColumn3.Name = "GridColumn3"
        '
        'layoutViewField_GridColumn3
        '
        Me.layoutViewField_GridColumn3.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn3.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn3.Name = "layoutViewField_GridColumn3"
        Me.layoutViewField_GridColumn3.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn3.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_GridColumn3.TextVisible = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Name"
        Me.GridColumn4.FieldName = "CompanyName"
        Me.GridColumn4.LayoutViewField = Me.layoutViewField_GridColumn4
        Me.GridColumn4.Name = "GridColumn4"
        '
        'layoutViewField_GridColumn4
        '
        Me.layoutViewField_GridColumn4.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn4.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn4.Name = "layoutViewField_GridColumn4"
        Me.layoutViewField_GridColumn4.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn4.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Address"
        Me.GridColumn5.FieldName = "CompanyAddress"
        Me.GridColumn5.LayoutViewField = Me.layoutViewField_GridColumn5
        Me.GridColumn5.Name = "GridColumn5"
        '
        'layoutViewField_GridColumn5
        '
        Me.layoutViewField_GridColumn5.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn5.Location = New System.Drawing.Point(0, 24)
        Me.layoutViewField_GridColumn5.Name = "layoutViewField_GridColumn5"
        Me.layoutViewField_GridColumn5.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn5.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GST-Tin"
        Me.GridColumn6.FieldName = "Company GST-Tin"
        Me.GridColumn6.LayoutViewField = Me.layoutViewField_GridColumn6
        Me.GridColumn6.Name = "GridColumn6"
        '
        'layoutViewField_GridColumn6
        '
        Me.layoutViewField_GridColumn6.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn6.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_GridColumn6.Name = "layoutViewField_GridColumn6"
        Me.layoutViewField_GridColumn6.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn6.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "Pan No"
        Me.GridColumn7.LayoutViewField = Me.layoutViewField_GridColumn7
        Me.GridColumn7.Name = "GridColumn7"
        '
        'layoutViewField_GridColumn7
        '
        Me.layoutViewField_GridColumn7.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn7.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn7.Name = "layoutViewField_GridColumn7"
        Me.layoutViewField_GridColumn7.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn7.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "State"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.GridColumn8.FieldName = "CompanyState"
        Me.GridColumn8.LayoutViewField = Me.layoutViewField_GridColumn8
        Me.GridColumn8.Name = "GridColumn8"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", Nothing, 13), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", Nothing, -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.SharedImageCollection1
        '
        'SharedImageCollection1
        '
        Me.SharedImageCollection1.ImageSource.ImageStream = CType(resources.GetObject("SharedImageCollection1.ImageSource.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(0, "NewGrooveContact.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(1, "QuickSearchToRecipient.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(2, "LevelSelection.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(3, "GroupWorkflowTaskSummaryNew.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(4, "ListSetting.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(5, "GroupInkTools.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(6, "MailSelectNames.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(7, "fff")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(8, "AdvancedFilterDialog.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(9, "ss")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(10, "GroupItems.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(11, "FilterClear.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(12, "add_32x32.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(13, "feature_16x16.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(14, "OmsNewTextMessage.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(15, "DeleteItem.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(16, "FileInternetFax.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(17, "FileInternetFax.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(18, "SortRemoveAllSorts.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(19, "SubConvert.png")
        Me.SharedImageCollection1.ParentControl = Me
        '
        'layoutViewField_GridColumn8
        '
        Me.layoutViewField_GridColumn8.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn8.Location = New System.Drawing.Point(0, 72)
        Me.layoutViewField_GridColumn8.Name = "layoutViewField_GridColumn8"
        Me.layoutViewField_GridColumn8.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn8.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "Phone"
        Me.GridColumn9.LayoutViewField = Me.layoutViewField_GridColumn9
        Me.GridColumn9.Name = "GridColumn9"
        '
        'layoutViewField_GridColumn9
        '
        Me.layoutViewField_GridColumn9.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn9.Location = New System.Drawing.Point(0, 96)
        Me.layoutViewField_GridColumn9.Name = "layoutViewField_GridColumn9"
        Me.layoutViewField_GridColumn9.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn9.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "Tearm&Condition"
        Me.GridColumn10.LayoutViewField = Me.layoutViewField_GridColumn10
        Me.GridColumn10.Name = "GridColumn10"
        '
        'layoutViewField_GridColumn10
        '
        Me.layoutViewField_GridColumn10.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn10.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn10.Name = "layoutViewField_GridColumn10"
        Me.layoutViewField_GridColumn10.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn10.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "Notes"
        Me.GridColumn11.LayoutViewField = Me.layoutViewField_GridColumn11
        Me.GridColumn11.Name = "GridColumn11"
        '
        'layoutViewField_GridColumn11
        '
        Me.layoutViewField_GridColumn11.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn11.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn11.Name = "layoutViewField_GridColumn11"
        Me.layoutViewField_GridColumn11.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn11.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "ExtraLine"
        Me.GridColumn12.LayoutViewField = Me.layoutViewField_GridColumn12
        Me.GridColumn12.Name = "GridColumn12"
        '
        'layoutViewField_GridColumn12
        '
        Me.layoutViewField_GridColumn12.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn12.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn12.Name = "layoutViewField_GridColumn12"
        Me.layoutViewField_GridColumn12.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn12.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn13
        '
        Me.GridColumn13.FieldName = "Logo"
        Me.GridColumn13.LayoutViewField = Me.layoutViewField_GridColumn13
        Me.GridColumn13.Name = "GridColumn13"
        '
        'layoutViewField_GridColumn13
        '
        Me.layoutViewField_GridColumn13.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn13.Location = New System.Drawing.Point(0, 120)
        Me.layoutViewField_GridColumn13.Name = "layoutViewField_GridColumn13"
        Me.layoutViewField_GridColumn13.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_GridColumn13.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn14
        '
        Me.GridColumn14.FieldName = "From"
        Me.GridColumn14.LayoutViewField = Me.layoutViewField_GridColumn14
        Me.GridColumn14.Name = "GridColumn14"
        '
        'layoutViewField_GridColumn14
        '
        Me.layoutViewField_GridColumn14.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn14.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn14.Name = "layoutViewField_GridColumn14"
        Me.layoutViewField_GridColumn14.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn14.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn15
        '
        Me.GridColumn15.FieldName = "EmailPassword"
        Me.GridColumn15.LayoutViewField = Me.layoutViewField_GridColumn15
        Me.GridColumn15.Name = "GridColumn15"
        '
        'layoutViewField_GridColumn15
        '
        Me.layoutViewField_GridColumn15.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn15.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn15.Name = "layoutViewField_GridColumn15"
        Me.layoutViewField_GridColumn15.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn15.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn16
        '
        Me.GridColumn16.FieldName = "EmailDisplayName"
        Me.GridColumn16.LayoutViewField = Me.layoutViewField_GridColumn16
        Me.GridColumn16.Name = "GridColumn16"
        '
        'layoutViewField_GridColumn16
        '
        Me.layoutViewField_GridColumn16.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn16.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn16.Name = "layoutViewField_GridColumn16"
        Me.layoutViewField_GridColumn16.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn16.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn17
        '
        Me.GridColumn17.FieldName = "EmailHost"
        Me.GridColumn17.LayoutViewField = Me.layoutViewField_GridColumn17
        Me.GridColumn17.Name = "GridColumn17"
        '
        'layoutViewField_GridColumn17
        '
        Me.layoutViewField_GridColumn17.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn17.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn17.Name = "layoutViewField_GridColumn17"
        Me.layoutViewField_GridColumn17.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn17.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn18
        '
        Me.GridColumn18.FieldName = "SMSURL"
        Me.GridColumn18.LayoutViewField = Me.layoutViewField_GridColumn18
        Me.GridColumn18.Name = "GridColumn18"
        '
        'layoutViewField_GridColumn18
        '
        Me.layoutViewField_GridColumn18.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn18.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn18.Name = "layoutViewField_GridColumn18"
        Me.layoutViewField_GridColumn18.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn18.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn19
        '
        Me.GridColumn19.FieldName = "SMSResponse"
        Me.GridColumn19.LayoutViewField = Me.layoutViewField_GridColumn19
        Me.GridColumn19.Name = "GridColumn19"
        '
        'layoutViewField_GridColumn19
        '
        Me.layoutViewField_GridColumn19.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn19.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn19.Name = "layoutViewField_GridColumn19"
        Me.layoutViewField_GridColumn19.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn19.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn20
        '
        Me.GridColumn20.FieldName = "date"
        Me.GridColumn20.LayoutViewField = Me.layoutViewField_GridColumn20
        Me.GridColumn20.Name = "GridColumn20"
        '
        'layoutViewField_GridColumn20
        '
        Me.layoutViewField_GridColumn20.EditorPreferredWidth = 200
        Me.layoutViewField_GridColumn20.Location = New System.Drawing.Point(0, 144)
        Me.layoutViewField_GridColumn20.Name = "layoutViewField_GridColumn20"
        Me.layoutViewField_GridColumn20.Size = New System.Drawing.Size(252, 28)
        Me.layoutViewField_GridColumn20.TextSize = New System.Drawing.Size(43, 13)
        '
        'GridColumn21
        '
        Me.GridColumn21.FieldName = "Send Invoice Copy To Me"
        Me.GridColumn21.LayoutViewField = Me.layoutViewField_GridColumn21
        Me.GridColumn21.Name = "GridColumn21"
        '
        'layoutViewField_GridColumn21
        '
        Me.layoutViewField_GridColumn21.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn21.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn21.Name = "layoutViewField_GridColumn21"
        Me.layoutViewField_GridColumn21.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn21.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn22
        '
        Me.GridColumn22.FieldName = "New Sale Prefix"
        Me.GridColumn22.LayoutViewField = Me.layoutViewField_GridColumn22
        Me.GridColumn22.Name = "GridColumn22"
        '
        'layoutViewField_GridColumn22
        '
        Me.layoutViewField_GridColumn22.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn22.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn22.Name = "layoutViewField_GridColumn22"
        Me.layoutViewField_GridColumn22.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn22.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn23
        '
        Me.GridColumn23.FieldName = "New Sale Last"
        Me.GridColumn23.LayoutViewField = Me.layoutViewField_GridColumn23
        Me.GridColumn23.Name = "GridColumn23"
        '
        'layoutViewField_GridColumn23
        '
        Me.layoutViewField_GridColumn23.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn23.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn23.Name = "layoutViewField_GridColumn23"
        Me.layoutViewField_GridColumn23.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn23.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn24
        '
        Me.GridColumn24.FieldName = "New Receipt Prefix"
        Me.GridColumn24.LayoutViewField = Me.layoutViewField_GridColumn24
        Me.GridColumn24.Name = "GridColumn24"
        '
        'layoutViewField_GridColumn24
        '
        Me.layoutViewField_GridColumn24.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn24.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn24.Name = "layoutViewField_GridColumn24"
        Me.layoutViewField_GridColumn24.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn24.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Receipt Prefix"
        Me.GridColumn25.FieldName = "New Receipt Last"
        Me.GridColumn25.LayoutViewField = Me.layoutViewField_GridColumn25
        Me.GridColumn25.Name = "GridColumn25"
        '
        'layoutViewField_GridColumn25
        '
        Me.layoutViewField_GridColumn25.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn25.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn25.Name = "layoutViewField_GridColumn25"
        Me.layoutViewField_GridColumn25.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn25.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Expense Prefix"
        Me.GridColumn26.FieldName = "New Expense Prefix"
        Me.GridColumn26.LayoutViewField = Me.layoutViewField_GridColumn26
        Me.GridColumn26.Name = "GridColumn26"
        '
        'layoutViewField_GridColumn26
        '
        Me.layoutViewField_GridColumn26.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn26.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn26.Name = "layoutViewField_GridColumn26"
        Me.layoutViewField_GridColumn26.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn26.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Expense Prefix"
        Me.GridColumn27.FieldName = "New Expense Last"
        Me.GridColumn27.LayoutViewField = Me.layoutViewField_GridColumn27
        Me.GridColumn27.Name = "GridColumn27"
        '
        'layoutViewField_GridColumn27
        '
        Me.layoutViewField_GridColumn27.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn27.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn27.Name = "layoutViewField_GridColumn27"
        Me.layoutViewField_GridColumn27.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn27.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridColumn28
        '
        Me.GridColumn28.FieldName = "Invoice Length"
        Me.GridColumn28.LayoutViewField = Me.layoutViewField_GridColumn28
        Me.GridColumn28.Name = "GridColumn28"
        '
        'layoutViewField_GridColumn28
        '
        Me.layoutViewField_GridColumn28.EditorPreferredWidth = 20
        Me.layoutViewField_GridColumn28.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_GridColumn28.Name = "layoutViewField_GridColumn28"
        Me.layoutViewField_GridColumn28.Size = New System.Drawing.Size(203, 624)
        Me.layoutViewField_GridColumn28.TextSize = New System.Drawing.Size(126, 13)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.companyBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.LayoutView1
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(10, 10)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageComboBox2})
        Me.GridControl1.Size = New System.Drawing.Size(735, 460)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.LayoutView1})
        '
        'companyBindingSource
        '
        Me.companyBindingSource.DataMember = "Company"
        Me.companyBindingSource.DataSource = Me.SqlDataSource1
        Me.companyBindingSource.Position = 0
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Table1.MetaSerializable = "30|30|125|550"
        Table1.Name = "Company"
        AllColumns1.Table = Table1
        SelectQuery1.Columns.Add(AllColumns1)
        SelectQuery1.Name = "Company"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colCompanyName, Me.colCompanyAddress, Me.GridColumn1, Me.colPanNo, Me.colCompanyState, Me.colPhone, Me.GridColumn2, Me.colNotes, Me.colExtraLine, Me.colLogo, Me.colFrom, Me.colEmailPassword, Me.colEmailDisplayName, Me.colEmailHost, Me.colSMSURL, Me.colSMSResponse, Me.coldate, Me.colSendInvoiceCopyToMe, Me.colNewSalePrefix, Me.colNewSaleLast, Me.colNewReceiptPrefix, Me.colNewReceiptLast, Me.colNewExpensePrefix, Me.colNewExpenseLast, Me.colInvoiceLength})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colCompanyName
        '
        Me.BehaviorManager1.SetBehaviors(Me.colCompanyName, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions1, New System.Drawing.Size(16, 16))})
        Me.colCompanyName.Caption = "Name"
        Me.colCompanyName.FieldName = "CompanyName"
        Me.colCompanyName.Name = "colCompanyName"
        Me.colCompanyName.Visible = True
        Me.colCompanyName.VisibleIndex = 1
        '
        'colCompanyAddress
        '
        Me.colCompanyAddress.Caption = "Address"
        Me.colCompanyAddress.FieldName = "CompanyAddress"
        Me.colCompanyAddress.Name = "colCompanyAddress"
        Me.colCompanyAddress.Visible = True
        Me.colCompanyAddress.VisibleIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "Company GST-Tin"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colPanNo
        '
        Me.colPanNo.FieldName = "Pan No"
        Me.colPanNo.Name = "colPanNo"
        '
        'colCompanyState
        '
        Me.colCompanyState.Caption = "State"
        Me.colCompanyState.FieldName = "CompanyState"
        Me.colCompanyState.Name = "colCompanyState"
        Me.colCompanyState.Visible = True
        Me.colCompanyState.VisibleIndex = 3
        '
        'colPhone
        '
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Name = "colPhone"
        Me.colPhone.Visible = True
        Me.colPhone.VisibleIndex = 4
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "Tearm&Condition"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colExtraLine
        '
        Me.colExtraLine.FieldName = "ExtraLine"
        Me.colExtraLine.Name = "colExtraLine"
        '
        'colLogo
        '
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.Name = "colLogo"
        '
        'colFrom
        '
        Me.colFrom.FieldName = "From"
        Me.colFrom.Name = "colFrom"
        '
        'colEmailPassword
        '
        Me.colEmailPassword.FieldName = "EmailPassword"
        Me.colEmailPassword.Name = "colEmailPassword"
        '
        'colEmailDisplayName
        '
        Me.colEmailDisplayName.FieldName = "EmailDisplayName"
        Me.colEmailDisplayName.Name = "colEmailDisplayName"
        '
        'colEmailHost
        '
        Me.colEmailHost.FieldName = "EmailHost"
        Me.colEmailHost.Name = "colEmailHost"
        '
        'colSMSURL
        '
        Me.colSMSURL.FieldName = "SMSURL"
        Me.colSMSURL.Name = "colSMSURL"
        '
        'colSMSResponse
        '
        Me.colSMSResponse.FieldName = "SMSResponse"
        Me.colSMSResponse.Name = "colSMSResponse"
        '
        'coldate
        '
        Me.coldate.FieldName = "date"
        Me.coldate.Name = "coldate"
        Me.coldate.Visible = True
        Me.coldate.VisibleIndex = 5
        '
        'colSendInvoiceCopyToMe
        '
        Me.colSendInvoiceCopyToMe.FieldName = "Send Invoice Copy To Me"
        Me.colSendInvoiceCopyToMe.Name = "colSendInvoiceCopyToMe"
        '
        'colNewSalePrefix
        '
        Me.colNewSalePrefix.FieldName = "New Sale Prefix"
        Me.colNewSalePrefix.Name = "colNewSalePrefix"
        '
        'colNewSaleLast
        '
        Me.colNewSaleLast.FieldName = "New Sale Last"
        Me.colNewSaleLast.Name = "colNewSaleLast"
        '
        'colNewReceiptPrefix
        '
        Me.colNewReceiptPrefix.FieldName = "New Receipt Prefix"
        Me.colNewReceiptPrefix.Name = "colNewReceiptPrefix"
        '
        'colNewReceiptLast
        '
        Me.colNewReceiptLast.Caption = "Receipt Prefix"
        Me.colNewReceiptLast.FieldName = "New Receipt Last"
        Me.colNewReceiptLast.Name = "colNewReceiptLast"
        Me.colNewReceiptLast.Visible = True
        Me.colNewReceiptLast.VisibleIndex = 6
        '
        'colNewExpensePrefix
        '
        Me.colNewExpensePrefix.Caption = "Expense Prefix"
        Me.colNewExpensePrefix.FieldName = "New Expense Prefix"
        Me.colNewExpensePrefix.Name = "colNewExpensePrefix"
        Me.colNewExpensePrefix.Visible = True
        Me.colNewExpensePrefix.VisibleIndex = 7
        '
        'colNewExpenseLast
        '
        Me.colNewExpenseLast.Caption = "Expense Prefix"
        Me.colNewExpenseLast.FieldName = "New Expense Last"
        Me.colNewExpenseLast.Name = "colNewExpenseLast"
        '
        'colInvoiceLength
        '
        Me.colInvoiceLength.FieldName = "Invoice Length"
        Me.colInvoiceLength.Name = "colInvoiceLength"
        Me.colInvoiceLength.Visible = True
        Me.colInvoiceLength.VisibleIndex = 8
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_GridColumn4, Me.layoutViewField_GridColumn5, Me.layoutViewField_GridColumn6, Me.layoutViewField_GridColumn8, Me.layoutViewField_GridColumn9, Me.layoutViewField_GridColumn13, Me.layoutViewField_GridColumn20})
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Nothing
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 186
        Me.NavBarControl1.OptionsNavPane.ShowGroupImageInHeader = True
        Me.NavBarControl1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarControl1.Size = New System.Drawing.Size(186, 480)
        Me.NavBarControl1.TabIndex = 3
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "Today Due"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "Yesterday Due"
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "NavBarItem3"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(186, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(10, 10, 5, 10)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PictureEdit1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1090, 480)
        Me.SplitContainerControl1.SplitterPosition = 328
        Me.SplitContainerControl1.TabIndex = 4
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(123, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 17)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(123, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(138, 30)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "LabelControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.companyBindingSource, "Logo", True))
        Me.PictureEdit1.Location = New System.Drawing.Point(13, 10)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(100, 110)
        Me.PictureEdit1.TabIndex = 0
        '
        'OfficeNavigationBar1
        '
        Me.OfficeNavigationBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OfficeNavigationBar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfficeNavigationBar1.Items.AddRange(New DevExpress.XtraBars.Navigation.NavigationBarItem() {Me.NavigationBarItem1, Me.NavigationBarItem2, Me.NavigationBarItem3})
        Me.OfficeNavigationBar1.Location = New System.Drawing.Point(0, 480)
        Me.OfficeNavigationBar1.Name = "OfficeNavigationBar1"
        Me.OfficeNavigationBar1.Size = New System.Drawing.Size(1276, 45)
        Me.OfficeNavigationBar1.TabIndex = 5
        Me.OfficeNavigationBar1.Text = "OfficeNavigationBar1"
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "List"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "Card"
        '
        'NavigationBarItem3
        '
        Me.NavigationBarItem3.Name = "NavigationBarItem3"
        Me.NavigationBarItem3.Text = "Slide"
        '
        'TransitionManager1
        '
        Me.TransitionManager1.ShowWaitingIndicator = False
        Transition1.BarWaitingIndicatorProperties.Caption = ""
        Transition1.BarWaitingIndicatorProperties.Description = ""
        Transition1.Control = Me
        Transition1.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.LineWaitingIndicatorProperties.Caption = ""
        Transition1.LineWaitingIndicatorProperties.Description = ""
        Transition1.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.RingWaitingIndicatorProperties.Caption = ""
        Transition1.RingWaitingIndicatorProperties.Description = ""
        Transition1.TransitionType = ShapeTransition1
        Transition1.WaitingIndicatorProperties.Caption = ""
        Transition1.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition1)
        '
        'ManageCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Controls.Add(Me.OfficeNavigationBar1)
        Me.Name = "ManageCompany"
        Me.Size = New System.Drawing.Size(1276, 525)
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents companyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPanNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtraLine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailPassword As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailDisplayName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailHost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSMSURL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSMSResponse As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSendInvoiceCopyToMe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewSalePrefix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewSaleLast As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewReceiptPrefix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewReceiptLast As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewExpensePrefix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewExpenseLast As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceLength As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents OfficeNavigationBar1 As DevExpress.XtraBars.Navigation.OfficeNavigationBar
    Friend WithEvents NavigationBarItem1 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem2 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents SharedImageCollection1 As DevExpress.Utils.SharedImageCollection
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn4 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn5 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn6 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn7 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn8 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn9 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn10 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn11 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn12 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn13 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn14 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn15 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn16 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn17 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn18 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn19 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn20 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn21 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn22 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn23 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn24 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn25 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn26 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn27 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents layoutViewField_GridColumn28 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents NavigationBarItem3 As DevExpress.XtraBars.Navigation.NavigationBarItem
End Class
