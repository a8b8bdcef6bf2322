''' <summary>
''' Runs the product-activation window: on load it shows the machine ID from GetPC_ID, and the
''' activate button sends that ID to the RegisterdClient web service on a background task. When the
''' reply marks the client as registered, the product is activated through
''' Workstation.LicenseManagement, the returned client details and the activation date are stored
''' with setreg, and the form's result becomes Yes. Otherwise, or on any exception, a failure flyout
''' appears and the button is re-enabled for another try. Other links open a key-entry dialog, the
''' privacy help and the company website, and the mouse handlers let the user drag the window by its
''' body.
''' </summary>
Public Class Activatebox
    Private Sub LabelControl7_Click(sender As Object, e As EventArgs) Handles LabelControl7.Click
        HelpDialoge("Privacy policy", "privacypolicy")
    End Sub

    ''' <summary>
    ''' True only between MouseDown and MouseUp on the form itself, so moving the mouse at other
    ''' times does not move the window.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left edge at MouseDown, kept so the window moves with the
    ''' cursor instead of jumping to it.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer



    ''' <summary>
    ''' Keeps the grab offset fixed. For example, with Left at 100 and the cursor at X 150 on
    ''' MouseDown, mousex is 50, and when the cursor reaches 180 Left becomes 130.
    ''' </summary>
    Private Sub Activatebox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Draws a one-pixel solid border in appcolor around the whole client area on every repaint.
    ''' </summary>
    Private Sub Activatebox_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, ClientRectangle,
                    appcolor,
                    ButtonBorderStyle.Solid)
    End Sub
    Private Sub Activatebox_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The machine ID shown here is the exact text the activate button later sends to the web
        ' service as the client key.
        LabelControl3.Text = GetPC_ID()
        ' This is a process-wide setting. The activation task reads LabelControl3.Text and sets
        ' DialogResult from its worker thread, which these checks would otherwise report.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    Private Sub Activatebox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Activatebox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Disabling the button stops a second click from starting another request while one is
        ' running. Only the failure paths turn it back on.
        ProgressPanel1.Visible = True
        SimpleButton1.Enabled = False
        ' The task is created here and started at the end of the handler, and nothing waits for
        ' it, so the handler returns at once and the window stays responsive during the service
        ' call.
        Dim t As New Task(Sub()
                                   Try
                                       Dim td = New ServiceReference1.CloudStudioSoapClient
                                       Dim data As ServiceReference1.ArrayOfAnyType = td.RegisterdClient(LabelControl3.Text)
                                       ' Element 4 of the reply decides success, and elements 0 to
                                       ' 2 are stored below as username, phone and support expiry.
                                       ' A shorter reply or a failed call throws an exception,
                                       ' which falls into the Catch branch.
                                       If data(4) = True Then
                                           Dim MyObject As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                                           MyObject.ActivateProduct()
                                           setreg(_ProductName, "username", data(0))
                                           setreg(_ProductName, "phone", data(1))
                                           setreg(_ProductName, "supportexpire", data(2))
                                           Dim exampleText As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction With _
   {.Caption = "Congrechulation!",
       .Description = "We're happy that you're now our registred client, So thanks you by Brasatix Pos And Acounting Software for activate it."}
                                           Dim yes As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With _
                   {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                                           exampleText.Commands.Add(yes)
                                           Dim properties As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties
                                           properties.Appearance.BackColor = System.Drawing.Color.RoyalBlue
                                           properties.AppearanceCaption.ForeColor = System.Drawing.Color.White
                                           properties.AppearanceDescription.ForeColor = System.Drawing.Color.White
                                           properties.ButtonSize = New System.Drawing.Size(60, 25)
                                           properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                           DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me, exampleText, properties)
                                           ' The date is stored as a two-digit day, an abbreviated
                                           ' month name and a two-digit year, formatted with the
                                           ' current culture.
                                           setreg(_ProductName, "registerdate", (Today).ToString("dd MMM yy"))
                                           ' The form's result becomes Yes, which closes the form
                                           ' if it was shown with ShowDialog. This success path
                                           ' leaves the progress panel visible.
                                           Me.DialogResult = System.Windows.Forms.DialogResult.Yes

                                       Else
                                           Dim exampleText As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction With _
           {.Caption = "Activation Failed!",
               .Description = "Sorry, but we can't activate this product via this key or without internet."}
                                           Dim yes As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With _
                   {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                                           exampleText.Commands.Add(yes)
                                           Dim properties As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties
                                           properties.Appearance.BackColor = System.Drawing.Color.RoyalBlue
                                           properties.AppearanceCaption.ForeColor = System.Drawing.Color.White
                                           properties.AppearanceDescription.ForeColor = System.Drawing.Color.White
                                           properties.ButtonSize = New System.Drawing.Size(60, 25)
                                           properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                           DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me, exampleText, properties)
                                           ' The control updates are sent back to the UI thread
                                           ' with Invoke so that the button can be used again
                                           ' after the failure message.
                                           ProgressPanel1.Invoke(Sub()
                                                                     ProgressPanel1.Visible = False
                                                                     SimpleButton1.Text = ("Failed, Try again")
                                                                     SimpleButton1.Enabled = True
                                                                 End Sub)
                                       End If
                                   Catch
                                       Dim exampleText As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction With _
{.Caption = "Activation Failed!",
   .Description = "Sorry, but we can't activate this product via this key or without internet."}
                                       Dim yes As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With _
                   {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                                       exampleText.Commands.Add(yes)
                                       Dim properties As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties
                                       properties.Appearance.BackColor = System.Drawing.Color.RoyalBlue
                                       properties.AppearanceCaption.ForeColor = System.Drawing.Color.White
                                       properties.AppearanceDescription.ForeColor = System.Drawing.Color.White
                                       properties.ButtonSize = New System.Drawing.Size(60, 25)
                                       properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                       DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me, exampleText, properties)
                                       ProgressPanel1.Invoke(Sub()
                                                                 ProgressPanel1.Visible = False
                                                                 SimpleButton1.Text = ("Failed, Try again")
                                                                 SimpleButton1.Enabled = True
                                                             End Sub)


                                   End Try

                               End Sub)
        t.Start()
    End Sub

    ''' <summary>
    ''' The license state is checked only after the key-entry dialog closes. The window closes only
    ''' when License() returns exactly "Licensed", and otherwise it stays open for the online
    ''' attempt.
    ''' </summary>
    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles LabelControl4.Click
        Enter_Key.ShowDialog()
        Dim MyObject As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        Dim i As String = MyObject.License()
        If i = "Licensed" Then
            Me.Close()
        End If
    End Sub

    Private Sub LabelControl6_Click(sender As Object, e As EventArgs) Handles LabelControl6.Click
        ' The address in _ProductCompanyWebSite is handed to the shell, which opens it with the
        ' default handler.
        System.Diagnostics.Process.Start(_ProductCompanyWebSite)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
