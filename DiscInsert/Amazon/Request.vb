Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class Request

        ''' <summary>
        ''' IsValid is text, not a Boolean, so callers compare strings. For example, "True" and
        ''' "true" differ unless compared without regard to case.
        ''' </summary>
        Private isValidField As String

        ''' <summary>
        ''' Each of the following fields maps to one optional child element named after its
        ''' property. On writing, a Nothing field emits no element, so setting two slots sends two
        ''' operation elements.
        ''' </summary>
        Private helpRequestField As HelpRequest

        Private browseNodeLookupRequestField As BrowseNodeLookupRequest

        Private itemSearchRequestField As ItemSearchRequest

        Private itemLookupRequestField As ItemLookupRequest

        Private listSearchRequestField As ListSearchRequest

        Private listLookupRequestField As ListLookupRequest

        Private customerContentSearchRequestField As CustomerContentSearchRequest

        Private customerContentLookupRequestField As CustomerContentLookupRequest

        Private similarityLookupRequestField As SimilarityLookupRequest

        ''' <summary>
        ''' The cart operations get separate slots for get, add, create, modify and clear. They are
        ''' independent fields with no shared state.
        ''' </summary>
        Private cartGetRequestField As CartGetRequest

        Private cartAddRequestField As CartAddRequest

        Private cartCreateRequestField As CartCreateRequest

        Private cartModifyRequestField As CartModifyRequest

        Private cartClearRequestField As CartClearRequest

        ''' <summary>
        ''' Transaction, seller listing, seller and tag lookups follow the same
        ''' one-slot-per-operation pattern.
        ''' </summary>
        Private transactionLookupRequestField As TransactionLookupRequest

        Private sellerListingSearchRequestField As SellerListingSearchRequest

        Private sellerListingLookupRequestField As SellerListingLookupRequest

        Private sellerLookupRequestField As SellerLookupRequest

        Private tagLookupRequestField As TagLookupRequest

        Private errorsField() As ErrorsError

        ''' <summary>
        ''' Returns the stored text unchanged. It is not derived from the slots or from Errors.
        ''' </summary>
        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set(ByVal value As String)
                Me.isValidField = value
            End Set
        End Property

        ''' <summary>
        ''' Each property below returns its field unchanged and accepts any value, including
        ''' Nothing, with no check against the other slots.
        ''' </summary>
        Public Property HelpRequest() As HelpRequest
            Get
                Return Me.helpRequestField
            End Get
            Set(ByVal value As HelpRequest)
                Me.helpRequestField = value
            End Set
        End Property

        Public Property BrowseNodeLookupRequest() As BrowseNodeLookupRequest
            Get
                Return Me.browseNodeLookupRequestField
            End Get
            Set(ByVal value As BrowseNodeLookupRequest)
                Me.browseNodeLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' The same ItemSearchRequest type that ItemSearch uses for its Shared and Request entries,
        ''' so a sent request and its echo have matching fields.
        ''' </summary>
        Public Property ItemSearchRequest() As ItemSearchRequest
            Get
                Return Me.itemSearchRequestField
            End Get
            Set(ByVal value As ItemSearchRequest)
                Me.itemSearchRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' ItemLookupRequest is a separate type from ItemSearchRequest, so lookup and search echoes
        ''' cannot share code that expects one type.
        ''' </summary>
        Public Property ItemLookupRequest() As ItemLookupRequest
            Get
                Return Me.itemLookupRequestField
            End Get
            Set(ByVal value As ItemLookupRequest)
                Me.itemLookupRequestField = value
            End Set
        End Property

        Public Property ListSearchRequest() As ListSearchRequest
            Get
                Return Me.listSearchRequestField
            End Get
            Set(ByVal value As ListSearchRequest)
                Me.listSearchRequestField = value
            End Set
        End Property

        Public Property ListLookupRequest() As ListLookupRequest
            Get
                Return Me.listLookupRequestField
            End Get
            Set(ByVal value As ListLookupRequest)
                Me.listLookupRequestField = value
            End Set
        End Property

        Public Property CustomerContentSearchRequest() As CustomerContentSearchRequest
            Get
                Return Me.customerContentSearchRequestField
            End Get
            Set(ByVal value As CustomerContentSearchRequest)
                Me.customerContentSearchRequestField = value
            End Set
        End Property

        Public Property CustomerContentLookupRequest() As CustomerContentLookupRequest
            Get
                Return Me.customerContentLookupRequestField
            End Get
            Set(ByVal value As CustomerContentLookupRequest)
                Me.customerContentLookupRequestField = value
            End Set
        End Property

        Public Property SimilarityLookupRequest() As SimilarityLookupRequest
            Get
                Return Me.similarityLookupRequestField
            End Get
            Set(ByVal value As SimilarityLookupRequest)
                Me.similarityLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading one cart slot says nothing about the others. Check each for Nothing.
        ''' </summary>
        Public Property CartGetRequest() As CartGetRequest
            Get
                Return Me.cartGetRequestField
            End Get
            Set(ByVal value As CartGetRequest)
                Me.cartGetRequestField = value
            End Set
        End Property

        Public Property CartAddRequest() As CartAddRequest
            Get
                Return Me.cartAddRequestField
            End Get
            Set(ByVal value As CartAddRequest)
                Me.cartAddRequestField = value
            End Set
        End Property

        Public Property CartCreateRequest() As CartCreateRequest
            Get
                Return Me.cartCreateRequestField
            End Get
            Set(ByVal value As CartCreateRequest)
                Me.cartCreateRequestField = value
            End Set
        End Property

        Public Property CartModifyRequest() As CartModifyRequest
            Get
                Return Me.cartModifyRequestField
            End Get
            Set(ByVal value As CartModifyRequest)
                Me.cartModifyRequestField = value
            End Set
        End Property

        Public Property CartClearRequest() As CartClearRequest
            Get
                Return Me.cartClearRequestField
            End Get
            Set(ByVal value As CartClearRequest)
                Me.cartClearRequestField = value
            End Set
        End Property

        Public Property TransactionLookupRequest() As TransactionLookupRequest
            Get
                Return Me.transactionLookupRequestField
            End Get
            Set(ByVal value As TransactionLookupRequest)
                Me.transactionLookupRequestField = value
            End Set
        End Property

        Public Property SellerListingSearchRequest() As SellerListingSearchRequest
            Get
                Return Me.sellerListingSearchRequestField
            End Get
            Set(ByVal value As SellerListingSearchRequest)
                Me.sellerListingSearchRequestField = value
            End Set
        End Property

        Public Property SellerListingLookupRequest() As SellerListingLookupRequest
            Get
                Return Me.sellerListingLookupRequestField
            End Get
            Set(ByVal value As SellerListingLookupRequest)
                Me.sellerListingLookupRequestField = value
            End Set
        End Property

        Public Property SellerLookupRequest() As SellerLookupRequest
            Get
                Return Me.sellerLookupRequestField
            End Get
            Set(ByVal value As SellerLookupRequest)
                Me.sellerLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' This is the last operation slot. Adding a slot means adding both a field and a property
        ''' in this pattern.
        ''' </summary>
        Public Property TagLookupRequest() As TagLookupRequest
            Get
                Return Me.tagLookupRequestField
            End Get
            Set(ByVal value As TagLookupRequest)
                Me.tagLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: an Errors element with one Error child per entry, the same layout Item and
        ''' OperationRequest use.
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
    End Class
End Namespace
