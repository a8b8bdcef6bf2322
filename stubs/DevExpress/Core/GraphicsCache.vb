' Stand-in for DevExpress (Core): DevExpress.Utils.Drawing.GraphicsCache, the drawing surface
' that custom-draw event arguments hand out (e.Cache), wrapping a System.Drawing.Graphics.
Namespace DevExpress.Utils.Drawing

    Public Class GraphicsCache

        Public Sub New(ByVal graphics As System.Drawing.Graphics)
            _graphics = graphics
        End Sub

        Private _graphics As System.Drawing.Graphics
        Public ReadOnly Property Graphics As System.Drawing.Graphics
            Get
                Return _graphics
            End Get
        End Property
    End Class

End Namespace
