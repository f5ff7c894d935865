Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class Item

        ''' <summary>
        ''' Identifier text read from the ASIN element. No format or length is checked.
        ''' </summary>
        Private aSINField As String

        Private parentASINField As String

        ''' <summary>
        ''' Per-item errors are kept separately from the errors of the request, which are held in
        ''' Request and OperationRequest.
        ''' </summary>
        Private errorsField() As ErrorsError

        Private detailPageURLField As String

        Private salesRankField As String

        ''' <summary>
        ''' The three single images map to SmallImage, MediumImage and LargeImage elements. Each is
        ''' independent, and any of them may be absent.
        ''' </summary>
        Private smallImageField As Image

        Private mediumImageField As Image

        Private largeImageField As Image

        Private imageSetsField() As ItemImageSets

        Private itemAttributesField As ItemAttributes

        Private merchantItemAttributesField As MerchantItemAttributes

        Private collectionsField() As CollectionsCollection

        ''' <summary>
        ''' Subjects are plain strings with no nested type.
        ''' </summary>
        Private subjectsField() As String

        Private offerSummaryField As OfferSummary

        Private offersField As Offers

        Private variationSummaryField As VariationSummary

        Private variationsField As Variations

        Private customerReviewsField As CustomerReviews

        Private editorialReviewsField() As EditorialReview

        Private similarProductsField() As SimilarProductsSimilarProduct

        Private accessoriesField() As AccessoriesAccessory

        ''' <summary>
        ''' Tracks are grouped by disc, with one TracksDisc entry per disc.
        ''' </summary>
        Private tracksField() As TracksDisc

        Private browseNodesField As BrowseNodes

        Private tagsField As Tags

        Private listmaniaListsField() As ListmaniaListsListmaniaList

        Private searchInsideField As SearchInside

        Private alternateVersionsField() As ItemAlternateVersion

        ''' <summary>
        ''' Returns the stored identifier unchanged. Assigning Nothing removes the ASIN element on
        ''' writing.
        ''' </summary>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property

        ''' <summary>
        ''' ParentASIN is separate text. The class does not check it against ASIN.
        ''' </summary>
        Public Property ParentASIN() As String
            Get
                Return Me.parentASINField
            End Get
            Set(ByVal value As String)
                Me.parentASINField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem produces a wrapper element named after the property, here Errors, holding
        ''' one Error child per entry. Because IsNullable is False, a Nothing entry is skipped on
        ''' writing rather than written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=False)> _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set(ByVal value As ErrorsError())
                Me.errorsField = value
            End Set
        End Property

        ''' <summary>
        ''' The URL is kept as text and is neither parsed nor validated.
        ''' </summary>
        Public Property DetailPageURL() As String
            Get
                Return Me.detailPageURLField
            End Get
            Set(ByVal value As String)
                Me.detailPageURLField = value
            End Set
        End Property

        ''' <summary>
        ''' The sales rank is a String, not a number, so ranking items needs parsing and handling of
        ''' a missing value. For example, the text "900" sorts after "1000".
        ''' </summary>
        Public Property SalesRank() As String
            Get
                Return Me.salesRankField
            End Get
            Set(ByVal value As String)
                Me.salesRankField = value
            End Set
        End Property

        ''' <summary>
        ''' An Image object, not a file or bitmap. Its contents come entirely from the XML.
        ''' </summary>
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set(ByVal value As Image)
                Me.smallImageField = value
            End Set
        End Property

        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set(ByVal value As Image)
                Me.mediumImageField = value
            End Set
        End Property

        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set(ByVal value As Image)
                Me.largeImageField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the wrapped lists, ImageSets uses XmlElement, so repeated ImageSets elements sit
        ''' directly under Item. Each ItemImageSets entry then carries its own flattened ImageSet
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSets")> _
        Public Property ImageSets() As ItemImageSets()
            Get
                Return Me.imageSetsField
            End Get
            Set(ByVal value As ItemImageSets())
                Me.imageSetsField = value
            End Set
        End Property

        ''' <summary>
        ''' ItemAttributes and MerchantItemAttributes are separate child elements and are filled
        ''' independently.
        ''' </summary>
        Public Property ItemAttributes() As ItemAttributes
            Get
                Return Me.itemAttributesField
            End Get
            Set(ByVal value As ItemAttributes)
                Me.itemAttributesField = value
            End Set
        End Property

        Public Property MerchantItemAttributes() As MerchantItemAttributes
            Get
                Return Me.merchantItemAttributesField
            End Get
            Set(ByVal value As MerchantItemAttributes)
                Me.merchantItemAttributesField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: a Collections element containing one Collection child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Collection", IsNullable:=False)> _
        Public Property Collections() As CollectionsCollection()
            Get
                Return Me.collectionsField
            End Get
            Set(ByVal value As CollectionsCollection())
                Me.collectionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list of strings: a Subjects element with one Subject child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Subject", IsNullable:=False)> _
        Public Property Subjects() As String()
            Get
                Return Me.subjectsField
            End Get
            Set(ByVal value As String())
                Me.subjectsField = value
            End Set
        End Property

        ''' <summary>
        ''' OfferSummary and Offers are separate elements. The class does not keep them consistent
        ''' with each other.
        ''' </summary>
        Public Property OfferSummary() As OfferSummary
            Get
                Return Me.offerSummaryField
            End Get
            Set(ByVal value As OfferSummary)
                Me.offerSummaryField = value
            End Set
        End Property

        Public Property Offers() As Offers
            Get
                Return Me.offersField
            End Get
            Set(ByVal value As Offers)
                Me.offersField = value
            End Set
        End Property

        ''' <summary>
        ''' VariationSummary and Variations are likewise filled independently, and either may be
        ''' present alone.
        ''' </summary>
        Public Property VariationSummary() As VariationSummary
            Get
                Return Me.variationSummaryField
            End Get
            Set(ByVal value As VariationSummary)
                Me.variationSummaryField = value
            End Set
        End Property

        Public Property Variations() As Variations
            Get
                Return Me.variationsField
            End Get
            Set(ByVal value As Variations)
                Me.variationsField = value
            End Set
        End Property

        ''' <summary>
        ''' A single CustomerReviews object rather than an array, so any per-review list lives
        ''' inside that type.
        ''' </summary>
        Public Property CustomerReviews() As CustomerReviews
            Get
                Return Me.customerReviewsField
            End Get
            Set(ByVal value As CustomerReviews)
                Me.customerReviewsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: an EditorialReviews element with EditorialReview children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("EditorialReview", IsNullable:=False)> _
        Public Property EditorialReviews() As EditorialReview()
            Get
                Return Me.editorialReviewsField
            End Get
            Set(ByVal value As EditorialReview())
                Me.editorialReviewsField = value
            End Set
        End Property

        ''' <summary>
        ''' SimilarProducts, Accessories, ListmaniaLists and AlternateVersions all use the wrapped
        ''' layout. The outer element is named after the property, with one child per entry carrying
        ''' the item name given in the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=False)> _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set(ByVal value As SimilarProductsSimilarProduct())
                Me.similarProductsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Accessory", IsNullable:=False)> _
        Public Property Accessories() As AccessoriesAccessory()
            Get
                Return Me.accessoriesField
            End Get
            Set(ByVal value As AccessoriesAccessory())
                Me.accessoriesField = value
            End Set
        End Property

        ''' <summary>
        ''' The item name is Disc, not Track. The Tracks wrapper holds one Disc per entry, so
        ''' individual tracks are found inside each TracksDisc.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Disc", IsNullable:=False)> _
        Public Property Tracks() As TracksDisc()
            Get
                Return Me.tracksField
            End Get
            Set(ByVal value As TracksDisc())
                Me.tracksField = value
            End Set
        End Property

        ''' <summary>
        ''' BrowseNodes and Tags are single container objects, not arrays, so any lists belong to
        ''' their own types.
        ''' </summary>
        Public Property BrowseNodes() As BrowseNodes
            Get
                Return Me.browseNodesField
            End Get
            Set(ByVal value As BrowseNodes)
                Me.browseNodesField = value
            End Set
        End Property

        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set(ByVal value As Tags)
                Me.tagsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("ListmaniaList", IsNullable:=False)> _
        Public Property ListmaniaLists() As ListmaniaListsListmaniaList()
            Get
                Return Me.listmaniaListsField
            End Get
            Set(ByVal value As ListmaniaListsListmaniaList())
                Me.listmaniaListsField = value
            End Set
        End Property

        ''' <summary>
        ''' A single SearchInside object. It is Nothing when the element is absent.
        ''' </summary>
        Public Property SearchInside() As SearchInside
            Get
                Return Me.searchInsideField
            End Get
            Set(ByVal value As SearchInside)
                Me.searchInsideField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: AlternateVersions holding AlternateVersion children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AlternateVersion", IsNullable:=False)> _
        Public Property AlternateVersions() As ItemAlternateVersion()
            Get
                Return Me.alternateVersionsField
            End Get
            Set(ByVal value As ItemAlternateVersion())
                Me.alternateVersionsField = value
            End Set
        End Property
    End Class
End Namespace
