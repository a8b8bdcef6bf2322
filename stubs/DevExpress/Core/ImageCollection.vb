' Stand-in for DevExpress (Core): DevExpress.Utils.ImageCollection, ImageCollectionStreamer,
' SharedImageCollection and DevExpress.Images.ImageResourceCache. Images are handed out by index or
' key name; where the designer names an image whose resource is missing, a blank image stands in.
Imports System.Text.RegularExpressions

Namespace DevExpress.Utils

    ''' <summary>The serialized image list the designer reads from the form's resources.</summary>
    <Serializable>
    Public Class ImageCollectionStreamer
        Private ReadOnly _images As New List(Of Image)

        Public ReadOnly Property Images As List(Of Image)
            Get
                Return _images
            End Get
        End Property
    End Class

    ''' <summary>The images of an ImageCollection, by index or by key name.</summary>
    Public Class ImageCollectionImages
        Implements IEnumerable

        Private ReadOnly _owner As ImageCollection
        Private ReadOnly _images As New List(Of Image)
        Private ReadOnly _keys As New List(Of String)

        Friend Sub New(ByVal owner As ImageCollection)
            _owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _images.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Image
            Get
                If index < 0 OrElse index >= _images.Count Then Return Nothing
                Return _images(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Image
            Get
                Dim i As Integer = IndexOf(name)
                If i < 0 Then Return Nothing
                Return _images(i)
            End Get
        End Property

        Public Function IndexOf(ByVal name As String) As Integer
            Return _keys.FindIndex(Function(k) String.Equals(k, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Add(ByVal image As Image) As Integer
            _images.Add(image)
            _keys.Add("")
            Return _images.Count - 1
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal image As Image, ByVal name As String)
            index = Math.Max(0, Math.Min(index, _images.Count))
            _images.Insert(index, image)
            _keys.Insert(index, If(name, ""))
        End Sub

        Public Sub Clear()
            _images.Clear()
            _keys.Clear()
        End Sub

        ''' <summary>Names the image at the index; a blank image fills the place where it is missing.</summary>
        Public Sub SetKeyName(ByVal index As Integer, ByVal name As String)
            While _images.Count <= index
                _images.Add(ImageCollection.CreateBlankImage(_owner.ImageSize))
                _keys.Add("")
            End While
            _keys(index) = name
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _images.GetEnumerator()
        End Function
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _images As ImageCollectionImages
        Private _imageSize As New Size(16, 16)
        Private _imageStream As ImageCollectionStreamer

        Public Sub New()
            _images = New ImageCollectionImages(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As ImageCollectionImages
            Get
                Return _images
            End Get
        End Property

        Public Property ImageSize As Size
            Get
                Return _imageSize
            End Get
            Set(value As Size)
                _imageSize = value
            End Set
        End Property

        ''' <summary>The designer's serialized images: loading it fills Images (Nothing leaves it empty).</summary>
        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return _imageStream
            End Get
            Set(value As ImageCollectionStreamer)
                _imageStream = value
                If value IsNot Nothing Then
                    _images.Clear()
                    For Each img As Image In value.Images
                        _images.Add(img)
                    Next
                End If
            End Set
        End Property

        ''' <summary>Puts a gallery image at the index under the given key name.</summary>
        Public Sub InsertGalleryImage(ByVal name As String, ByVal galleryName As String, ByVal image As Image, ByVal index As Integer)
            _images.Insert(index, If(image, CreateBlankImage(_imageSize)), name)
        End Sub

        ''' <summary>Puts a resource image at the index under the given key name.</summary>
        Public Sub InsertImage(ByVal image As Image, ByVal name As String, ByVal resourceType As Type, ByVal index As Integer, ByVal resourceName As String)
            _images.Insert(index, If(image, CreateBlankImage(_imageSize)), name)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>A transparent placeholder for an image whose resource is missing.</summary>
        Public Shared Function CreateBlankImage(ByVal size As Size) As Image
            If size.Width <= 0 OrElse size.Height <= 0 Then size = New Size(16, 16)
            Return New Bitmap(size.Width, size.Height)
        End Function
    End Class

    Public Class SharedImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _imageSource As New ImageCollection()

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ImageSource As ImageCollection
            Get
                Return _imageSource
            End Get
        End Property

        Public Property ParentControl As Control

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image from the designer's resources (kept; not rendered).</summary>
    <Serializable>
    Public Class SvgImage
    End Class

End Namespace

Namespace DevExpress.Images

    ''' <summary>The built-in image library: its images are not here, so a blank image of the size the
    ''' path names (e.g. "_32x32") is handed out for each path, the same one each time.</summary>
    Public Class ImageResourceCache
        Private Shared ReadOnly _default As New ImageResourceCache()
        Private ReadOnly _cache As New Dictionary(Of String, Image)(StringComparer.OrdinalIgnoreCase)

        Public Shared ReadOnly Property [Default] As ImageResourceCache
            Get
                Return _default
            End Get
        End Property

        Public Function GetImage(ByVal id As String) As Image
            Dim img As Image = Nothing
            If _cache.TryGetValue(id, img) Then Return img
            Dim size As New Size(16, 16)
            Dim m As Match = Regex.Match(id, "_(\d+)x(\d+)")
            If m.Success Then size = New Size(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value))
            img = DevExpress.Utils.ImageCollection.CreateBlankImage(size)
            _cache(id) = img
            Return img
        End Function
    End Class

End Namespace
