' Defines the XML-serializable request and response shapes for the seller lookup, similarity
' lookup, cart (get, add, create, modify, clear) and transaction lookup operations of a remote web
' service. Each request class carries the same account and option strings plus one Shared request
' object and a repeated list of Request objects. Each response class pairs an OperationRequest
' with an array of result containers such as Items, Sellers, Cart or Transactions. Every member is
' a plain field behind a property with no checks or conversions, so data only takes shape when an
' XmlSerializer reads or writes these types. The serializer attributes fix the element names and
' namespace that must match the service's XML.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon
    
    ''' <summary>
    ''' Response wrapper for a similarity lookup: the serializer fills OperationRequest and Items
    ''' from the incoming XML. The attributes mark it as an anonymous XML type in the service
    ''' namespace, let the debugger step over its accessors, allow runtime serialization and make
    ''' the designer open it as code. The same set of attributes appears on every class in this
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SimilarityLookupResponse
        
        ''' <summary>
        ''' Holds the echo of the request as returned by the service; Nothing when the response
        ''' carries no OperationRequest element.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Backing array for Items; Nothing rather than empty when no Items element is present, so
        ''' callers must check before looping.
        ''' </summary>
        Private itemsField() As Items
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute with a name on an array makes each entry a repeated sibling Items
        ''' element with no wrapper around them, so two Items elements in the XML become an array of
        ''' length 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")>  _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for a seller lookup: six credential and option strings that apply to the whole
    ''' call, then a Shared request object and any number of per-call Request objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SellerLookup
        
        ''' <summary>
        ''' Each of these six strings is sent as an element named after its property; a field left
        ''' as Nothing produces no element at all, so optional settings can simply be left unset.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Kept as text, not Boolean, so whatever string the caller sets is written verbatim and
        ''' the serializer does no conversion or check on it.
        ''' </summary>
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single SellerLookupRequest written as one Shared element beside the repeated Request
        ''' elements; it may be Nothing, in which case no Shared element is written.
        ''' </summary>
        Private sharedField As SellerLookupRequest
        
        ''' <summary>
        ''' Per-call request objects; each array entry becomes one Request element, so an array of
        ''' three yields three Request elements in order.
        ''' </summary>
        Private requestField() As SellerLookupRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because Shared is a Visual Basic keyword; the XML element name is
        ''' still Shared since it defaults to the property name.
        ''' </summary>
        Public Property [Shared]() As SellerLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name keeps the element singular (Request) for each array entry; renaming
        ''' this property would not change the XML, but removing the attribute would make the
        ''' serializer wrap the entries in a container element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a seller lookup; Sellers receives one entry per Sellers element in the
    ''' response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SellerLookupResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Left as Nothing when the XML has no Sellers element; the setter stores whatever array
        ''' reference it is given, so the caller and this object share that array.
        ''' </summary>
        Private sellersField() As Sellers
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated unwrapped Sellers elements map straight onto this array, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Sellers")>  _
        Public Property Sellers() As Sellers()
            Get
                Return Me.sellersField
            End Get
            Set
                Me.sellersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One page of seller results: the Request echo, the paging totals and the Seller entries on
    ''' this page.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Sellers
        
        ''' <summary>
        ''' The Request element for this result set, read as given; no part of the class inspects
        ''' it.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Both totals stay as the text from the XML; neither the class nor the serializer
        ''' attributes turn them into numbers.
        ''' </summary>
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private sellerField() As Seller
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType nonNegativeInteger maps this String to that XML schema type while keeping it as
        ''' text, so callers convert it themselves, for example Integer.Parse on "12" gives 12; an
        ''' absent element leaves Nothing, which Integer.Parse rejects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same text mapping as TotalResults; comparing pages as strings would order "10" before
        ''' "9", so parse before doing arithmetic or comparisons.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Seller element on the page becomes one entry; a page with no Seller elements leaves
        ''' the array as Nothing rather than empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Seller")>  _
        Public Property Seller() As Seller()
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for reading an existing cart; same six account and option strings as the other
    ''' request classes, with CartGetRequest as the payload type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartGet
        
        ''' <summary>
        ''' These strings apply to the whole call and are written once each, before the Shared and
        ''' Request elements in the class layout.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One CartGetRequest serialized as the Shared element; may stay Nothing when every setting
        ''' is given per Request entry.
        ''' </summary>
        Private sharedField As CartGetRequest
        
        ''' <summary>
        ''' Each CartGetRequest here becomes its own Request element; an empty array writes no
        ''' Request elements, same as Nothing.
        ''' </summary>
        Private requestField() As CartGetRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed name because Shared is reserved in Visual Basic; the element name is
        ''' unaffected.
        ''' </summary>
        Public Property [Shared]() As CartGetRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named repeated element with no wrapper, matching the layout of the other request
        ''' classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartGetRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a cart read; Cart holds one entry per Cart element returned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartGetResponse
        
        ''' <summary>
        ''' Echo of the request parameters, stored as deserialized.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Array of carts rather than a single cart because the XML may repeat the Cart element;
        ''' Nothing when none are present.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated Cart elements map into this array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shared result type for every cart operation in this file: the get, add, create, modify and
    ''' clear responses all return arrays of Cart. It holds the cart identifiers and signature
    ''' strings, totals, the active and saved-for-later item lists and several recommendation lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Cart
        
        ''' <summary>
        ''' Per-cart Request echo, separate from the OperationRequest on the enclosing response.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Identifier text as returned; not parsed or checked here.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Two signature strings are kept side by side, raw and URL-encoded, so a caller can take
        ''' whichever form fits its next use without encoding it again.
        ''' </summary>
        Private hMACField As String
        
        Private uRLEncodedHMACField As String
        
        ''' <summary>
        ''' Kept as a String, not a Uri, so no URL parsing happens on deserialization and a
        ''' malformed value is stored as given.
        ''' </summary>
        Private purchaseURLField As String
        
        ''' <summary>
        ''' Total for the whole cart; CartItems and SavedForLaterItems each carry their own SubTotal
        ''' as well.
        ''' </summary>
        Private subTotalField As Price
        
        ''' <summary>
        ''' Container object rather than an array, so it serializes as one CartItems element holding
        ''' its SubTotal and repeated CartItem children.
        ''' </summary>
        Private cartItemsField As CartItems
        
        ''' <summary>
        ''' Same shape as CartItems but with SavedForLaterItem children; Nothing when the cart has
        ''' no saved list element.
        ''' </summary>
        Private savedForLaterItemsField As SavedForLaterItems
        
        ''' <summary>
        ''' The next five arrays use wrapped lists, unlike the unwrapped arrays elsewhere in this
        ''' file: each becomes one container element named after the property with one child per
        ''' entry.
        ''' </summary>
        Private similarProductsField() As SimilarProductsSimilarProduct
        
        Private topSellersField() As TopSellersTopSeller
        
        Private newReleasesField() As NewReleasesNewRelease
        
        Private similarViewedProductsField() As SimilarViewedProductsSimilarViewedProduct
        
        Private otherCategoriesSimilarProductsField() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct
        
        ''' <summary>
        ''' Plain pass-through accessor; setting it replaces the reference without copying the
        ''' Request object.
        ''' </summary>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting HMAC does not update URLEncodedHMAC; the two fields are independent, so code
        ''' that changes one must keep the other consistent itself.
        ''' </summary>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored exactly as received; no decoding is performed between this and HMAC.
        ''' </summary>
        Public Property URLEncodedHMAC() As String
            Get
                Return Me.uRLEncodedHMACField
            End Get
            Set
                Me.uRLEncodedHMACField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Purchase link text taken from the response without any validation.
        ''' </summary>
        Public Property PurchaseURL() As String
            Get
                Return Me.purchaseURLField
            End Get
            Set
                Me.purchaseURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Price object; its fields are defined outside this file.
        ''' </summary>
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single CartItems element in the XML; Nothing when that element is absent, so check
        ''' before reading CartItem.
        ''' </summary>
        Public Property CartItems() As CartItems
            Get
                Return Me.cartItemsField
            End Get
            Set
                Me.cartItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the CartItem element type with CartItems; only the container and child element
        ''' names differ.
        ''' </summary>
        Public Property SavedForLaterItems() As SavedForLaterItems
            Get
                Return Me.savedForLaterItemsField
            End Get
            Set
                Me.savedForLaterItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItemAttribute makes this a wrapped list: a SimilarProducts element containing
        ''' SimilarProduct children, so three entries serialize as one wrapper with three children;
        ''' IsNullable false means Nothing entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set
                Me.similarProductsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: a TopSellers element containing TopSeller children, following the same
        ''' rules as SimilarProducts.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TopSeller", IsNullable:=false)>  _
        Public Property TopSellers() As TopSellersTopSeller()
            Get
                Return Me.topSellersField
            End Get
            Set
                Me.topSellersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: a NewReleases element containing NewRelease children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("NewRelease", IsNullable:=false)>  _
        Public Property NewReleases() As NewReleasesNewRelease()
            Get
                Return Me.newReleasesField
            End Get
            Set
                Me.newReleasesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: a SimilarViewedProducts element with SimilarViewedProduct children, each
        ''' read into the two-string class defined below.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarViewedProduct", IsNullable:=false)>  _
        Public Property SimilarViewedProducts() As SimilarViewedProductsSimilarViewedProduct()
            Get
                Return Me.similarViewedProductsField
            End Get
            Set
                Me.similarViewedProductsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: an OtherCategoriesSimilarProducts element with
        ''' OtherCategoriesSimilarProduct children, each read into its own two-string class below.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("OtherCategoriesSimilarProduct", IsNullable:=false)>  _
        Public Property OtherCategoriesSimilarProducts() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct()
            Get
                Return Me.otherCategoriesSimilarProductsField
            End Get
            Set
                Me.otherCategoriesSimilarProductsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Active cart contents: one subtotal plus the CartItem entries, serialized inside a single
    ''' CartItems element under Cart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartItems
        
        ''' <summary>
        ''' Subtotal for these items alone; nothing here recomputes it from the entries, so it only
        ''' changes when set.
        ''' </summary>
        Private subTotalField As Price
        
        ''' <summary>
        ''' Entries of the active list; Nothing when the CartItems element has no CartItem children.
        ''' </summary>
        Private cartItemField() As CartItem
        
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated CartItem elements directly inside CartItems, with no extra wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CartItem")>  _
        Public Property CartItem() As CartItem()
            Get
                Return Me.cartItemField
            End Get
            Set
                Me.cartItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Saved-for-later contents; mirrors CartItems but reads SavedForLaterItem elements into the
    ''' same CartItem type, so code handling CartItem works for both lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SavedForLaterItems
        
        ''' <summary>
        ''' Subtotal for the saved list alone, kept separately from the active list's subtotal.
        ''' </summary>
        Private subTotalField As Price
        
        ''' <summary>
        ''' Uses CartItem as the entry type even though the elements are named SavedForLaterItem;
        ''' the attribute below makes that mapping.
        ''' </summary>
        Private savedForLaterItemField() As CartItem
        
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute name, not the CartItem type, decides the element name here, so changing it
        ''' would stop these entries from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SavedForLaterItem")>  _
        Public Property SavedForLaterItem() As CartItem()
            Get
                Return Me.savedForLaterItemField
            End Get
            Set
                Me.savedForLaterItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Entry type for the SimilarViewedProducts list on Cart: an ASIN and a Title, both kept as
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SimilarViewedProductsSimilarViewedProduct
        
        ''' <summary>
        ''' Element names for both fields come from the property names, so renaming either property
        ''' changes the XML they bind to.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain accessor; the title text is stored as received.
        ''' </summary>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Entry type for the OtherCategoriesSimilarProducts list; same two text fields as the previous
    ''' class but a distinct type because each list binds to its own class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct
        
        ''' <summary>
        ''' Stored as text with no format checks; Nothing when the element is missing.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for adding to a cart; same account and option strings as the other request
    ''' classes, with CartAddRequest as the payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartAdd
        
        ''' <summary>
        ''' Each string here is optional for serialization purposes: Nothing means the element is
        ''' left out.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One CartAddRequest written as the Shared element.
        ''' </summary>
        Private sharedField As CartAddRequest
        
        ''' <summary>
        ''' Per-call CartAddRequest entries, each written as one Request element.
        ''' </summary>
        Private requestField() As CartAddRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Shared is a keyword; the element is still named Shared.
        ''' </summary>
        Public Property [Shared]() As CartAddRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated unwrapped Request elements, matching the other request classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartAddRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a cart add; returns the resulting carts as Cart entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartAddResponse
        
        ''' <summary>
        ''' Echo of the request, as with every response wrapper in this file.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated Cart elements; Nothing when the response contains none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for creating a cart; identical layout to CartAdd except the payload type is
    ''' CartCreateRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartCreate
        
        ''' <summary>
        ''' Same six call-wide strings as every request class here, each optional and written only
        ''' when set.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The Shared CartCreateRequest; Nothing omits the element.
        ''' </summary>
        Private sharedField As CartCreateRequest
        
        ''' <summary>
        ''' Per-call CartCreateRequest entries; an array of two gives two Request elements.
        ''' </summary>
        Private requestField() As CartCreateRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Keyword-escaped property name; the XML element stays Shared.
        ''' </summary>
        Public Property [Shared]() As CartCreateRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry becomes one Request element with no container element around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartCreateRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for cart creation, returning the new carts as Cart entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartCreateResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Nothing when no Cart element came back, so read CartId only after checking the array and
        ''' its entries.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated Cart elements in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for changing a cart; payload type is CartModifyRequest, everything else matches
    ''' the other request classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartModify
        
        ''' <summary>
        ''' Call-wide settings written once each when not Nothing.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The Shared CartModifyRequest, written as a single Shared element.
        ''' </summary>
        Private sharedField As CartModifyRequest
        
        ''' <summary>
        ''' Per-call CartModifyRequest entries serialized as repeated Request elements.
        ''' </summary>
        Private requestField() As CartModifyRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; the element name is unchanged.
        ''' </summary>
        Public Property [Shared]() As CartModifyRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Explicit element name keeps each entry as a bare Request element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartModifyRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a cart change; the updated carts arrive as Cart entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartModifyResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Backing array stored by reference; no copying happens in the setter.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated Cart elements without a wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for clearing a cart; payload type is CartClearRequest, same layout as the other
    ''' cart requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartClear
        
        ''' <summary>
        ''' Call-wide strings, each written only when set.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The Shared CartClearRequest; Nothing writes no Shared element.
        ''' </summary>
        Private sharedField As CartClearRequest
        
        ''' <summary>
        ''' Per-call CartClearRequest entries, one Request element each.
        ''' </summary>
        Private requestField() As CartClearRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Keyword-escaped name; the XML element is still Shared.
        ''' </summary>
        Public Property [Shared]() As CartClearRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated Request elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartClearRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a cart clear; the resulting carts arrive as Cart entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartClearResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Nothing when the response has no Cart element.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated Cart elements mapped into the array in order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for a transaction lookup; same call-wide strings, with TransactionLookupRequest
    ''' as the payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransactionLookup
        
        ''' <summary>
        ''' Written once each when set; Nothing leaves the element out of the XML.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The Shared TransactionLookupRequest, serialized as one Shared element.
        ''' </summary>
        Private sharedField As TransactionLookupRequest
        
        ''' <summary>
        ''' Per-call TransactionLookupRequest entries, serialized as repeated Request elements.
        ''' </summary>
        Private requestField() As TransactionLookupRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Shared is reserved; the element name is unaffected.
        ''' </summary>
        Public Property [Shared]() As TransactionLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes one Request element with no container.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TransactionLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for a transaction lookup; each Transactions element becomes one entry.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransactionLookupResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Nothing when the response has no Transactions element.
        ''' </summary>
        Private transactionsField() As Transactions
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated Transactions elements, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Transactions")>  _
        Public Property Transactions() As Transactions()
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One page of transaction results, with the same paging layout as Sellers: Request echo, text
    ''' totals and repeated Transaction entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transactions
        
        ''' <summary>
        ''' Request echo for this result set, stored as deserialized.
        ''' </summary>
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private transactionField() As Transaction
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text mapped to nonNegativeInteger, as in Sellers; callers must parse it, and an absent
        ''' element leaves Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Page count as text; parse before comparing, since string comparison would put "10"
        ''' before "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Transaction element on the page becomes one entry; Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
        Public Property Transaction() As Transaction()
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single transaction: identifier, seller and customer strings, two date strings, a totals
    ''' object and wrapped lists of items and shipments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transaction
        
        ''' <summary>
        ''' Every scalar field here is a String, so ids and dates arrive unparsed and need
        ''' converting by the caller.
        ''' </summary>
        Private transactionIdField As String
        
        Private sellerIdField As String
        
        Private conditionField As String
        
        ''' <summary>
        ''' Both date fields are independent text values; setting one does not change the other, so
        ''' a caller that edits either must keep the two in step itself.
        ''' </summary>
        Private transactionDateField As String
        
        ''' <summary>
        ''' Stored as text, not as a number, so arithmetic on it needs an explicit parse, and an
        ''' absent element leaves Nothing.
        ''' </summary>
        Private transactionDateEpochField As String
        
        Private sellerNameField As String
        
        ''' <summary>
        ''' The paying and ordering customer ids are separate fields and may differ; nothing here
        ''' links or compares them.
        ''' </summary>
        Private payingCustomerIdField As String
        
        Private orderingCustomerIdField As String
        
        ''' <summary>
        ''' Single TransactionTotals object written as one Totals element; Nothing when the element
        ''' is absent.
        ''' </summary>
        Private totalsField As TransactionTotals
        
        ''' <summary>
        ''' Backing array for the wrapped TransactionItems list.
        ''' </summary>
        Private transactionItemsField() As TransactionItem
        
        ''' <summary>
        ''' Backing array for the wrapped Shipments list; its entry type is TransactionShipment, but
        ''' the child elements are named Shipment.
        ''' </summary>
        Private shipmentsField() As TransactionShipment
        
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property TransactionDate() As String
            Get
                Return Me.transactionDateField
            End Get
            Set
                Me.transactionDateField = value
            End Set
        End Property
        
        Public Property TransactionDateEpoch() As String
            Get
                Return Me.transactionDateEpochField
            End Get
            Set
                Me.transactionDateEpochField = value
            End Set
        End Property
        
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        Public Property PayingCustomerId() As String
            Get
                Return Me.payingCustomerIdField
            End Get
            Set
                Me.payingCustomerIdField = value
            End Set
        End Property
        
        Public Property OrderingCustomerId() As String
            Get
                Return Me.orderingCustomerIdField
            End Get
            Set
                Me.orderingCustomerIdField = value
            End Set
        End Property
        
        Public Property Totals() As TransactionTotals
            Get
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: a TransactionItems element holding TransactionItem children; IsNullable
        ''' false means Nothing entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property TransactionItems() As TransactionItem()
            Get
                Return Me.transactionItemsField
            End Get
            Set
                Me.transactionItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list: a Shipments element holding Shipment children read into
        ''' TransactionShipment, so the child element name comes from the attribute, not the type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Shipment", IsNullable:=false)>  _
        Public Property Shipments() As TransactionShipment()
            Get
                Return Me.shipmentsField
            End Get
            Set
                Me.shipmentsField = value
            End Set
        End Property
    End Class
End Namespace
