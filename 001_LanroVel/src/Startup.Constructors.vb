Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.IO
Imports DevExpress.XtraEditors

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The shared constructor runs once, before the first Startup is built, so the splash image is
    ''' up while the instance constructor works, and that constructor closes it at its end. The
    ''' image path resolves against the current working directory.
    ''' </summary>
    Shared Sub New()
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowImage(New Bitmap("images\splash.png"), True)
        WindowsFormsSettings.ScrollUIMode = DevExpress.XtraEditors.ScrollUIMode.Touch
        Try

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Startup New Cmd" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        ' Bonus skins and form skinning are set up here, once, before any Startup window exists.
        BonusSkins.Register()
        SkinManager.EnableFormSkins()
        Try

            ' When running from \bin\x86\Release that part is cut, so DATA is the one in the
            ' project folder; any other startup folder is used as is.
            Dim DirectoryPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim dirInfo As New DirectoryInfo(DirectoryPath + "\DATA")
            Dim dSecurity As DirectorySecurity = dirInfo.GetAccessControl()
            ' Everyone gets full control of DATA. ContainerInherit and ObjectInherit pass the rule
            ' to subfolders and files, and NoPropagateInherit stops it after the first level. A
            ' missing folder or no right to change its ACL is logged, and startup continues.
            dSecurity.AddAccessRule(New FileSystemAccessRule(New SecurityIdentifier(WellKnownSidType.WorldSid, Nothing), FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.NoPropagateInherit, AccessControlType.Allow))
            dirInfo.SetAccessControl(dSecurity)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Startup New Premission" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        AppearanceObject.DefaultFont = New System.Drawing.Font("Segoe UI", 8.5!)
        InitializeComponent()
        ProductRoutine()
        PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        ' The registry value is compared late-bound as a string; a value not named here, or none
        ' at all, keeps the designer's colour scheme.
        Dim color As Object = getreg(_ProductName, "color")
        If color = "Green" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Green
        ElseIf color = "Blue" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
        ElseIf color = "DarkBlue" Then

        ElseIf color = "Orange" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Orange
        ElseIf color = "Purple" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Purple
        ElseIf color = "Red" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Red
        ElseIf color = "Teal" Then
            RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Teal
        End If
        ' Stored theme names map to DevExpress skins; for example, "Colorfull" selects "Office
        ' 2016 Colorful", and any other value keeps the current skin.
        Dim themeName As Object = getreg(_ProductName, "Theme")
        If themeName = "Office 2013" Then
            LookAndFeel.SetSkinStyle("Office 2013 Light")
        ElseIf themeName = "Office Blue" Then
            LookAndFeel.SetSkinStyle("Office 2010 Blue")
        ElseIf themeName = "Colorfull" Then
            LookAndFeel.SetSkinStyle("Office 2016 Colorful")
        ElseIf themeName = "Apple" Then
            LookAndFeel.SetSkinStyle("DevExpress Style")
        End If
        ' Add any initialization after the InitializeComponent() call.
        Try
            ' The splash closes only once the colours and skin are applied; if closing fails, a
            ' plain ERROR box appears and startup goes on.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
        Catch ex As Exception
            MsgBox("ERROR")
        End Try
    End Sub
    Sub b2bclick()
        ' b2bclick and b2cclick differ only in New_Business's second argument, 0 against 1.
        Child(New New_Business(Mode.NewRow, 0), False)
    End Sub
    Private Sub b2cclick()
        Child(New New_Business(Mode.NewRow, 1), False)


    End Sub


End Class
