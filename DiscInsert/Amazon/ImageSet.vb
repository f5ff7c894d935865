' Holds one set of product images in several sizes, from swatch to large, plus a category label,
' as a plain data object that XmlSerializer fills from and writes back to the web-service XML.
' Each property only reads or writes its own backing field, so there is no call order, shared
' state or validation to respect.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ImageSet

        ''' <summary>
        ''' Each Image field stays Nothing until it is set or deserialized. Because no IsNullable is
        ''' given, XmlSerializer leaves a Nothing image out of the output instead of writing an
        ''' empty element.
        ''' </summary>
        Private swatchImageField As Image

        Private smallImageField As Image

        Private thumbnailImageField As Image

        Private tinyImageField As Image

        Private mediumImageField As Image

        Private largeImageField As Image

        ''' <summary>
        ''' Backs Category, which is serialized as an XML attribute on this element rather than as a
        ''' child element like the images.
        ''' </summary>
        Private categoryField As String

        '''<remarks/>
        Public Property SwatchImage() As Image
            Get
                Return Me.swatchImageField
            End Get
            Set(ByVal value As Image)
                ' Stored as given with no check, so assigning Nothing removes the swatch image
                ' from later serialization.
                Me.swatchImageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set(ByVal value As Image)
                Me.smallImageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThumbnailImage() As Image
            Get
                Return Me.thumbnailImageField
            End Get
            Set(ByVal value As Image)
                ' The thumbnail is independent of the other sizes; setting it does not fill or
                ' change any other image.
                Me.thumbnailImageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TinyImage() As Image
            Get
                Return Me.tinyImageField
            End Get
            Set(ByVal value As Image)
                Me.tinyImageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set(ByVal value As Image)
                Me.mediumImageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set(ByVal value As Image)
                Me.largeImageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set(ByVal value As String)
                ' Any string is accepted; Nothing means no category attribute is written.
                Me.categoryField = value
            End Set
        End Property
    End Class

End Namespace
