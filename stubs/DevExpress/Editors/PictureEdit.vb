' Stand-in for DevExpress WinForms (basic editors): PictureEdit, an image editor hosting a PictureBox.
' Its EditValue is an Image, or the image's bytes when Properties.PictureStoreMode is ByteArray (byte arrays are
' shown as images too); its context menu loads, saves and clears the picture.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class PictureEdit
        Inherits BaseEdit

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Private fBox As PictureBox
        Private fImage As Image
        Private fMenu As DevExpress.Utils.Menu.DXPopupMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fBox = New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
            fMenu = New DevExpress.Utils.Menu.DXPopupMenu()
            ' The menu holds only Load, Save As and Delete. The DevExpress PictureEdit menu also
            ' offers Cut, Copy and Paste, and a camera item set by ShowCameraMenuItem, which this
            ' stub stores but never reads.
            fMenu.Items.Add(New DevExpress.Utils.Menu.DXMenuItem("Load...", AddressOf MenuLoad))
            fMenu.Items.Add(New DevExpress.Utils.Menu.DXMenuItem("Save As...", AddressOf MenuSave))
            fMenu.Items.Add(New DevExpress.Utils.Menu.DXMenuItem("Delete", AddressOf MenuClear))
            fBox.ContextMenuStrip = fMenu.CreateStrip()
            Return fBox
        End Function

        ' The picture's menu (Load, Save As, Delete), shown on a right click.
        Protected ReadOnly Property Menu As DevExpress.Utils.Menu.DXPopupMenu
            Get
                Return fMenu
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                If StoresBytes Then
                    EditValue = ImageToBytes(value)
                Else
                    EditValue = value
                End If
            End Set
        End Property

        ' Bytes when the store mode asks for them, or when the value already is bytes (a bound image column).
        Private ReadOnly Property StoresBytes As Boolean
            Get
                If Properties.PictureStoreMode = PictureStoreMode.ByteArray Then Return True
                Return Properties.PictureStoreMode = PictureStoreMode.Default AndAlso TypeOf EditValue Is Byte()
            End Get
        End Property

        Friend Shared Function ImageToBytes(img As Image) As Byte()
            If img Is Nothing Then Return Nothing
            Using ms As New IO.MemoryStream()
                Dim fmt As Imaging.ImageFormat = img.RawFormat
                If fmt Is Nothing OrElse fmt.Guid = Imaging.ImageFormat.MemoryBmp.Guid Then fmt = Imaging.ImageFormat.Png
                Try
                    img.Save(ms, fmt)
                Catch ex As Exception
                    ms.SetLength(0)
                    img.Save(ms, Imaging.ImageFormat.Png)
                End Try
                Return ms.ToArray()
            End Using
        End Function

        Friend Shared Function ValueToImage(value As Object) As Image
            If TypeOf value Is Image Then Return CType(value, Image)
            If TypeOf value Is Byte() Then
                Dim bytes As Byte() = CType(value, Byte())
                If bytes.Length = 0 Then Return Nothing
                Try
                    Return Image.FromStream(New IO.MemoryStream(bytes))
                Catch ex As ArgumentException
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function

        Protected Overrides Sub UpdateInner()
            fImage = ValueToImage(EditValue)
            fBox.Image = fImage
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            ' StretchHorizontal and StretchVertical stretch both ways here. Squeeze and every
            ' other mode zoom to fit, which enlarges a small image, where DevExpress's Squeeze
            ' keeps an image that fits at its own size.
            Select Case Properties.SizeMode
                Case PictureSizeMode.Clip
                    fBox.SizeMode = PictureBoxSizeMode.Normal
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical
                    fBox.SizeMode = PictureBoxSizeMode.StretchImage
                Case Else
                    fBox.SizeMode = PictureBoxSizeMode.Zoom
            End Select
            fBox.Padding = Properties.Padding
        End Sub

        Private Sub MenuLoad(sender As Object, e As EventArgs)
            If Properties.ReadOnly Then Return
            Using dlg As New OpenFileDialog With {.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif;*.tif;*.tiff|All files|*.*"}
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                If StoresBytes Then
                    EditValue = IO.File.ReadAllBytes(dlg.FileName)
                Else
                    EditValue = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(dlg.FileName)))
                End If
            End Using
        End Sub

        Private Sub MenuSave(sender As Object, e As EventArgs)
            If fImage Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "PNG|*.png|JPEG|*.jpg|Bitmap|*.bmp", .DefaultExt = "png"}
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                Dim fmt As Imaging.ImageFormat = Imaging.ImageFormat.Png
                Select Case IO.Path.GetExtension(dlg.FileName).ToLowerInvariant()
                    Case ".jpg", ".jpeg" : fmt = Imaging.ImageFormat.Jpeg
                    Case ".bmp" : fmt = Imaging.ImageFormat.Bmp
                End Select
                fImage.Save(dlg.FileName, fmt)
            End Using
        End Sub

        Private Sub MenuClear(sender As Object, e As EventArgs)
            If Properties.ReadOnly Then Return
            EditValue = Nothing
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private fSizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property PictureStoreMode As PictureStoreMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        ''' <summary>
        ''' Only stored: this stub has no wheel zoom for the factor to speed up.
        ''' </summary>
        Public Property ZoomAccelerationFactor As Double = 1

        Public Property SizeMode As PictureSizeMode
            Get
                Return fSizeMode
            End Get
            Set(value As PictureSizeMode)
                fSizeMode = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function GetDisplayText(value As Object) As String
            Return ""
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.PictureEdit(Me)
        End Function
    End Class

End Namespace
