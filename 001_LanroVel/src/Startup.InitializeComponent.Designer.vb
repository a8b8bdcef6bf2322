Partial Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.homepage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RepositoryItemSearchControl1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchControl()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem228 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem229 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem230 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem231 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem232 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem233 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem234 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem235 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem236 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem237 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem238 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem239 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem240 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem241 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem242 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem243 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem244 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem245 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem246 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem247 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem248 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem249 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem250 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem251 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem252 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem35 = New DevExpress.XtraBars.BarSubItem()
        Me.btnRGStart = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRGStop = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem253 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem254 = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.RightStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemSearchControl2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchControl()
        Me.BarButtonItem84 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem88 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem89 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem90 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem91 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem93 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem94 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem95 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem96 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem97 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem98 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.BarButtonItem99 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem100 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem101 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem102 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem103 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem104 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem105 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem106 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem107 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem108 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem109 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem111 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem110 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem112 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem113 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem114 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem115 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem116 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem117 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem118 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem119 = New DevExpress.XtraBars.BarButtonItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl2 = New DevExpress.Utils.FlyoutPanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem120 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem121 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem122 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem123 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem124 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem125 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem127 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem128 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItem126 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem129 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem130 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItem131 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem132 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.BarListItem2 = New DevExpress.XtraBars.BarListItem()
        Me.BarButtonItem133 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem134 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarButtonItem135 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem136 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem137 = New DevExpress.XtraBars.BarButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.FlyoutPanel3 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl3 = New DevExpress.Utils.FlyoutPanelControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarListItem3 = New DevExpress.XtraBars.BarListItem()
        Me.BarButtonItem139 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem140 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem141 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem142 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem143 = New DevExpress.XtraBars.BarButtonItem()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.RibbonGalleryBarItem2 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem145 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem146 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem152 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem149 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem153 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem154 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem155 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem156 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem157 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem18 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem147 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem158 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem159 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem19 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem160 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem161 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem162 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem20 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem148 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem163 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem164 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem144 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem150 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem151 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem165 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem166 = New DevExpress.XtraBars.BarButtonItem()
        Me.AdornerUIManager1 = New DevExpress.Utils.VisualEffects.AdornerUIManager(Me.components)
        Me.Badge1 = New DevExpress.Utils.VisualEffects.Badge()
        Me.BarButtonItem167 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem168 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem169 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem170 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem171 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem16 = New DevExpress.XtraBars.BarSubItem()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.BarButtonItem172 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem173 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem21 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem138 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem174 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem175 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem176 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem177 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroupInfo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem178 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem179 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem180 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem181 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem182 = New DevExpress.XtraBars.BarButtonItem()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItem183 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem184 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem185 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem17 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem186 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem22 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem187 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem188 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem189 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem190 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem191 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem192 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem193 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblCounter = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem194 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem195 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem196 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem197 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem198 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem23 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem24 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem25 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem26 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem200 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem201 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem27 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem199 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem202 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem28 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem203 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem204 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem205 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem206 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem207 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem208 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem209 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem210 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem29 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem212 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem213 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem214 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem211 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem30 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem215 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem216 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem31 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem217 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem218 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem219 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem220 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem32 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem221 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem222 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem223 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem224 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem33 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem225 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem226 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem34 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem227 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.edtDeleteOrder = New DevExpress.XtraBars.BarEditItem()
        Me.edtKeepSortApplied = New DevExpress.XtraBars.BarEditItem()
        Me.edtGroupSummary = New DevExpress.XtraBars.BarEditItem()
        Me.edtScrollByPixelInGroups = New DevExpress.XtraBars.BarEditItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.FlyoutPanel1.SuspendLayout()
        Me.FlyoutPanelControl1.SuspendLayout()
        Me.FlyoutPanel2.SuspendLayout()
        Me.FlyoutPanelControl2.SuspendLayout()
        Me.FlyoutPanel3.SuspendLayout()
        Me.FlyoutPanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarStaticItem1, Me.BarButtonItem2, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem7, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem16, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarEditItem3, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarSubItem6, Me.BarButtonItem35, Me.BarButtonItem15, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem8, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem47, Me.BarButtonItem50, Me.BarSubItem8, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem228, Me.BarButtonItem229, Me.BarButtonItem230, Me.BarButtonItem231, Me.BarButtonItem232, Me.BarButtonItem233, Me.BarButtonItem234, Me.BarButtonItem235, Me.BarButtonItem236, Me.BarButtonItem237, Me.BarButtonItem238, Me.BarButtonItem239, Me.BarButtonItem240, Me.BarButtonItem241, Me.BarButtonItem242, Me.BarButtonItem243, Me.BarButtonItem244, Me.BarButtonItem245, Me.BarButtonItem246, Me.BarButtonItem247, Me.BarButtonItem248, Me.BarButtonItem249, Me.BarButtonItem250, Me.BarButtonItem251, Me.BarButtonItem252, Me.BarSubItem35, Me.btnRGStart, Me.btnRGStop, Me.BarButtonItem253, Me.BarButtonItem254, Me.BarButtonItem38, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem64, Me.BarSubItem9, Me.BarButtonItem63, Me.BarButtonItem65, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem66, Me.BarButtonItem72, Me.BarSubItem10, Me.BarButtonItem67, Me.BarButtonItem73, Me.BarButtonItem75, Me.BarSubItem11, Me.BarButtonItem76, Me.BarButtonItem77, Me.BarButtonItem74, Me.RightStatus, Me.BarButtonItem78, Me.BarSubItem12, Me.BarButtonItem79, Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem82, Me.BarButtonItem83, Me.BarEditItem2, Me.BarButtonItem84, Me.BarButtonItem85, Me.BarButtonItem86, Me.BarButtonItem87, Me.BarButtonItem88, Me.BarSubItem13, Me.BarButtonItem89, Me.BarSubItem14, Me.BarButtonItem90, Me.BarButtonItem91, Me.BarButtonItem92, Me.BarButtonItem93, Me.BarButtonItem94, Me.BarButtonItem95, Me.BarButtonItem96, Me.BarSubItem15, Me.BarButtonItem97, Me.BarButtonItem98, Me.BarEditItem4, Me.BarButtonItem99, Me.BarButtonItem100, Me.BarButtonItem101, Me.BarButtonItem102, Me.BarButtonItem103, Me.BarButtonItem104, Me.BarButtonItem105, Me.BarButtonItem106, Me.BarButtonItem107, Me.BarButtonItem108, Me.BarButtonItem109, Me.BarSubItem2, Me.BarButtonItem111, Me.BarButtonItem110, Me.BarButtonItem46, Me.BarButtonItem112, Me.BarButtonItem113, Me.BarButtonItem114, Me.BarSubItem3, Me.BarButtonItem6, Me.BarButtonItem115, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarSubItem4, Me.BarButtonItem116, Me.BarButtonItem117, Me.BarSubItem5, Me.BarButtonItem45, Me.BarButtonItem118, Me.BarButtonItem119, Me.BarButtonItem120, Me.BarButtonItem121, Me.BarButtonItem122, Me.BarButtonItem123, Me.BarButtonItem124, Me.BarButtonItem125, Me.BarButtonItem127, Me.BarButtonItem128, Me.BarHeaderItem1, Me.BarButtonItem126, Me.BarSubItem7, Me.BarButtonItem129, Me.BarButtonItem130, Me.BarHeaderItem2, Me.BarButtonItem131, Me.BarButtonItem132, Me.BarListItem1, Me.BarListItem2, Me.BarButtonItem133, Me.BarButtonItem3, Me.BarButtonItem134, Me.BarButtonItem135, Me.BarButtonItem136, Me.BarButtonItem137, Me.BarListItem3, Me.BarButtonItem139, Me.BarButtonItem140, Me.BarButtonItem141, Me.BarButtonItem142, Me.BarButtonItem143, Me.BarButtonItem145, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonItem146, Me.BarButtonItem152, Me.BarSubItem1, Me.BarButtonItem149, Me.BarButtonItem153, Me.BarButtonItem154, Me.BarButtonItem155, Me.BarButtonItem156, Me.BarButtonItem157, Me.BarSubItem18, Me.BarButtonItem147, Me.BarButtonItem158, Me.BarButtonItem159, Me.BarSubItem19, Me.BarButtonItem160, Me.BarButtonItem161, Me.BarButtonItem162, Me.BarSubItem20, Me.BarButtonItem148, Me.BarButtonItem163, Me.BarButtonItem164, Me.BarButtonItem144, Me.BarButtonItem150, Me.BarButtonItem151, Me.BarButtonItem165, Me.BarButtonItem166, Me.BarButtonItem167, Me.BarButtonItem168, Me.BarButtonItem169, Me.BarButtonItem170, Me.BarButtonItem171, Me.BarSubItem16, Me.BarButtonItem172, Me.BarButtonItem173, Me.BarSubItem21, Me.BarButtonItem138, Me.BarButtonItem174, Me.BarButtonItem175, Me.BarButtonItem176, Me.BarButtonItem177, Me.BarButtonItem178, Me.BarButtonItem179, Me.BarButtonItem180, Me.BarButtonItem181, Me.BarButtonItem182, Me.BarHeaderItem3, Me.BarButtonItem183, Me.BarButtonItem184, Me.BarButtonItem185, Me.BarSubItem17, Me.BarButtonItem186, Me.BarSubItem22, Me.BarButtonItem187, Me.BarButtonItem188, Me.BarButtonItem189, Me.BarButtonItem190, Me.BarButtonItem191, Me.BarButtonItem192, Me.BarButtonItem193, Me.BarButtonItem194, Me.BarButtonItem195, Me.BarButtonItem196, Me.BarButtonItem197, Me.BarButtonItem198, Me.BarSubItem23, Me.BarSubItem24, Me.BarSubItem25, Me.BarSubItem26, Me.BarButtonItem200, Me.BarButtonItem201, Me.BarSubItem27, Me.BarButtonItem199, Me.BarButtonItem202, Me.BarSubItem28, Me.BarButtonItem203, Me.BarButtonItem204, Me.BarButtonItem205, Me.BarButtonItem206, Me.BarButtonItem207, Me.BarButtonItem208, Me.BarStaticItem2, Me.BarButtonItem209, Me.BarButtonItem210, Me.BarSubItem29, Me.BarButtonItem212, Me.BarButtonItem213, Me.BarButtonItem214, Me.BarButtonItem211, Me.BarSubItem30, Me.BarButtonItem215, Me.BarButtonItem216, Me.BarSubItem31, Me.BarButtonItem217, Me.BarButtonItem218, Me.BarButtonItem219, Me.BarButtonItem220, Me.BarSubItem32, Me.BarButtonItem221, Me.BarButtonItem222, Me.BarButtonItem223, Me.BarButtonItem224, Me.BarSubItem33, Me.BarButtonItem225, Me.BarButtonItem226, Me.BarSubItem34, Me.BarButtonItem227})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 306
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.homepage, Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchControl1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemSearchControl2, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.Size = New System.Drawing.Size(1100, 143)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Switch Company"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Total: 0"
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Manage Companies"
        Me.BarButtonItem2.Id = 3
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "No Action 9"
        Me.BarButtonItem9.Id = 6
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "New Customer"
        Me.BarButtonItem10.Id = 7
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "No Action 7"
        Me.BarButtonItem7.Id = 8
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Id = 9
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Id = 10
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "No Action 13"
        Me.BarButtonItem13.Id = 11
        Me.BarButtonItem13.Name = "BarButtonItem13"
        Me.BarButtonItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Radial Menu"
        Me.BarButtonItem14.Id = 12
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Purchase Invoices"
        Me.BarButtonItem16.Id = 13
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Id = 14
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Id = 15
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Id = 16
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Id = 17
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Id = 18
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "No Action 24"
        Me.BarButtonItem24.Id = 19
        Me.BarButtonItem24.Name = "BarButtonItem24"
        Me.BarButtonItem24.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "New Company"
        Me.BarButtonItem25.Id = 20
        Me.BarButtonItem25.Name = "BarButtonItem25"
        Me.BarButtonItem25.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Id = 21
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Id = 22
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Id = 23
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Id = 24
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Id = 25
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Id = 26
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Id = 27
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "Working"
        Me.BarEditItem3.Edit = Me.RepositoryItemPictureEdit2
        Me.BarEditItem3.Id = 28
        Me.BarEditItem3.Name = "BarEditItem3"
        Me.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Id = 29
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Id = 30
        Me.BarButtonItem34.Name = "BarButtonItem34"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Id = 31
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Id = 32
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Id = 33
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "Under Construction"
        Me.BarButtonItem36.Id = 34
        Me.BarButtonItem36.Name = "BarButtonItem36"
        Me.BarButtonItem36.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Id = 35
        Me.BarButtonItem37.Name = "BarButtonItem37"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Contacts"
        Me.BarButtonItem8.Id = 36
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "Receipts"
        Me.BarButtonItem39.Id = 37
        Me.BarButtonItem39.Name = "BarButtonItem39"
        Me.BarButtonItem39.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "No Action 40"
        Me.BarButtonItem40.Id = 38
        Me.BarButtonItem40.Name = "BarButtonItem40"
        Me.BarButtonItem40.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "No Action 41"
        Me.BarButtonItem41.Id = 39
        Me.BarButtonItem41.Name = "BarButtonItem41"
        Me.BarButtonItem41.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Id = 40
        Me.BarButtonItem42.Name = "BarButtonItem42"
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "Raise Error"
        Me.BarButtonItem43.Id = 41
        Me.BarButtonItem43.Name = "BarButtonItem43"
        Me.BarButtonItem43.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Id = 42
        Me.BarButtonItem44.Name = "BarButtonItem44"
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Id = 43
        Me.BarButtonItem47.Name = "BarButtonItem47"
        '
        'BarButtonItem50
        '
        Me.BarButtonItem50.Id = 44
        Me.BarButtonItem50.Name = "BarButtonItem50"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Id = 45
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Id = 46
        Me.BarButtonItem51.Name = "BarButtonItem51"
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Id = 47
        Me.BarButtonItem52.Name = "BarButtonItem52"
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Id = 48
        Me.BarButtonItem48.Name = "BarButtonItem48"
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Id = 49
        Me.BarButtonItem49.Name = "BarButtonItem49"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Bank"
        Me.BarButtonItem53.Id = 50
        Me.BarButtonItem53.Name = "BarButtonItem53"
        Me.BarButtonItem53.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "Monthly GST Returns"
        Me.BarButtonItem54.Id = 51
        Me.BarButtonItem54.Name = "BarButtonItem54"
        Me.BarButtonItem54.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem228
        '
        Me.BarButtonItem228.Caption = "Sales Return Category-wise E-mail"
        Me.BarButtonItem228.Id = 52
        Me.BarButtonItem228.Name = "BarButtonItem228"
        Me.BarButtonItem228.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem229
        '
        Me.BarButtonItem229.Caption = "Sales Return Date-wise E-mail"
        Me.BarButtonItem229.Id = 53
        Me.BarButtonItem229.Name = "BarButtonItem229"
        Me.BarButtonItem229.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem230
        '
        Me.BarButtonItem230.Caption = "Sales Return Category-wise"
        Me.BarButtonItem230.Id = 54
        Me.BarButtonItem230.Name = "BarButtonItem230"
        Me.BarButtonItem230.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem231
        '
        Me.BarButtonItem231.Caption = "Sales Return Date-wise"
        Me.BarButtonItem231.Id = 55
        Me.BarButtonItem231.Name = "BarButtonItem231"
        Me.BarButtonItem231.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem232
        '
        Me.BarButtonItem232.Caption = "Inventory Report"
        Me.BarButtonItem232.Id = 56
        Me.BarButtonItem232.Name = "BarButtonItem232"
        Me.BarButtonItem232.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem233
        '
        Me.BarButtonItem233.Caption = "Stock Closing Balance"
        Me.BarButtonItem233.Id = 57
        Me.BarButtonItem233.Name = "BarButtonItem233"
        Me.BarButtonItem233.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem234
        '
        Me.BarButtonItem234.Caption = "Stock Consumption"
        Me.BarButtonItem234.Id = 58
        Me.BarButtonItem234.Name = "BarButtonItem234"
        Me.BarButtonItem234.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem235
        '
        Me.BarButtonItem235.Caption = "Multi Price"
        Me.BarButtonItem235.Id = 59
        Me.BarButtonItem235.Name = "BarButtonItem235"
        Me.BarButtonItem235.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem236
        '
        Me.BarButtonItem236.Caption = "Category Price Lists"
        Me.BarButtonItem236.Id = 60
        Me.BarButtonItem236.Name = "BarButtonItem236"
        Me.BarButtonItem236.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem237
        '
        Me.BarButtonItem237.Caption = "Assign Price List"
        Me.BarButtonItem237.Id = 61
        Me.BarButtonItem237.Name = "BarButtonItem237"
        Me.BarButtonItem237.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem238
        '
        Me.BarButtonItem238.Caption = "Ledger Report"
        Me.BarButtonItem238.Id = 62
        Me.BarButtonItem238.Name = "BarButtonItem238"
        Me.BarButtonItem238.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem239
        '
        Me.BarButtonItem239.Caption = "Salesmen"
        Me.BarButtonItem239.Id = 63
        Me.BarButtonItem239.Name = "BarButtonItem239"
        Me.BarButtonItem239.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem240
        '
        Me.BarButtonItem240.Caption = "Salesman-wise Sales"
        Me.BarButtonItem240.Id = 64
        Me.BarButtonItem240.Name = "BarButtonItem240"
        Me.BarButtonItem240.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem241
        '
        Me.BarButtonItem241.Caption = "Salesman Item-wise"
        Me.BarButtonItem241.Id = 65
        Me.BarButtonItem241.Name = "BarButtonItem241"
        Me.BarButtonItem241.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem242
        '
        Me.BarButtonItem242.Caption = "Day End Report"
        Me.BarButtonItem242.Id = 66
        Me.BarButtonItem242.Name = "BarButtonItem242"
        Me.BarButtonItem242.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem243
        '
        Me.BarButtonItem243.Caption = "Change Password"
        Me.BarButtonItem243.Id = 67
        Me.BarButtonItem243.Name = "BarButtonItem243"
        Me.BarButtonItem243.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem244
        '
        Me.BarButtonItem244.Caption = "Daily Cash Counter"
        Me.BarButtonItem244.Id = 68
        Me.BarButtonItem244.Name = "BarButtonItem244"
        Me.BarButtonItem244.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem245
        '
        Me.BarButtonItem245.Caption = "Tables"
        Me.BarButtonItem245.Id = 69
        Me.BarButtonItem245.Name = "BarButtonItem245"
        Me.BarButtonItem245.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem246
        '
        Me.BarButtonItem246.Caption = "Captains"
        Me.BarButtonItem246.Id = 70
        Me.BarButtonItem246.Name = "BarButtonItem246"
        Me.BarButtonItem246.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem247
        '
        Me.BarButtonItem247.Caption = "Waiters"
        Me.BarButtonItem247.Id = 71
        Me.BarButtonItem247.Name = "BarButtonItem247"
        Me.BarButtonItem247.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem248
        '
        Me.BarButtonItem248.Caption = "Order Types"
        Me.BarButtonItem248.Id = 72
        Me.BarButtonItem248.Name = "BarButtonItem248"
        Me.BarButtonItem248.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem249
        '
        Me.BarButtonItem249.Caption = "Kitchen Printer"
        Me.BarButtonItem249.Id = 73
        Me.BarButtonItem249.Name = "BarButtonItem249"
        Me.BarButtonItem249.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem250
        '
        Me.BarButtonItem250.Caption = "Table Categories"
        Me.BarButtonItem250.Id = 74
        Me.BarButtonItem250.Name = "BarButtonItem250"
        Me.BarButtonItem250.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem251
        '
        Me.BarButtonItem251.Caption = "Backup Folder"
        Me.BarButtonItem251.Id = 75
        Me.BarButtonItem251.Name = "BarButtonItem251"
        Me.BarButtonItem251.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem252
        '
        Me.BarButtonItem252.Caption = "Recharge Grid Settings"
        Me.BarButtonItem252.Id = 76
        Me.BarButtonItem252.Name = "BarButtonItem252"
        Me.BarButtonItem252.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem35
        '
        Me.BarSubItem35.Id = 77
        Me.BarSubItem35.Name = "BarSubItem35"
        '
        'btnRGStart
        '
        Me.btnRGStart.Caption = "Start Link"
        Me.btnRGStart.Id = 78
        Me.btnRGStart.Name = "btnRGStart"
        Me.btnRGStart.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnRGStop
        '
        Me.btnRGStop.Caption = "Stop Link"
        Me.btnRGStop.Id = 79
        Me.btnRGStop.Name = "btnRGStop"
        Me.btnRGStop.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.btnRGStop.Enabled = False
        '
        'BarButtonItem253
        '
        Me.BarButtonItem253.Caption = "Recharge Grid"
        Me.BarButtonItem253.Id = 80
        Me.BarButtonItem253.Name = "BarButtonItem253"
        Me.BarButtonItem253.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem254
        '
        Me.BarButtonItem254.Caption = "Recharge Grid Log"
        Me.BarButtonItem254.Id = 81
        Me.BarButtonItem254.Name = "BarButtonItem254"
        Me.BarButtonItem254.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Id = 82
        Me.BarButtonItem38.Name = "BarButtonItem38"
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Id = 83
        Me.BarButtonItem55.Name = "BarButtonItem55"
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Id = 84
        Me.BarButtonItem56.Name = "BarButtonItem56"
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Id = 85
        Me.BarButtonItem57.Name = "BarButtonItem57"
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Id = 86
        Me.BarButtonItem58.Name = "BarButtonItem58"
        '
        'BarButtonItem59
        '
        Me.BarButtonItem59.Id = 87
        Me.BarButtonItem59.Name = "BarButtonItem59"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "Business Balances"
        Me.BarButtonItem60.Id = 88
        Me.BarButtonItem60.Name = "BarButtonItem60"
        Me.BarButtonItem60.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "Bank and Cash Book"
        Me.BarButtonItem61.Id = 89
        Me.BarButtonItem61.Name = "BarButtonItem61"
        Me.BarButtonItem61.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem62
        '
        Me.BarButtonItem62.Id = 90
        Me.BarButtonItem62.Name = "BarButtonItem62"
        '
        'BarButtonItem64
        '
        Me.BarButtonItem64.Id = 91
        Me.BarButtonItem64.Name = "BarButtonItem64"
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Id = 92
        Me.BarSubItem9.Name = "BarSubItem9"
        '
        'BarButtonItem63
        '
        Me.BarButtonItem63.Id = 93
        Me.BarButtonItem63.Name = "BarButtonItem63"
        '
        'BarButtonItem65
        '
        Me.BarButtonItem65.Id = 94
        Me.BarButtonItem65.Name = "BarButtonItem65"
        '
        'BarButtonItem68
        '
        Me.BarButtonItem68.Id = 95
        Me.BarButtonItem68.Name = "BarButtonItem68"
        '
        'BarButtonItem69
        '
        Me.BarButtonItem69.Id = 96
        Me.BarButtonItem69.Name = "BarButtonItem69"
        '
        'BarButtonItem70
        '
        Me.BarButtonItem70.Id = 97
        Me.BarButtonItem70.Name = "BarButtonItem70"
        '
        'BarButtonItem71
        '
        Me.BarButtonItem71.Id = 98
        Me.BarButtonItem71.Name = "BarButtonItem71"
        '
        'BarButtonItem66
        '
        Me.BarButtonItem66.Id = 99
        Me.BarButtonItem66.Name = "BarButtonItem66"
        '
        'BarButtonItem72
        '
        Me.BarButtonItem72.Id = 100
        Me.BarButtonItem72.Name = "BarButtonItem72"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Id = 101
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'BarButtonItem67
        '
        Me.BarButtonItem67.Id = 102
        Me.BarButtonItem67.Name = "BarButtonItem67"
        '
        'BarButtonItem73
        '
        Me.BarButtonItem73.Id = 103
        Me.BarButtonItem73.Name = "BarButtonItem73"
        '
        'BarButtonItem75
        '
        Me.BarButtonItem75.Id = 104
        Me.BarButtonItem75.Name = "BarButtonItem75"
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Id = 105
        Me.BarSubItem11.Name = "BarSubItem11"
        '
        'BarButtonItem76
        '
        Me.BarButtonItem76.Id = 106
        Me.BarButtonItem76.Name = "BarButtonItem76"
        '
        'BarButtonItem77
        '
        Me.BarButtonItem77.Id = 107
        Me.BarButtonItem77.Name = "BarButtonItem77"
        '
        'BarButtonItem74
        '
        Me.BarButtonItem74.Id = 108
        Me.BarButtonItem74.Name = "BarButtonItem74"
        '
        'RightStatus
        '
        Me.RightStatus.Caption = ""
        Me.RightStatus.Id = 109
        Me.RightStatus.Name = "RightStatus"
        '
        'BarButtonItem78
        '
        Me.BarButtonItem78.Id = 110
        Me.BarButtonItem78.Name = "BarButtonItem78"
        '
        'BarSubItem12
        '
        Me.BarSubItem12.Caption = "IP"
        Me.BarSubItem12.Id = 111
        Me.BarSubItem12.Name = "BarSubItem12"
        '
        'BarButtonItem79
        '
        Me.BarButtonItem79.Id = 112
        Me.BarButtonItem79.Name = "BarButtonItem79"
        '
        'BarButtonItem80
        '
        Me.BarButtonItem80.Id = 113
        Me.BarButtonItem80.Name = "BarButtonItem80"
        '
        'BarButtonItem81
        '
        Me.BarButtonItem81.Id = 114
        Me.BarButtonItem81.Name = "BarButtonItem81"
        '
        'BarButtonItem82
        '
        Me.BarButtonItem82.Id = 115
        Me.BarButtonItem82.Name = "BarButtonItem82"
        '
        'BarButtonItem83
        '
        Me.BarButtonItem83.Id = 116
        Me.BarButtonItem83.Name = "BarButtonItem83"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.RepositoryItemSearchControl2
        Me.BarEditItem2.Id = 117
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'BarButtonItem84
        '
        Me.BarButtonItem84.Caption = "New Bank Entry"
        Me.BarButtonItem84.Id = 118
        Me.BarButtonItem84.Name = "BarButtonItem84"
        Me.BarButtonItem84.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem85
        '
        Me.BarButtonItem85.Id = 119
        Me.BarButtonItem85.Name = "BarButtonItem85"
        '
        'BarButtonItem86
        '
        Me.BarButtonItem86.Id = 120
        Me.BarButtonItem86.Name = "BarButtonItem86"
        '
        'BarButtonItem87
        '
        Me.BarButtonItem87.Id = 121
        Me.BarButtonItem87.Name = "BarButtonItem87"
        '
        'BarButtonItem88
        '
        Me.BarButtonItem88.Id = 122
        Me.BarButtonItem88.Name = "BarButtonItem88"
        '
        'BarSubItem13
        '
        Me.BarSubItem13.Id = 123
        Me.BarSubItem13.Name = "BarSubItem13"
        '
        'BarButtonItem89
        '
        Me.BarButtonItem89.Id = 124
        Me.BarButtonItem89.Name = "BarButtonItem89"
        '
        'BarSubItem14
        '
        Me.BarSubItem14.Id = 125
        Me.BarSubItem14.Name = "BarSubItem14"
        '
        'BarButtonItem90
        '
        Me.BarButtonItem90.Id = 126
        Me.BarButtonItem90.Name = "BarButtonItem90"
        '
        'BarButtonItem91
        '
        Me.BarButtonItem91.Id = 127
        Me.BarButtonItem91.Name = "BarButtonItem91"
        '
        'BarButtonItem92
        '
        Me.BarButtonItem92.Id = 128
        Me.BarButtonItem92.Name = "BarButtonItem92"
        '
        'BarButtonItem93
        '
        Me.BarButtonItem93.Id = 129
        Me.BarButtonItem93.Name = "BarButtonItem93"
        '
        'BarButtonItem94
        '
        Me.BarButtonItem94.Id = 130
        Me.BarButtonItem94.Name = "BarButtonItem94"
        '
        'BarButtonItem95
        '
        Me.BarButtonItem95.Id = 131
        Me.BarButtonItem95.Name = "BarButtonItem95"
        '
        'BarButtonItem96
        '
        Me.BarButtonItem96.Id = 132
        Me.BarButtonItem96.Name = "BarButtonItem96"
        '
        'BarSubItem15
        '
        Me.BarSubItem15.Id = 133
        Me.BarSubItem15.Name = "BarSubItem15"
        '
        'BarButtonItem97
        '
        Me.BarButtonItem97.Id = 134
        Me.BarButtonItem97.Name = "BarButtonItem97"
        '
        'BarButtonItem98
        '
        Me.BarButtonItem98.Id = 135
        Me.BarButtonItem98.Name = "BarButtonItem98"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Caption = "Font Size"
        Me.BarEditItem4.Edit = Me.RepositoryItemZoomTrackBar1
        Me.BarEditItem4.EditValue = 8
        Me.BarEditItem4.Id = 136
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'BarButtonItem99
        '
        Me.BarButtonItem99.Caption = "New Item"
        Me.BarButtonItem99.Id = 137
        Me.BarButtonItem99.Name = "BarButtonItem99"
        Me.BarButtonItem99.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem100
        '
        Me.BarButtonItem100.Caption = "Manage Items"
        Me.BarButtonItem100.Id = 138
        Me.BarButtonItem100.Name = "BarButtonItem100"
        Me.BarButtonItem100.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem101
        '
        Me.BarButtonItem101.Caption = "Inventory"
        Me.BarButtonItem101.Id = 139
        Me.BarButtonItem101.Name = "BarButtonItem101"
        Me.BarButtonItem101.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem102
        '
        Me.BarButtonItem102.Id = 140
        Me.BarButtonItem102.Name = "BarButtonItem102"
        '
        'BarButtonItem103
        '
        Me.BarButtonItem103.Id = 141
        Me.BarButtonItem103.Name = "BarButtonItem103"
        '
        'BarButtonItem104
        '
        Me.BarButtonItem104.Id = 142
        Me.BarButtonItem104.Name = "BarButtonItem104"
        '
        'BarButtonItem105
        '
        Me.BarButtonItem105.Id = 143
        Me.BarButtonItem105.Name = "BarButtonItem105"
        '
        'BarButtonItem106
        '
        Me.BarButtonItem106.Id = 144
        Me.BarButtonItem106.Name = "BarButtonItem106"
        '
        'BarButtonItem107
        '
        Me.BarButtonItem107.Id = 145
        Me.BarButtonItem107.Name = "BarButtonItem107"
        '
        'BarButtonItem108
        '
        Me.BarButtonItem108.Id = 146
        Me.BarButtonItem108.Name = "BarButtonItem108"
        '
        'BarButtonItem109
        '
        Me.BarButtonItem109.Caption = "Expenses"
        Me.BarButtonItem109.Id = 147
        Me.BarButtonItem109.Name = "BarButtonItem109"
        Me.BarButtonItem109.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Id = 148
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem111
        '
        Me.BarButtonItem111.Id = 149
        Me.BarButtonItem111.Name = "BarButtonItem111"
        '
        'BarButtonItem110
        '
        Me.BarButtonItem110.Id = 150
        Me.BarButtonItem110.Name = "BarButtonItem110"
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Id = 151
        Me.BarButtonItem46.Name = "BarButtonItem46"
        '
        'BarButtonItem112
        '
        Me.BarButtonItem112.Id = 152
        Me.BarButtonItem112.Name = "BarButtonItem112"
        '
        'BarButtonItem113
        '
        Me.BarButtonItem113.Id = 153
        Me.BarButtonItem113.Name = "BarButtonItem113"
        '
        'BarButtonItem114
        '
        Me.BarButtonItem114.Id = 154
        Me.BarButtonItem114.Name = "BarButtonItem114"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "No Action"
        Me.BarSubItem3.Id = 155
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem24), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem40), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem41), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem45), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem131), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem132), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem138), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem157)})
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Id = 156
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem115
        '
        Me.BarButtonItem115.Id = 157
        Me.BarButtonItem115.Name = "BarButtonItem115"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Id = 158
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Id = 159
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Id = 160
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarButtonItem116
        '
        Me.BarButtonItem116.Id = 161
        Me.BarButtonItem116.Name = "BarButtonItem116"
        '
        'BarButtonItem117
        '
        Me.BarButtonItem117.Id = 162
        Me.BarButtonItem117.Name = "BarButtonItem117"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Id = 163
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "No Action 45"
        Me.BarButtonItem45.Id = 164
        Me.BarButtonItem45.Name = "BarButtonItem45"
        Me.BarButtonItem45.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem118
        '
        Me.BarButtonItem118.Id = 165
        Me.BarButtonItem118.Name = "BarButtonItem118"
        '
        'BarButtonItem119
        '
        Me.BarButtonItem119.Id = 166
        Me.BarButtonItem119.Name = "BarButtonItem119"
        '
        'BarButtonItem120
        '
        Me.BarButtonItem120.Id = 167
        Me.BarButtonItem120.Name = "BarButtonItem120"
        '
        'BarButtonItem121
        '
        Me.BarButtonItem121.Id = 168
        Me.BarButtonItem121.Name = "BarButtonItem121"
        '
        'BarButtonItem122
        '
        Me.BarButtonItem122.Id = 169
        Me.BarButtonItem122.Name = "BarButtonItem122"
        '
        'BarButtonItem123
        '
        Me.BarButtonItem123.Id = 170
        Me.BarButtonItem123.Name = "BarButtonItem123"
        '
        'BarButtonItem124
        '
        Me.BarButtonItem124.Id = 171
        Me.BarButtonItem124.Name = "BarButtonItem124"
        '
        'BarButtonItem125
        '
        Me.BarButtonItem125.Id = 172
        Me.BarButtonItem125.Name = "BarButtonItem125"
        '
        'BarButtonItem127
        '
        Me.BarButtonItem127.Id = 173
        Me.BarButtonItem127.Name = "BarButtonItem127"
        '
        'BarButtonItem128
        '
        Me.BarButtonItem128.Id = 174
        Me.BarButtonItem128.Name = "BarButtonItem128"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Id = 175
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'BarButtonItem126
        '
        Me.BarButtonItem126.Id = 176
        Me.BarButtonItem126.Name = "BarButtonItem126"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Id = 177
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'BarButtonItem129
        '
        Me.BarButtonItem129.Id = 178
        Me.BarButtonItem129.Name = "BarButtonItem129"
        '
        'BarButtonItem130
        '
        Me.BarButtonItem130.Caption = "New Contact"
        Me.BarButtonItem130.Id = 179
        Me.BarButtonItem130.Name = "BarButtonItem130"
        Me.BarButtonItem130.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarHeaderItem2
        '
        Me.BarHeaderItem2.Id = 180
        Me.BarHeaderItem2.Name = "BarHeaderItem2"
        '
        'BarButtonItem131
        '
        Me.BarButtonItem131.Caption = "No Action 131"
        Me.BarButtonItem131.Id = 181
        Me.BarButtonItem131.Name = "BarButtonItem131"
        Me.BarButtonItem131.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem132
        '
        Me.BarButtonItem132.Caption = "No Action 132"
        Me.BarButtonItem132.Id = 182
        Me.BarButtonItem132.Name = "BarButtonItem132"
        Me.BarButtonItem132.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarListItem1
        '
        Me.BarListItem1.Id = 183
        Me.BarListItem1.Name = "BarListItem1"
        '
        'BarListItem2
        '
        Me.BarListItem2.Id = 184
        Me.BarListItem2.Name = "BarListItem2"
        '
        'BarButtonItem133
        '
        Me.BarButtonItem133.Caption = "Sale Invoices"
        Me.BarButtonItem133.Id = 185
        Me.BarButtonItem133.Name = "BarButtonItem133"
        Me.BarButtonItem133.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "HSN/SAC Codes"
        Me.BarButtonItem3.Id = 186
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem134
        '
        Me.BarButtonItem134.Caption = "Notifications"
        Me.BarButtonItem134.Id = 187
        Me.BarButtonItem134.Name = "BarButtonItem134"
        Me.BarButtonItem134.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem134.Tag = 0
        '
        'BarButtonItem135
        '
        Me.BarButtonItem135.Id = 188
        Me.BarButtonItem135.Name = "BarButtonItem135"
        '
        'BarButtonItem136
        '
        Me.BarButtonItem136.Id = 189
        Me.BarButtonItem136.Name = "BarButtonItem136"
        '
        'BarButtonItem137
        '
        Me.BarButtonItem137.Caption = "Add Notification"
        Me.BarButtonItem137.Id = 190
        Me.BarButtonItem137.Name = "BarButtonItem137"
        Me.BarButtonItem137.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarListItem3
        '
        Me.BarListItem3.Id = 191
        Me.BarListItem3.Name = "BarListItem3"
        '
        'BarButtonItem139
        '
        Me.BarButtonItem139.Caption = "Empty Message"
        Me.BarButtonItem139.Id = 192
        Me.BarButtonItem139.Name = "BarButtonItem139"
        Me.BarButtonItem139.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem140
        '
        Me.BarButtonItem140.Id = 193
        Me.BarButtonItem140.Name = "BarButtonItem140"
        '
        'BarButtonItem141
        '
        Me.BarButtonItem141.Id = 194
        Me.BarButtonItem141.Name = "BarButtonItem141"
        '
        'BarButtonItem142
        '
        Me.BarButtonItem142.Id = 195
        Me.BarButtonItem142.Name = "BarButtonItem142"
        '
        'BarButtonItem143
        '
        Me.BarButtonItem143.Id = 196
        Me.BarButtonItem143.Name = "BarButtonItem143"
        '
        'BarButtonItem145
        '
        Me.BarButtonItem145.Id = 197
        Me.BarButtonItem145.Name = "BarButtonItem145"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Id = 198
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Id = 199
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarButtonItem146
        '
        Me.BarButtonItem146.Id = 200
        Me.BarButtonItem146.Name = "BarButtonItem146"
        '
        'BarButtonItem152
        '
        Me.BarButtonItem152.Caption = "Message Templates"
        Me.BarButtonItem152.Id = 201
        Me.BarButtonItem152.Name = "BarButtonItem152"
        Me.BarButtonItem152.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Id = 202
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem149
        '
        Me.BarButtonItem149.Caption = "Receipt SMS"
        Me.BarButtonItem149.Id = 203
        Me.BarButtonItem149.Name = "BarButtonItem149"
        Me.BarButtonItem149.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem153
        '
        Me.BarButtonItem153.Caption = "Receipt E-mail"
        Me.BarButtonItem153.Id = 204
        Me.BarButtonItem153.Name = "BarButtonItem153"
        Me.BarButtonItem153.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem154
        '
        Me.BarButtonItem154.Caption = "Design Receipt"
        Me.BarButtonItem154.Id = 205
        Me.BarButtonItem154.Name = "BarButtonItem154"
        Me.BarButtonItem154.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem155
        '
        Me.BarButtonItem155.Id = 206
        Me.BarButtonItem155.Name = "BarButtonItem155"
        '
        'BarButtonItem156
        '
        Me.BarButtonItem156.Id = 207
        Me.BarButtonItem156.Name = "BarButtonItem156"
        '
        'BarButtonItem157
        '
        Me.BarButtonItem157.Caption = "No Action 157"
        Me.BarButtonItem157.Id = 208
        Me.BarButtonItem157.Name = "BarButtonItem157"
        Me.BarButtonItem157.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem18
        '
        Me.BarSubItem18.Id = 209
        Me.BarSubItem18.Name = "BarSubItem18"
        '
        'BarButtonItem147
        '
        Me.BarButtonItem147.Caption = "Business Balance SMS"
        Me.BarButtonItem147.Id = 210
        Me.BarButtonItem147.Name = "BarButtonItem147"
        Me.BarButtonItem147.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem158
        '
        Me.BarButtonItem158.Caption = "Business Balance E-mail"
        Me.BarButtonItem158.Id = 211
        Me.BarButtonItem158.Name = "BarButtonItem158"
        Me.BarButtonItem158.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem159
        '
        Me.BarButtonItem159.Caption = "Design Ledger"
        Me.BarButtonItem159.Id = 212
        Me.BarButtonItem159.Name = "BarButtonItem159"
        Me.BarButtonItem159.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem19
        '
        Me.BarSubItem19.Id = 213
        Me.BarSubItem19.Name = "BarSubItem19"
        '
        'BarButtonItem160
        '
        Me.BarButtonItem160.Caption = "Expense SMS"
        Me.BarButtonItem160.Id = 214
        Me.BarButtonItem160.Name = "BarButtonItem160"
        Me.BarButtonItem160.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem161
        '
        Me.BarButtonItem161.Caption = "Expense E-mail"
        Me.BarButtonItem161.Id = 215
        Me.BarButtonItem161.Name = "BarButtonItem161"
        Me.BarButtonItem161.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem162
        '
        Me.BarButtonItem162.Caption = "Design Expense"
        Me.BarButtonItem162.Id = 216
        Me.BarButtonItem162.Name = "BarButtonItem162"
        Me.BarButtonItem162.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem20
        '
        Me.BarSubItem20.Id = 217
        Me.BarSubItem20.Name = "BarSubItem20"
        '
        'BarButtonItem148
        '
        Me.BarButtonItem148.Caption = "Sale Invoice SMS"
        Me.BarButtonItem148.Id = 218
        Me.BarButtonItem148.Name = "BarButtonItem148"
        Me.BarButtonItem148.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem163
        '
        Me.BarButtonItem163.Caption = "Sale Invoice E-mail"
        Me.BarButtonItem163.Id = 219
        Me.BarButtonItem163.Name = "BarButtonItem163"
        Me.BarButtonItem163.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem164
        '
        Me.BarButtonItem164.Caption = "Design Sale Invoice"
        Me.BarButtonItem164.Id = 220
        Me.BarButtonItem164.Name = "BarButtonItem164"
        Me.BarButtonItem164.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem144
        '
        Me.BarButtonItem144.Id = 221
        Me.BarButtonItem144.Name = "BarButtonItem144"
        '
        'BarButtonItem150
        '
        Me.BarButtonItem150.Id = 222
        Me.BarButtonItem150.Name = "BarButtonItem150"
        '
        'BarButtonItem151
        '
        Me.BarButtonItem151.Id = 223
        Me.BarButtonItem151.Name = "BarButtonItem151"
        '
        'BarButtonItem165
        '
        Me.BarButtonItem165.Id = 224
        Me.BarButtonItem165.Name = "BarButtonItem165"
        '
        'BarButtonItem166
        '
        Me.BarButtonItem166.Id = 225
        Me.BarButtonItem166.Name = "BarButtonItem166"
        '
        'BarButtonItem167
        '
        Me.BarButtonItem167.Caption = "New Business"
        Me.BarButtonItem167.Id = 226
        Me.BarButtonItem167.Name = "BarButtonItem167"
        Me.BarButtonItem167.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem168
        '
        Me.BarButtonItem168.Caption = "New Receipt"
        Me.BarButtonItem168.Id = 227
        Me.BarButtonItem168.Name = "BarButtonItem168"
        Me.BarButtonItem168.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem169
        '
        Me.BarButtonItem169.Caption = "Add Item"
        Me.BarButtonItem169.Id = 228
        Me.BarButtonItem169.Name = "BarButtonItem169"
        Me.BarButtonItem169.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem170
        '
        Me.BarButtonItem170.Id = 229
        Me.BarButtonItem170.Name = "BarButtonItem170"
        '
        'BarButtonItem171
        '
        Me.BarButtonItem171.Id = 230
        Me.BarButtonItem171.Name = "BarButtonItem171"
        '
        'BarSubItem16
        '
        Me.BarSubItem16.Id = 231
        Me.BarSubItem16.Name = "BarSubItem16"
        '
        'BarButtonItem172
        '
        Me.BarButtonItem172.Caption = "New Purchase Expense"
        Me.BarButtonItem172.Id = 232
        Me.BarButtonItem172.Name = "BarButtonItem172"
        Me.BarButtonItem172.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem173
        '
        Me.BarButtonItem173.Caption = "New Local Expense"
        Me.BarButtonItem173.Id = 233
        Me.BarButtonItem173.Name = "BarButtonItem173"
        Me.BarButtonItem173.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem21
        '
        Me.BarSubItem21.Id = 234
        Me.BarSubItem21.Name = "BarSubItem21"
        '
        'BarButtonItem138
        '
        Me.BarButtonItem138.Caption = "No Action 138"
        Me.BarButtonItem138.Id = 235
        Me.BarButtonItem138.Name = "BarButtonItem138"
        Me.BarButtonItem138.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem174
        '
        Me.BarButtonItem174.Id = 236
        Me.BarButtonItem174.Name = "BarButtonItem174"
        '
        'BarButtonItem175
        '
        Me.BarButtonItem175.Caption = "Design POS Invoice"
        Me.BarButtonItem175.Id = 237
        Me.BarButtonItem175.Name = "BarButtonItem175"
        Me.BarButtonItem175.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem176
        '
        Me.BarButtonItem176.Caption = "Open POS Counter"
        Me.BarButtonItem176.Id = 238
        Me.BarButtonItem176.Name = "BarButtonItem176"
        Me.BarButtonItem176.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem177
        '
        Me.BarButtonItem177.Caption = "Go to POS"
        Me.BarButtonItem177.Id = 239
        Me.BarButtonItem177.Name = "BarButtonItem177"
        Me.BarButtonItem177.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem178
        '
        Me.BarButtonItem178.Caption = "Info"
        Me.BarButtonItem178.Id = 240
        Me.BarButtonItem178.Name = "BarButtonItem178"
        Me.BarButtonItem178.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem179
        '
        Me.BarButtonItem179.Caption = "Backup"
        Me.BarButtonItem179.Id = 241
        Me.BarButtonItem179.Name = "BarButtonItem179"
        Me.BarButtonItem179.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem180
        '
        Me.BarButtonItem180.Caption = "Options"
        Me.BarButtonItem180.Id = 242
        Me.BarButtonItem180.Name = "BarButtonItem180"
        Me.BarButtonItem180.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem181
        '
        Me.BarButtonItem181.Caption = "Account"
        Me.BarButtonItem181.Id = 243
        Me.BarButtonItem181.Name = "BarButtonItem181"
        Me.BarButtonItem181.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem182
        '
        Me.BarButtonItem182.Caption = "Help"
        Me.BarButtonItem182.Id = 244
        Me.BarButtonItem182.Name = "BarButtonItem182"
        Me.BarButtonItem182.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarHeaderItem3
        '
        Me.BarHeaderItem3.Id = 245
        Me.BarHeaderItem3.Name = "BarHeaderItem3"
        '
        'BarButtonItem183
        '
        Me.BarButtonItem183.Caption = "E-mail Settings"
        Me.BarButtonItem183.Id = 246
        Me.BarButtonItem183.Name = "BarButtonItem183"
        Me.BarButtonItem183.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem184
        '
        Me.BarButtonItem184.Caption = "SMS Settings"
        Me.BarButtonItem184.Id = 247
        Me.BarButtonItem184.Name = "BarButtonItem184"
        Me.BarButtonItem184.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem185
        '
        Me.BarButtonItem185.Caption = "Banks"
        Me.BarButtonItem185.Id = 248
        Me.BarButtonItem185.Name = "BarButtonItem185"
        Me.BarButtonItem185.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem17
        '
        Me.BarSubItem17.Id = 249
        Me.BarSubItem17.Name = "BarSubItem17"
        '
        'BarButtonItem186
        '
        Me.BarButtonItem186.Id = 250
        Me.BarButtonItem186.Name = "BarButtonItem186"
        '
        'BarSubItem22
        '
        Me.BarSubItem22.Id = 251
        Me.BarSubItem22.Name = "BarSubItem22"
        '
        'BarButtonItem187
        '
        Me.BarButtonItem187.Id = 252
        Me.BarButtonItem187.Name = "BarButtonItem187"
        '
        'BarButtonItem188
        '
        Me.BarButtonItem188.Id = 253
        Me.BarButtonItem188.Name = "BarButtonItem188"
        '
        'BarButtonItem189
        '
        Me.BarButtonItem189.Caption = "Design Bank Ledger"
        Me.BarButtonItem189.Id = 254
        Me.BarButtonItem189.Name = "BarButtonItem189"
        Me.BarButtonItem189.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem190
        '
        Me.BarButtonItem190.Caption = "FTP Backup Account"
        Me.BarButtonItem190.Id = 255
        Me.BarButtonItem190.Name = "BarButtonItem190"
        Me.BarButtonItem190.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem191
        '
        Me.BarButtonItem191.Caption = "Production Recipes"
        Me.BarButtonItem191.Id = 256
        Me.BarButtonItem191.Name = "BarButtonItem191"
        Me.BarButtonItem191.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem192
        '
        Me.BarButtonItem192.Caption = "Finish Production"
        Me.BarButtonItem192.Id = 257
        Me.BarButtonItem192.Name = "BarButtonItem192"
        Me.BarButtonItem192.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem193
        '
        Me.BarButtonItem193.Caption = "Billing Counter"
        Me.BarButtonItem193.Id = 258
        Me.BarButtonItem193.Name = "BarButtonItem193"
        Me.BarButtonItem193.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem194
        '
        Me.BarButtonItem194.Caption = "Counter Cash Report"
        Me.BarButtonItem194.Id = 259
        Me.BarButtonItem194.Name = "BarButtonItem194"
        Me.BarButtonItem194.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem195
        '
        Me.BarButtonItem195.Caption = "Delivery Challans"
        Me.BarButtonItem195.Id = 260
        Me.BarButtonItem195.Name = "BarButtonItem195"
        Me.BarButtonItem195.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem196
        '
        Me.BarButtonItem196.Caption = "Quotations"
        Me.BarButtonItem196.Id = 261
        Me.BarButtonItem196.Name = "BarButtonItem196"
        Me.BarButtonItem196.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem197
        '
        Me.BarButtonItem197.Caption = "Import Items"
        Me.BarButtonItem197.Id = 262
        Me.BarButtonItem197.Name = "BarButtonItem197"
        Me.BarButtonItem197.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem198
        '
        Me.BarButtonItem198.Id = 263
        Me.BarButtonItem198.Name = "BarButtonItem198"
        '
        'BarSubItem23
        '
        Me.BarSubItem23.Id = 264
        Me.BarSubItem23.Name = "BarSubItem23"
        '
        'BarSubItem24
        '
        Me.BarSubItem24.Id = 265
        Me.BarSubItem24.Name = "BarSubItem24"
        '
        'BarSubItem25
        '
        Me.BarSubItem25.Id = 266
        Me.BarSubItem25.Name = "BarSubItem25"
        '
        'BarSubItem26
        '
        Me.BarSubItem26.Id = 267
        Me.BarSubItem26.Name = "BarSubItem26"
        '
        'BarButtonItem200
        '
        Me.BarButtonItem200.Caption = "Current Balance SMS"
        Me.BarButtonItem200.Id = 268
        Me.BarButtonItem200.Name = "BarButtonItem200"
        Me.BarButtonItem200.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem201
        '
        Me.BarButtonItem201.Caption = "Current Balance E-mail"
        Me.BarButtonItem201.Id = 269
        Me.BarButtonItem201.Name = "BarButtonItem201"
        Me.BarButtonItem201.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem27
        '
        Me.BarSubItem27.Id = 270
        Me.BarSubItem27.Name = "BarSubItem27"
        '
        'BarButtonItem199
        '
        Me.BarButtonItem199.Caption = "Closing Balance SMS"
        Me.BarButtonItem199.Id = 271
        Me.BarButtonItem199.Name = "BarButtonItem199"
        Me.BarButtonItem199.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem202
        '
        Me.BarButtonItem202.Caption = "Closing Balance E-mail"
        Me.BarButtonItem202.Id = 272
        Me.BarButtonItem202.Name = "BarButtonItem202"
        Me.BarButtonItem202.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem28
        '
        Me.BarSubItem28.Id = 273
        Me.BarSubItem28.Name = "BarSubItem28"
        '
        'BarButtonItem203
        '
        Me.BarButtonItem203.Caption = "Sales Item-wise"
        Me.BarButtonItem203.Id = 274
        Me.BarButtonItem203.Name = "BarButtonItem203"
        Me.BarButtonItem203.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem204
        '
        Me.BarButtonItem204.Caption = "Sales Category-wise"
        Me.BarButtonItem204.Id = 275
        Me.BarButtonItem204.Name = "BarButtonItem204"
        Me.BarButtonItem204.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem205
        '
        Me.BarButtonItem205.Caption = "Sales Item-wise E-mail"
        Me.BarButtonItem205.Id = 276
        Me.BarButtonItem205.Name = "BarButtonItem205"
        Me.BarButtonItem205.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem206
        '
        Me.BarButtonItem206.Caption = "Sales Category-wise E-mail"
        Me.BarButtonItem206.Id = 277
        Me.BarButtonItem206.Name = "BarButtonItem206"
        Me.BarButtonItem206.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem207
        '
        Me.BarButtonItem207.Caption = "Sales Date-wise E-mail"
        Me.BarButtonItem207.Id = 278
        Me.BarButtonItem207.Name = "BarButtonItem207"
        Me.BarButtonItem207.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem208
        '
        Me.BarButtonItem208.Caption = "Sales Date-wise"
        Me.BarButtonItem208.Id = 279
        Me.BarButtonItem208.Name = "BarButtonItem208"
        Me.BarButtonItem208.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = ""
        Me.BarStaticItem2.Id = 280
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'BarButtonItem209
        '
        Me.BarButtonItem209.Caption = "Import Contacts"
        Me.BarButtonItem209.Id = 281
        Me.BarButtonItem209.Name = "BarButtonItem209"
        Me.BarButtonItem209.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem210
        '
        Me.BarButtonItem210.Id = 282
        Me.BarButtonItem210.Name = "BarButtonItem210"
        '
        'BarSubItem29
        '
        Me.BarSubItem29.Id = 283
        Me.BarSubItem29.Name = "BarSubItem29"
        '
        'BarButtonItem212
        '
        Me.BarButtonItem212.Caption = "Purchase Item-wise"
        Me.BarButtonItem212.Id = 284
        Me.BarButtonItem212.Name = "BarButtonItem212"
        Me.BarButtonItem212.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem213
        '
        Me.BarButtonItem213.Caption = "Purchase Category-wise"
        Me.BarButtonItem213.Id = 285
        Me.BarButtonItem213.Name = "BarButtonItem213"
        Me.BarButtonItem213.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem214
        '
        Me.BarButtonItem214.Caption = "Purchase Date-wise"
        Me.BarButtonItem214.Id = 286
        Me.BarButtonItem214.Name = "BarButtonItem214"
        Me.BarButtonItem214.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem211
        '
        Me.BarButtonItem211.Id = 287
        Me.BarButtonItem211.Name = "BarButtonItem211"
        '
        'BarSubItem30
        '
        Me.BarSubItem30.Id = 288
        Me.BarSubItem30.Name = "BarSubItem30"
        '
        'BarButtonItem215
        '
        Me.BarButtonItem215.Caption = "Item Sales Matrix"
        Me.BarButtonItem215.Id = 289
        Me.BarButtonItem215.Name = "BarButtonItem215"
        Me.BarButtonItem215.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem216
        '
        Me.BarButtonItem216.Caption = "Item Purchase Matrix"
        Me.BarButtonItem216.Id = 290
        Me.BarButtonItem216.Name = "BarButtonItem216"
        Me.BarButtonItem216.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem31
        '
        Me.BarSubItem31.Id = 291
        Me.BarSubItem31.Name = "BarSubItem31"
        '
        'BarButtonItem217
        '
        Me.BarButtonItem217.Caption = "Purchase Item-wise E-mail"
        Me.BarButtonItem217.Id = 292
        Me.BarButtonItem217.Name = "BarButtonItem217"
        Me.BarButtonItem217.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem218
        '
        Me.BarButtonItem218.Caption = "Purchase Category-wise E-mail"
        Me.BarButtonItem218.Id = 293
        Me.BarButtonItem218.Name = "BarButtonItem218"
        Me.BarButtonItem218.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem219
        '
        Me.BarButtonItem219.Caption = "Purchase Date-wise E-mail"
        Me.BarButtonItem219.Id = 294
        Me.BarButtonItem219.Name = "BarButtonItem219"
        Me.BarButtonItem219.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem220
        '
        Me.BarButtonItem220.Id = 295
        Me.BarButtonItem220.Name = "BarButtonItem220"
        '
        'BarSubItem32
        '
        Me.BarSubItem32.Id = 296
        Me.BarSubItem32.Name = "BarSubItem32"
        '
        'BarButtonItem221
        '
        Me.BarButtonItem221.Caption = "Monthly Customer Turnover"
        Me.BarButtonItem221.Id = 297
        Me.BarButtonItem221.Name = "BarButtonItem221"
        Me.BarButtonItem221.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem222
        '
        Me.BarButtonItem222.Caption = "Customer Product Matrix"
        Me.BarButtonItem222.Id = 298
        Me.BarButtonItem222.Name = "BarButtonItem222"
        Me.BarButtonItem222.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem223
        '
        Me.BarButtonItem223.Caption = "Purchase Orders"
        Me.BarButtonItem223.Id = 299
        Me.BarButtonItem223.Name = "BarButtonItem223"
        Me.BarButtonItem223.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem224
        '
        Me.BarButtonItem224.Caption = "Sale Returns"
        Me.BarButtonItem224.Id = 300
        Me.BarButtonItem224.Name = "BarButtonItem224"
        Me.BarButtonItem224.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem33
        '
        Me.BarSubItem33.Id = 301
        Me.BarSubItem33.Name = "BarSubItem33"
        '
        'BarButtonItem225
        '
        Me.BarButtonItem225.Caption = "Sales Return Item-wise"
        Me.BarButtonItem225.Id = 302
        Me.BarButtonItem225.Name = "BarButtonItem225"
        Me.BarButtonItem225.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem226
        '
        Me.BarButtonItem226.Id = 303
        Me.BarButtonItem226.Name = "BarButtonItem226"
        '
        'BarSubItem34
        '
        Me.BarSubItem34.Id = 304
        Me.BarSubItem34.Name = "BarSubItem34"
        '
        'BarButtonItem227
        '
        Me.BarButtonItem227.Caption = "Sales Return Item-wise E-mail"
        Me.BarButtonItem227.Id = 305
        Me.BarButtonItem227.Name = "BarButtonItem227"
        Me.BarButtonItem227.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'homepage
        '
        Me.homepage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroupInfo, Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup5, Me.RibbonPageGroup15, Me.RibbonPageGroup12})
        Me.homepage.Name = "homepage"
        Me.homepage.Text = "Home"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Sales and Purchase"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup11, Me.RibbonPageGroup13})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports and Settings"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Company"
        '
        'RibbonPageGroupInfo
        '
        Me.RibbonPageGroupInfo.AllowTextClipping = False
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem178)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem181)
        Me.RibbonPageGroupInfo.Name = "RibbonPageGroupInfo"
        Me.RibbonPageGroupInfo.ShowCaptionButton = False
        Me.RibbonPageGroupInfo.Text = "Account"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.AllowTextClipping = False
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem168)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem109)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem172)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem173)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem185)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem84)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem238)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        Me.RibbonPageGroup9.Text = "Accounts"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem130)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem167)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem209)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Contacts"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem176)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem177)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "POS"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.AllowTextClipping = False
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem134)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem137)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        Me.RibbonPageGroup15.Text = "Notifications"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.AllowTextClipping = False
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem178)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem181)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem179)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem251)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem190)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem180)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem182)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem243)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarEditItem4)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarSubItem12)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem139)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        Me.RibbonPageGroup12.Text = "Tools"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem133)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem224)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem196)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem195)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem239)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Sales"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem223)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.edtDeleteOrder)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.edtKeepSortApplied)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.edtGroupSummary)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.edtScrollByPixelInGroups)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Purchase"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem99)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem169)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem100)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem101)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem197)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem191)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem192)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem235)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem237)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem236)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Items"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.AllowTextClipping = False
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem245)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem250)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem246)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem247)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem248)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem249)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem193)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        Me.RibbonPageGroup6.Text = "Restaurant"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.AllowTextClipping = False
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem203)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem204)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem208)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem225)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem230)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem231)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem212)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem213)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem214)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem215)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem216)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem221)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem222)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem232)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem233)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem234)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem240)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem241)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem242)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem244)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem194)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Reports"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem148)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem147)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem160)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem149)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem200)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem199)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem163)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem158)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem161)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem153)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem201)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem202)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem205)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem206)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem207)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem217)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem218)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem219)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem227)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem228)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem229)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem152)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem183)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem184)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        Me.RibbonPageGroup8.Text = "Messages"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.AllowTextClipping = False
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem164)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem175)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem154)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem162)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem159)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem189)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        Me.RibbonPageGroup11.Text = "Report Design"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.AllowTextClipping = False
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem252)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnRGStart)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnRGStop)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem253)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem254)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        Me.RibbonPageGroup13.Text = "Recharge Grid"
        '
        'RepositoryItemSearchControl1
        '
        Me.RepositoryItemSearchControl1.Name = "RepositoryItemSearchControl1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemSearchControl2
        '
        Me.RepositoryItemSearchControl2.Name = "RepositoryItemSearchControl2"
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.Maximum = 12
        Me.RepositoryItemZoomTrackBar1.Minimum = 8
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItem3)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.RightStatus)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 640)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1100, 24)
        '
        'BarManager1
        '
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.edtDeleteOrder, Me.edtKeepSortApplied, Me.edtGroupSummary, Me.edtScrollByPixelInGroups})
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3})
        '
        'edtDeleteOrder
        '
        Me.edtDeleteOrder.Caption = "Delete Order"
        Me.edtDeleteOrder.Id = 0
        Me.edtDeleteOrder.Name = "edtDeleteOrder"
        '
        'edtKeepSortApplied
        '
        Me.edtKeepSortApplied.Caption = "Fixed Groups Off"
        Me.edtKeepSortApplied.Edit = Me.RepositoryItemCheckEdit1
        Me.edtKeepSortApplied.EditValue = False
        Me.edtKeepSortApplied.Id = 1
        Me.edtKeepSortApplied.Name = "edtKeepSortApplied"
        '
        'edtGroupSummary
        '
        Me.edtGroupSummary.Caption = "Footer Off"
        Me.edtGroupSummary.Edit = Me.RepositoryItemCheckEdit2
        Me.edtGroupSummary.EditValue = False
        Me.edtGroupSummary.Id = 2
        Me.edtGroupSummary.Name = "edtGroupSummary"
        '
        'edtScrollByPixelInGroups
        '
        Me.edtScrollByPixelInGroups.Caption = "Pixel Scrolling Off"
        Me.edtScrollByPixelInGroups.Edit = Me.RepositoryItemCheckEdit3
        Me.edtScrollByPixelInGroups.EditValue = False
        Me.edtScrollByPixelInGroups.Id = 3
        Me.edtScrollByPixelInGroups.Name = "edtScrollByPixelInGroups"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.lblCounter)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 143)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1100, 30)
        Me.PanelControl2.TabIndex = 1
        '
        'lblCounter
        '
        Me.lblCounter.Location = New System.Drawing.Point(10, 8)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(200, 15)
        Me.lblCounter.TabIndex = 0
        Me.lblCounter.Text = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(220, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(200, 15)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = ""
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(900, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(90, 24)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Help"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(1000, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(90, 24)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Support"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 173)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1100, 467)
        Me.PanelControl1.TabIndex = 2
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(700, 180)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(250, 150)
        Me.FlyoutPanel1.TabIndex = 3
        '
        'FlyoutPanelControl1
        '
        Me.FlyoutPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl1.FlyoutPanel = Me.FlyoutPanel1
        Me.FlyoutPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl1.Name = "FlyoutPanelControl1"
        Me.FlyoutPanelControl1.Size = New System.Drawing.Size(250, 150)
        Me.FlyoutPanelControl1.TabIndex = 0
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.FlyoutPanelControl2)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(700, 180)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.OwnerControl = Me
        Me.FlyoutPanel2.Size = New System.Drawing.Size(250, 130)
        Me.FlyoutPanel2.TabIndex = 4
        '
        'FlyoutPanelControl2
        '
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl3)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl4)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl5)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl6)
        Me.FlyoutPanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl2.FlyoutPanel = Me.FlyoutPanel2
        Me.FlyoutPanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl2.Name = "FlyoutPanelControl2"
        Me.FlyoutPanelControl2.Size = New System.Drawing.Size(250, 130)
        Me.FlyoutPanelControl2.TabIndex = 0
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Top
        Me.FlyoutPanel2.OwnerControl = Me.SimpleButton1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(230, 15)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Support"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(230, 15)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 50)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(230, 15)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = ""
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(10, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(230, 15)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(10, 90)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(230, 15)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = ""
        '
        'FlyoutPanel3
        '
        Me.FlyoutPanel3.Controls.Add(Me.FlyoutPanelControl3)
        Me.FlyoutPanel3.Location = New System.Drawing.Point(700, 180)
        Me.FlyoutPanel3.Name = "FlyoutPanel3"
        Me.FlyoutPanel3.OwnerControl = Me
        Me.FlyoutPanel3.Size = New System.Drawing.Size(300, 100)
        Me.FlyoutPanel3.TabIndex = 5
        '
        'FlyoutPanelControl3
        '
        Me.FlyoutPanelControl3.Controls.Add(Me.ListBoxControl1)
        Me.FlyoutPanelControl3.Controls.Add(Me.LabelControl8)
        Me.FlyoutPanelControl3.Controls.Add(Me.LabelControl7)
        Me.FlyoutPanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl3.FlyoutPanel = Me.FlyoutPanel3
        Me.FlyoutPanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl3.Name = "FlyoutPanelControl3"
        Me.FlyoutPanelControl3.Size = New System.Drawing.Size(300, 100)
        Me.FlyoutPanelControl3.TabIndex = 0
        Me.FlyoutPanel3.OwnerControl = Me
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(150, 15)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Notifications"
        '
        'LabelControl8
        '
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl8.Location = New System.Drawing.Point(200, 8)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 15)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Clear All"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.Location = New System.Drawing.Point(0, 30)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(300, 70)
        Me.ListBoxControl1.TabIndex = 2
        '
        'AdornerUIManager1
        '
        Me.AdornerUIManager1.Owner = Me
        '
        'RadialMenu1
        '
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem133)
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem16)
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem101)
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem39)
        Me.RadialMenu1.ItemLinks.Add(Me.BarButtonItem109)
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.Ribbon = Me.RibbonControl1
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'Startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 664)
        Me.Controls.Add(Me.FlyoutPanel3)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Startup"
        Me.Ribbon = Me.RibbonControl1
        Me.Text = "Brasatix Pos And Accounting Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanelControl3.ResumeLayout(False)
        Me.FlyoutPanel3.ResumeLayout(False)
        Me.FlyoutPanelControl2.ResumeLayout(False)
        Me.FlyoutPanel2.ResumeLayout(False)
        Me.FlyoutPanelControl1.ResumeLayout(False)
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents edtDeleteOrder As DevExpress.XtraBars.BarEditItem
    Friend WithEvents edtKeepSortApplied As DevExpress.XtraBars.BarEditItem
    Friend WithEvents edtGroupSummary As DevExpress.XtraBars.BarEditItem
    Friend WithEvents edtScrollByPixelInGroups As DevExpress.XtraBars.BarEditItem
End Class
