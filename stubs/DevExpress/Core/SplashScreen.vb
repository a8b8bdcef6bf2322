' Stand-in for DevExpress (Core): DevExpress.XtraSplashScreen.SplashScreenManager,
' DevExpress.XtraWaitForm.WaitForm and ProgressPanel. The manager shows one splash form at a time
' (an image, or a form of the type it is given) on top of the program and closes it on request.
Namespace DevExpress.XtraSplashScreen

    Public Class SplashScreenManager
        Inherits Component

        Private Shared _form As Form

        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed
            End Get
        End Property

        ''' <summary>Shows a form of the given type (a WaitForm or any Form) centred on the screen.</summary>
        Public Shared Sub ShowForm(ByVal type As Type)
            If IsSplashFormVisible Then Throw New InvalidOperationException("Splash Form has already been shown. Only one splash form can be opened at a time.")
            ' The form is made and shown on the calling thread, while DevExpress runs splash forms
            ' on a thread of their own, so this form repaints only when the calling thread handles
            ' messages.
            Dim f As Form = CType(Activator.CreateInstance(type), Form)
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowInTaskbar = False
            f.TopMost = True
            Show(f)
        End Sub

        ''' <summary>Shows the image in a borderless window centred on the screen.</summary>
        Public Shared Sub ShowImage(ByVal image As Image, ByVal useFadeIn As Boolean)
            ' useFadeIn is ignored, so the image appears at once; DevExpress fades it in when the
            ' argument is True.
            If IsSplashFormVisible Then Throw New InvalidOperationException("Splash Form has already been shown. Only one splash form can be opened at a time.")
            Dim f As New Form() With {
                .FormBorderStyle = FormBorderStyle.None,
                .StartPosition = FormStartPosition.CenterScreen,
                .ShowInTaskbar = False,
                .TopMost = True,
                .ClientSize = image.Size,
                .BackgroundImage = image,
                .BackgroundImageLayout = ImageLayout.None}
            Show(f)
        End Sub

        Private Shared Sub Show(ByVal f As Form)
            _form = f
            f.Show()
            ' Painted at once: the program goes on with its work on this thread.
            f.Refresh()
            UpdateChildren(f)
        End Sub

        Private Shared Sub UpdateChildren(ByVal parent As Control)
            For Each c As Control In parent.Controls
                c.Update()
                UpdateChildren(c)
            Next
        End Sub

        Public Shared Sub CloseForm()
            CloseForm(False)
        End Sub

        ''' <summary>Closes the splash form shown (nothing happens when none is shown).</summary>
        Public Shared Sub CloseForm(ByVal throwExceptionIfAlreadyClosed As Boolean)
            If Not IsSplashFormVisible Then
                _form = Nothing
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash Form is not shown.")
                Return
            End If
            Dim f As Form = _form
            _form = Nothing
            f.Close()
            f.Dispose()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraWaitForm

    ''' <summary>Base of the program's wait forms (shown by SplashScreenManager.ShowForm).</summary>
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
    End Class

    ''' <summary>A panel with a running wait indicator and an optional caption and description.</summary>
    Public Class ProgressPanel
        Inherits Control

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _timer As New Timer() With {.Interval = 100}
        Private _frame As Integer
        Private _caption As String = "Please Wait"
        Private _description As String = "Loading ..."
        Private _showCaption As Boolean = True
        Private _showDescription As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            Size = New Size(246, 66)
            AddHandler _appearance.Changed, Sub(s, e)
                                                _appearance.ApplyTo(Me)
                                                Invalidate()
                                            End Sub
            AddHandler _timer.Tick, Sub(s, e)
                                        _frame += 1
                                        Invalidate()
                                    End Sub
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Invalidate()
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value : Invalidate()
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : Invalidate()
            End Set
        End Property

        Public Property ShowDescription As Boolean
            Get
                Return _showDescription
            End Get
            Set(value As Boolean)
                _showDescription = value : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' WaitAnimationType and BarAnimationElementThickness are kept but never read by OnPaint,
        ''' which always draws the same row of five dots; DevExpress draws the animation that the
        ''' type selects.
        ''' </summary>
        Public Property WaitAnimationType As DevExpress.Utils.Animation.WaitingAnimatorType
        Public Property BarAnimationElementThickness As Integer = 5
        Public Property LineAnimationElementHeight As Integer = 5

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            _timer.Enabled = Visible
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            _timer.Enabled = Visible
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim fore As Color = If(_appearance.Options.UseForeColor AndAlso Not _appearance.ForeColor.IsEmpty, _appearance.ForeColor, ForeColor)
            Dim text As String = ""
            If _showCaption Then text = _caption
            If _showDescription Then text = If(text = "", _description, text & Environment.NewLine & _description)
            ' Dots running left to right in the space left of the text (or across the whole panel).
            Dim textWidth As Integer = If(text = "", 0, CInt(e.Graphics.MeasureString(text, Font).Width) + 8)
            Dim area As New Rectangle(0, 0, Math.Max(1, Width - textWidth), Height)
            Dim dot As Integer = Math.Max(2, Math.Min(area.Height, LineAnimationElementHeight))
            Dim count As Integer = 5
            Using b As New SolidBrush(fore)
                For i As Integer = 0 To count - 1
                    Dim x As Integer = CInt(((_frame * 4 + i * (dot + 4)) Mod Math.Max(1, area.Width + dot)) - dot)
                    e.Graphics.FillEllipse(b, area.X + x, area.Y + (area.Height - dot) \ 2, dot, dot)
                Next
                If text <> "" Then
                    Dim sf As New StringFormat() With {.LineAlignment = StringAlignment.Center}
                    e.Graphics.DrawString(text, Font, b, New RectangleF(area.Right + 4, 0, textWidth, Height), sf)
                End If
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
