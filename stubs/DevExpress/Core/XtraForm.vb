' Stand-in for DevExpress (Core): DevExpress.XtraEditors.XtraForm, a WinForms Form whose
' Appearance (font, fore and back colour) is put on the form, with LookAndFeel, FormBorderEffect and CloseBox.
Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private _formBorderEffect As FormBorderEffect
        Private _closeBox As Boolean = True

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) _appearance.ApplyTo(Me)
            ApplyDefaultFont()
        End Sub

        Private _ownFont As Boolean
        Private _applyingDefaultFont As Boolean

        ''' <summary>Takes AppearanceObject.DefaultFont where the form has no font of its own.</summary>
        Friend Sub ApplyDefaultFont()
            If _ownFont OrElse Not DevExpress.Utils.AppearanceObject.DefaultFontSet Then Return
            Dim f As Font = DevExpress.Utils.AppearanceObject.DefaultFont
            If f.Equals(Font) Then Return
            _applyingDefaultFont = True
            Try
                Font = f
            Finally
                _applyingDefaultFont = False
            End Try
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            If Not _applyingDefaultFont Then _ownFont = True
            MyBase.OnFontChanged(e)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            ApplyDefaultFont()
            _shownRaised = False
            MyBase.OnLoad(e)
        End Sub

        ' Shown comes once after each Load, as in .NET; Mono raises it again for a form made visible inside its own
        ' Shown handler.
        Private _shownRaised As Boolean

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            If _shownRaised Then Return
            _shownRaised = True
            MyBase.OnShown(e)
        End Sub

        ' .NET makes the dialog's window before its loop disables the other windows, so a dialog that is disposed throws
        ' with them still enabled; Mono disables them first and leaves them so.
        Public Overloads Function ShowDialog() As DialogResult
            If IsDisposed Then Throw New ObjectDisposedException(Me.GetType().FullName)
            Return MyBase.ShowDialog()
        End Function

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        ''' <summary>The frame effect (kept; the window manager draws the frame).</summary>
        Public Property FormBorderEffect As FormBorderEffect
            Get
                Return _formBorderEffect
            End Get
            Set(value As FormBorderEffect)
                _formBorderEffect = value
            End Set
        End Property

        ''' <summary>Whether the title bar shows the close button.</summary>
        Public Property CloseBox As Boolean
            Get
                Return _closeBox
            End Get
            Set(value As Boolean)
                If _closeBox = value Then Return
                _closeBox = value
                If IsHandleCreated Then UpdateStyles()
            End Set
        End Property

        Protected Overrides ReadOnly Property CreateParams As CreateParams
            Get
                Dim cp As CreateParams = MyBase.CreateParams
                Const CS_NOCLOSE As Integer = &H200
                If Not _closeBox Then cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
                Return cp
            End Get
        End Property

        Private ReadOnly _uiThread As Threading.Thread = Threading.Thread.CurrentThread

        ''' <summary>Runs the method on the thread that made the form and waits for it, as Invoke does on .NET. (Mono's
        ''' Invoke at times runs it on the calling thread: a form's Load task then filled its grid off the UI thread while
        ''' the UI thread painted it.)</summary>
        Public Shadows Function Invoke(method As [Delegate]) As Object
            Return Invoke(method, Nothing)
        End Function

        Public Shadows Function Invoke(method As [Delegate], ParamArray args As Object()) As Object
            If Threading.Thread.CurrentThread Is _uiThread Then Return method.DynamicInvoke(args)
            Return EndInvoke(BeginInvoke(method, args))
        End Function
    End Class

End Namespace
