' Declares part of a DevExpress ribbon form: its ribbon buttons, one drop-down sub-item, a ribbon
' page and its page groups, all held as WithEvents fields, plus one public string for a report
' file name. Because the fields are WithEvents, a method in the class whose Handles clause names
' one of them is attached to that control's events when the field is assigned, and detached when
' the field is replaced.
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these fields reachable from any code in the same assembly, not only from
    ''' this form. Nothing here assigns them, so each stays Nothing until it is set.
    ''' </summary>
    Friend WithEvents BarButtonItem228 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem229 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem230 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem231 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem232 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem233 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem234 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem235 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem236 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem237 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem238 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem239 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem240 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem241 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem242 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem243 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem244 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem245 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem246 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem247 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem248 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem249 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem250 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem251 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem252 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a drop-down of linked items rather than carrying out a single click
    ''' action of its own.
    ''' </summary>
    Friend WithEvents BarSubItem35 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' Like the numbered buttons, each of these raises its own ItemClick event, so each can have a
    ''' separate handler.
    ''' </summary>
    Friend WithEvents btnRGStart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRGStop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem253 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem254 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' This is a plain public field, not a property, so any code holding the form can overwrite it
    ''' unchecked. It starts as Nothing until assigned.
    ''' </summary>
    Public TheReportFileName As String
End Class
