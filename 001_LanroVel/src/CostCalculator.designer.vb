<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CostCalculator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CostCalculator))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.vImageBaseAmt = New System.Windows.Forms.PictureBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LRawMaterial = New DevExpress.XtraEditors.LabelControl()
        Me.LPackaging_Material = New DevExpress.XtraEditors.LabelControl()
        Me.LRental = New DevExpress.XtraEditors.LabelControl()
        Me.LElectricityCost = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LTranspotation_Cost = New DevExpress.XtraEditors.LabelControl()
        Me.LStaffCost = New DevExpress.XtraEditors.LabelControl()
        Me.LMarketing = New DevExpress.XtraEditors.LabelControl()
        Me.LOtherCost = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.vImageBaseCost = New System.Windows.Forms.PictureBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LProfit = New DevExpress.XtraEditors.LabelControl()
        Me.LPrice = New DevExpress.XtraEditors.LabelControl()
        Me.LTax = New DevExpress.XtraEditors.LabelControl()
        Me.LPlatformCharges = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.vImageBaseAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.vImageBaseCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 39)
        Me.Panel1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(132, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Cost Calculator"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.PanelControl4)
        Me.Panel2.Controls.Add(Me.PanelControl3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(907, 588)
        Me.Panel2.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Location = New System.Drawing.Point(109, 218)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(604, 44)
        Me.PanelControl2.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.PanelControl2)
        Me.PanelControl3.Controls.Add(Me.vImageBaseAmt)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Controls.Add(Me.GroupControl12)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(892, 290)
        Me.PanelControl3.TabIndex = 0
        '
        'vImageBaseAmt
        '
        Me.vImageBaseAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vImageBaseAmt.Location = New System.Drawing.Point(421, 38)
        Me.vImageBaseAmt.Name = "vImageBaseAmt"
        Me.vImageBaseAmt.Size = New System.Drawing.Size(224, 173)
        Me.vImageBaseAmt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vImageBaseAmt.TabIndex = 76
        Me.vImageBaseAmt.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(315, 21)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(350, 25)
        Me.LabelControl2.TabIndex = 73
        Me.LabelControl2.Text = "Which Markets You Sell The Product-BaseOn"
        '
        'GroupControl11
        '
        Me.GroupControl11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GroupControl11.Appearance.Options.UseBackColor = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.CaptionImage = CType(resources.GetObject("GroupControl11.CaptionImage"), System.Drawing.Image)
        Me.GroupControl11.CaptionImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupControl11.Controls.Add(Me.Label1)
        Me.GroupControl11.Controls.Add(Me.Label4)
        Me.GroupControl11.Controls.Add(Me.Label2)
        Me.GroupControl11.Controls.Add(Me.Label3)
        Me.GroupControl11.Controls.Add(Me.LRawMaterial)
        Me.GroupControl11.Controls.Add(Me.LPackaging_Material)
        Me.GroupControl11.Controls.Add(Me.LRental)
        Me.GroupControl11.Controls.Add(Me.LElectricityCost)
        Me.GroupControl11.Location = New System.Drawing.Point(18, 10)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(824, 79)
        Me.GroupControl11.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(13, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 18)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Raw Material:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(15, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 18)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Electricity Cost:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 18)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Rental Charge:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(-1, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Packaging Cost:"
        '
        'LRawMaterial
        '
        Me.LRawMaterial.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRawMaterial.Appearance.Options.UseFont = True
        Me.LRawMaterial.Location = New System.Drawing.Point(102, 4)
        Me.LRawMaterial.Name = "LRawMaterial"
        Me.LRawMaterial.Size = New System.Drawing.Size(89, 19)
        Me.LRawMaterial.TabIndex = 54
        Me.LRawMaterial.Text = "52, 98, 385.00 ₹"
        '
        'LPackaging_Material
        '
        Me.LPackaging_Material.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPackaging_Material.Appearance.Options.UseFont = True
        Me.LPackaging_Material.Location = New System.Drawing.Point(102, 55)
        Me.LPackaging_Material.Name = "LPackaging_Material"
        Me.LPackaging_Material.Size = New System.Drawing.Size(89, 19)
        Me.LPackaging_Material.TabIndex = 57
        Me.LPackaging_Material.Text = "52, 98, 385.00 ₹"
        '
        'LRental
        '
        Me.LRental.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRental.Appearance.Options.UseFont = True
        Me.LRental.Location = New System.Drawing.Point(102, 30)
        Me.LRental.Name = "LRental"
        Me.LRental.Size = New System.Drawing.Size(89, 19)
        Me.LRental.TabIndex = 55
        Me.LRental.Text = "52, 98, 385.00 ₹"
        '
        'LElectricityCost
        '
        Me.LElectricityCost.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LElectricityCost.Appearance.Options.UseFont = True
        Me.LElectricityCost.Location = New System.Drawing.Point(102, 55)
        Me.LElectricityCost.Name = "LElectricityCost"
        Me.LElectricityCost.Size = New System.Drawing.Size(89, 19)
        Me.LElectricityCost.TabIndex = 56
        Me.LElectricityCost.Text = "52, 98, 385.00 ₹"
        '
        'GroupControl12
        '
        Me.GroupControl12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GroupControl12.Appearance.Options.UseBackColor = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.CaptionImage = CType(resources.GetObject("GroupControl12.CaptionImage"), System.Drawing.Image)
        Me.GroupControl12.CaptionImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupControl12.Controls.Add(Me.Label13)
        Me.GroupControl12.Controls.Add(Me.Label14)
        Me.GroupControl12.Controls.Add(Me.Label9)
        Me.GroupControl12.Controls.Add(Me.Label10)
        Me.GroupControl12.Controls.Add(Me.LTranspotation_Cost)
        Me.GroupControl12.Controls.Add(Me.LStaffCost)
        Me.GroupControl12.Controls.Add(Me.LMarketing)
        Me.GroupControl12.Controls.Add(Me.LOtherCost)
        Me.GroupControl12.Location = New System.Drawing.Point(18, 92)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(824, 76)
        Me.GroupControl12.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label13.Location = New System.Drawing.Point(24, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 18)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Staff And HR:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label14.Location = New System.Drawing.Point(24, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "Transpotation:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label9.Location = New System.Drawing.Point(8, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 18)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "AdorConversion:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label10.Location = New System.Drawing.Point(25, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 36)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Other Cost:"
        '
        'LTranspotation_Cost
        '
        Me.LTranspotation_Cost.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTranspotation_Cost.Appearance.Options.UseFont = True
        Me.LTranspotation_Cost.Location = New System.Drawing.Point(110, 29)
        Me.LTranspotation_Cost.Name = "LTranspotation_Cost"
        Me.LTranspotation_Cost.Size = New System.Drawing.Size(89, 19)
        Me.LTranspotation_Cost.TabIndex = 62
        Me.LTranspotation_Cost.Text = "52, 98, 385.00 ₹"
        '
        'LStaffCost
        '
        Me.LStaffCost.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStaffCost.Appearance.Options.UseFont = True
        Me.LStaffCost.Location = New System.Drawing.Point(110, 4)
        Me.LStaffCost.Name = "LStaffCost"
        Me.LStaffCost.Size = New System.Drawing.Size(89, 19)
        Me.LStaffCost.TabIndex = 66
        Me.LStaffCost.Text = "52, 98, 385.00 ₹"
        '
        'LMarketing
        '
        Me.LMarketing.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMarketing.Appearance.Options.UseFont = True
        Me.LMarketing.Location = New System.Drawing.Point(110, 55)
        Me.LMarketing.Name = "LMarketing"
        Me.LMarketing.Size = New System.Drawing.Size(89, 19)
        Me.LMarketing.TabIndex = 64
        Me.LMarketing.Text = "52, 98, 385.00 ₹"
        '
        'LOtherCost
        '
        Me.LOtherCost.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOtherCost.Appearance.Options.UseFont = True
        Me.LOtherCost.Location = New System.Drawing.Point(110, 54)
        Me.LOtherCost.Name = "LOtherCost"
        Me.LOtherCost.Size = New System.Drawing.Size(89, 19)
        Me.LOtherCost.TabIndex = 65
        Me.LOtherCost.Text = "52, 98, 385.00 ₹"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl4.Controls.Add(Me.vImageBaseCost)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.GroupControl1)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 308)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(892, 222)
        Me.PanelControl4.TabIndex = 1
        '
        'vImageBaseCost
        '
        Me.vImageBaseCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vImageBaseCost.Location = New System.Drawing.Point(328, 36)
        Me.vImageBaseCost.Name = "vImageBaseCost"
        Me.vImageBaseCost.Size = New System.Drawing.Size(218, 173)
        Me.vImageBaseCost.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vImageBaseCost.TabIndex = 74
        Me.vImageBaseCost.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(290, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(296, 25)
        Me.LabelControl4.TabIndex = 72
        Me.LabelControl4.Text = "Cost Of Revenue & Profit Margin:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.CaptionImage = CType(resources.GetObject("GroupControl1.CaptionImage"), System.Drawing.Image)
        Me.GroupControl1.CaptionImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.LProfit)
        Me.GroupControl1.Controls.Add(Me.LPrice)
        Me.GroupControl1.Controls.Add(Me.LTax)
        Me.GroupControl1.Controls.Add(Me.LPlatformCharges)
        Me.GroupControl1.Location = New System.Drawing.Point(21, 36)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(300, 173)
        Me.GroupControl1.TabIndex = 70
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(73, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 18)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Price:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(4, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 18)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Tax Cost In Tallet:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(20, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 18)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Commission %:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(39, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 19)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "Net Profit:"
        '
        'LProfit
        '
        Me.LProfit.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LProfit.Appearance.Options.UseFont = True
        Me.LProfit.Location = New System.Drawing.Point(118, 81)
        Me.LProfit.Name = "LProfit"
        Me.LProfit.Size = New System.Drawing.Size(89, 19)
        Me.LProfit.TabIndex = 66
        Me.LProfit.Text = "52, 98, 385.00 ₹"
        '
        'LPrice
        '
        Me.LPrice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPrice.Appearance.Options.UseFont = True
        Me.LPrice.Location = New System.Drawing.Point(118, 4)
        Me.LPrice.Name = "LPrice"
        Me.LPrice.Size = New System.Drawing.Size(89, 19)
        Me.LPrice.TabIndex = 69
        Me.LPrice.Text = "52, 98, 385.00 ₹"
        '
        'LTax
        '
        Me.LTax.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTax.Appearance.Options.UseFont = True
        Me.LTax.Location = New System.Drawing.Point(118, 30)
        Me.LTax.Name = "LTax"
        Me.LTax.Size = New System.Drawing.Size(89, 19)
        Me.LTax.TabIndex = 67
        Me.LTax.Text = "52, 98, 385.00 ₹"
        '
        'LPlatformCharges
        '
        Me.LPlatformCharges.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPlatformCharges.Appearance.Options.UseFont = True
        Me.LPlatformCharges.Location = New System.Drawing.Point(118, 56)
        Me.LPlatformCharges.Name = "LPlatformCharges"
        Me.LPlatformCharges.Size = New System.Drawing.Size(89, 19)
        Me.LPlatformCharges.TabIndex = 68
        Me.LPlatformCharges.Text = "52, 98, 385.00 ₹"
        '
        'CostCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 627)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CostCalculator"
        Me.Text = "Cost Calculator"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.vImageBaseAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.vImageBaseCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LRawMaterial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPackaging_Material As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LRental As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LElectricityCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LTranspotation_Cost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LStaffCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LMarketing As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LOtherCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LProfit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LTax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPlatformCharges As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vImageBaseAmt As System.Windows.Forms.PictureBox
    Friend WithEvents vImageBaseCost As System.Windows.Forms.PictureBox
End Class
