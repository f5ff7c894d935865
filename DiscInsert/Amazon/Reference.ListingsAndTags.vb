' Declares XmlSerializer-mapped classes for the request and response messages of an e-commerce web
' service. They cover seller-listing search and lookup, tag lookup, transaction totals and
' shipments, and a batch envelope that carries several operations at once, plus event-argument
' classes for asynchronous calls. Each data class is a plain holder whose public properties read
' and write one private field, with no validation, defaults or derived values: XmlSerializer fills
' the fields when reading XML and reads them back when writing it. Request classes carry six
' string settings, one Shared request and an array of Request entries, and response classes pair
' an OperationRequest with arrays of result containers. The event-argument classes keep a results
' array plus the error and cancel state, and their Result property rethrows any failure before
' casting the first array element to the operation's response type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon
    
    ''' <summary>
    ''' Holds the five money amounts that describe a transaction's totals. AnonymousType:=True tells
    ''' XmlSerializer this class stands for a type declared inline inside its parent element, so it
    ''' is not exported as a named schema type. The Namespace setting puts its child elements in the
    ''' service's XML namespace; if that value stopped matching the incoming XML, the elements would
    ''' be ignored and every property would stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TransactionTotals
        
        ''' <summary>
        ''' Backing store for Total. No code here derives it from Subtotal, Tax, ShippingCharge and
        ''' Promotion or checks that they agree, so the amounts are kept exactly as received and any
        ''' cross-check belongs to the caller.
        ''' </summary>
        Private totalField As Price
        
        Private subtotalField As Price
        
        Private taxField As Price
        
        Private shippingChargeField As Price
        
        Private promotionField As Price
        
        ''' <summary>
        ''' Each amount is a Price reference: a missing element leaves it Nothing after
        ''' deserialization, and a Nothing value is simply left out when serializing, so test for
        ''' Nothing before reading its members.
        ''' </summary>
        Public Property Total() As Price
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Subtotal() As Price
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property Tax() As Price
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Price
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Promotion() As Price
            Get
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one shipment within a transaction as two free-text strings plus two lists. Both
    ''' lists carry XmlArrayItem, so each is written as a wrapper element holding one child per
    ''' entry. The Request arrays in the request classes further down are instead written as
    ''' repeated siblings with no wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TransactionShipment
        
        Private conditionField As String
        
        Private deliveryMethodField As String
        
        ''' <summary>
        ''' Item identifiers are held as plain strings and are not checked against anything, so a
        ''' shipment can name identifiers that appear nowhere else in the response.
        ''' </summary>
        Private shipmentItemsField() As String
        
        Private packagesField() As TransactionShipmentPackage
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As String
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This attribute maps the array to a ShipmentItems element containing one
        ''' TransactionItemId element per entry, so {"1","2"} becomes two TransactionItemId
        ''' children. IsNullable:=False means entries are never written as nil elements, so keep
        ''' Nothing out of the array when sending.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
        Public Property ShipmentItems() As String()
            Get
                Return Me.shipmentItemsField
            End Get
            Set
                Me.shipmentItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper pattern: a Packages element with one Package child per
        ''' TransactionShipmentPackage. An empty array yields an empty Packages element, while
        ''' Nothing leaves the element out altogether.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Package", IsNullable:=false)>  _
        Public Property Packages() As TransactionShipmentPackage()
            Get
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one package's tracking number and carrier name as unchecked text. Both start as
    ''' Nothing and are omitted from the output until set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TransactionShipmentPackage
        
        ''' <summary>
        ''' Because the tracking number is a String it keeps leading zeros and letters; converting
        ''' it to a number would turn "0012" into 12 and lose information.
        ''' </summary>
        Private trackingNumberField As String
        
        Private carrierNameField As String
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property CarrierName() As String
            Get
                Return Me.carrierNameField
            End Get
            Set
                Me.carrierNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request message for a seller-listing search: six string settings beside one Shared request
    ''' and an array of Request entries. The class only carries these values, so a message with no
    ''' Request entries and no Shared value still serializes without error, and all checking is left
    ''' to the receiver.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingSearch
        
        ''' <summary>
        ''' The six settings from MarketplaceDomain to XMLEscaping are all Strings, including
        ''' Validate and XMLEscaping, so the text goes out exactly as set. Leaving one as Nothing
        ''' omits its element rather than sending an empty one.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Single request object written as an element named Shared, separate from the Request
        ''' array. Nothing in this class copies its values into the Request entries or merges the
        ''' two.
        ''' </summary>
        Private sharedField As SellerListingSearchRequest
        
        Private requestField() As SellerListingSearchRequest
        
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
        ''' The square brackets escape the VB keyword Shared so it can serve as a property name.
        ''' XmlSerializer still sees the name Shared, so the XML element is called Shared; renaming
        ''' the property would rename the element unless an XmlElement attribute pins the old name.
        ''' </summary>
        Public Property [Shared]() As SellerListingSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement("Request") on an array makes each entry a direct Request child with no
        ''' wrapper element, so two entries give two sibling Request elements. On reading, each
        ''' Request child becomes one entry, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to a seller-listing search: the OperationRequest block plus any number of
    ''' SellerListings containers. The class never creates an array itself, so callers should check
    ''' SellerListings for Nothing and for zero length before indexing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingSearchResponse
        
        Private operationRequestField As OperationRequest
        
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat array: each SellerListings element at this level becomes one entry, so a response
        ''' with two such elements yields an array of length two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One result set from a listing search or lookup, made up of a Request block, the result
    ''' counts as text, and the listings themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListings
        
        ''' <summary>
        ''' This field uses the Request type, not the SellerListingSearchRequest held by
        ''' SellerListingSearch. They are separate classes and nothing here converts values between
        ''' them.
        ''' </summary>
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private sellerListingField() As SellerListing
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType nonNegativeInteger gives XmlSerializer the schema type, but the value stays a
        ''' String with no numeric conversion. "25" remains the text "25" and must be parsed, for
        ''' example with Integer.Parse, before any arithmetic.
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
        ''' Nothing ties TotalPages to TotalResults or to the length of SellerListing. TotalResults
        ''' "25", TotalPages "3" and a ten-entry SellerListing array are all stored exactly as
        ''' received, so paging code must work from these values itself.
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
        ''' Repeated SellerListing elements directly under SellerListings become entries of this
        ''' array, one per element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
        Public Property SellerListing() As SellerListing()
            Get
                Return Me.sellerListingField
            End Get
            Set
                Me.sellerListingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One seller listing: identifier strings, two shipping flags, title, price, dates, status,
    ''' quantity, condition and seller. The two Boolean flags follow XmlSerializer's Specified
    ''' convention, so each has a companion property that records whether the flag was present in
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListing
        
        Private exchangeIdField As String
        
        Private listingIdField As String
        
        Private aSINField As String
        
        Private sKUField As String
        
        ''' <summary>
        ''' UPC and EAN are text, like the other identifiers, so leading zeros survive; read as a
        ''' number, "0123" would become 123.
        ''' </summary>
        Private uPCField As String
        
        Private eANField As String
        
        ''' <summary>
        ''' A Boolean starts as False, so this field alone cannot tell an absent element from an
        ''' explicit false. Check WillShipExpeditedSpecified before trusting it.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a WillShipExpedited element, and it writes
        ''' that element only when this is True. When building a listing to send, set both, because
        ''' WillShipExpedited = True with this still False is dropped from the XML.
        ''' </summary>
        Private willShipExpeditedFieldSpecified As Boolean
        
        Private willShipInternationalField As Boolean
        
        Private willShipInternationalFieldSpecified As Boolean
        
        Private titleField As String
        
        ''' <summary>
        ''' Price is a reference like the amounts in TransactionTotals: Nothing after reading if the
        ''' element is missing, and left out of the XML when Nothing.
        ''' </summary>
        Private priceField As Price
        
        ''' <summary>
        ''' StartDate and EndDate are raw text, not DateTime, so no format, time zone or ordering
        ''' check happens here. An EndDate earlier than StartDate is stored as received, and callers
        ''' must parse both before comparing them.
        ''' </summary>
        Private startDateField As String
        
        Private endDateField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Quantity is text as well: "3" has to be parsed to 3 before arithmetic, and a value that
        ''' is not a number only shows up when that parse fails.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' Condition and SubCondition are independent free-text strings; nothing checks that a
        ''' SubCondition fits the Condition it is paired with.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        Private sellerField As Seller
        
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        Public Property ListingId() As String
            Get
                Return Me.listingIdField
            End Get
            Set
                Me.listingIdField = value
            End Set
        End Property
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property
        
        Public Property UPC() As String
            Get
                Return Me.uPCField
            End Get
            Set
                Me.uPCField = value
            End Set
        End Property
        
        Public Property EAN() As String
            Get
                Return Me.eANField
            End Get
            Set
                Me.eANField = value
            End Set
        End Property
        
        Public Property WillShipExpedited() As Boolean
            Get
                Return Me.willShipExpeditedField
            End Get
            Set
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, yet XmlSerializer still uses it, matched by
        ''' the name WillShipExpedited plus Specified, to decide whether the flag's element is
        ''' written. Renaming either property breaks that pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipExpeditedSpecified() As Boolean
            Get
                Return Me.willShipExpeditedFieldSpecified
            End Get
            Set
                Me.willShipExpeditedFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works the same way as WillShipExpedited but with its own companion; setting one
        ''' Specified flag has no effect on the other.
        ''' </summary>
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, False here means the element was missing and WillShipInternational holds
        ''' its default False rather than a received value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipInternationalSpecified() As Boolean
            Get
                Return Me.willShipInternationalFieldSpecified
            End Get
            Set
                Me.willShipInternationalFieldSpecified = value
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
        
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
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
        
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested Seller object read from the listing's Seller element; it is Nothing when the
        ''' element is absent.
        ''' </summary>
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request message for a seller-listing lookup. It repeats SellerListingSearch member for
    ''' member, but its Shared and Request use SellerListingLookupRequest. The two classes share no
    ''' base type, so a change to one must be copied by hand to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingLookup
        
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Same split as the search request: one optional shared object that stays independent of
        ''' the Request array.
        ''' </summary>
        Private sharedField As SellerListingLookupRequest
        
        Private requestField() As SellerListingLookupRequest
        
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
        
        Public Property [Shared]() As SellerListingLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Entries appear as repeated Request elements with no wrapper, the same element name used
        ''' by the search and tag-lookup classes. The property's declared type, not the element
        ''' name, decides which class each entry is read into.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to a seller-listing lookup, with the same members as SellerListingSearchResponse
    ''' and the same SellerListings container type, so code that reads listings can take the
    ''' SellerListings array from either response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each SellerListings element becomes one array entry; check for Nothing and zero length
        ''' before indexing, as with the search response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request message for a tag lookup, on the same pattern of six string settings plus a Shared
    ''' TagLookupRequest and a Request array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TagLookup
        
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared and Request here are typed TagLookupRequest, and the class sets no limit on how
        ''' many Request entries are added.
        ''' </summary>
        Private sharedField As TagLookupRequest
        
        Private requestField() As TagLookupRequest
        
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
        
        Public Property [Shared]() As TagLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TagLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to a tag lookup: an OperationRequest and zero or more Tags containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TagLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private tagsField() As Tags
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property name, element name and element type are all Tags. The attribute fixes the
        ''' element name, so each Tags child becomes one array entry with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Tags")>  _
        Public Property Tags() As Tags()
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Batch request that can carry one of each operation at once, with each slot an independent
    ''' optional reference. Slots left Nothing are omitted from the XML, so setting only ItemSearch
    ''' and CartGet writes just those two child elements. Nothing here requires at least one slot to
    ''' be set or checks that the filled slots fit together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MultiOperation
        
        Private helpField As Help
        
        ''' <summary>
        ''' Each slot holds a single object of its type, so a batch cannot contain two separate
        ''' ItemSearch slots.
        ''' </summary>
        Private itemSearchField As ItemSearch
        
        Private itemLookupField As ItemLookup
        
        Private listSearchField As ListSearch
        
        Private listLookupField As ListLookup
        
        Private customerContentSearchField As CustomerContentSearch
        
        Private customerContentLookupField As CustomerContentLookup
        
        Private similarityLookupField As SimilarityLookup
        
        Private sellerLookupField As SellerLookup
        
        Private cartGetField As CartGet
        
        Private cartAddField As CartAdd
        
        Private cartCreateField As CartCreate
        
        Private cartModifyField As CartModify
        
        Private cartClearField As CartClear
        
        Private transactionLookupField As TransactionLookup
        
        ''' <summary>
        ''' The SellerListingSearch, SellerListingLookup and TagLookup slots take the same request
        ''' classes used for standalone calls, so an object built for one of those calls can be
        ''' placed here unchanged.
        ''' </summary>
        Private sellerListingSearchField As SellerListingSearch
        
        Private sellerListingLookupField As SellerListingLookup
        
        Private tagLookupField As TagLookup
        
        Private browseNodeLookupField As BrowseNodeLookup
        
        Public Property Help() As Help
            Get
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
            End Set
        End Property
        
        Public Property ItemSearch() As ItemSearch
            Get
                Return Me.itemSearchField
            End Get
            Set
                Me.itemSearchField = value
            End Set
        End Property
        
        Public Property ItemLookup() As ItemLookup
            Get
                Return Me.itemLookupField
            End Get
            Set
                Me.itemLookupField = value
            End Set
        End Property
        
        Public Property ListSearch() As ListSearch
            Get
                Return Me.listSearchField
            End Get
            Set
                Me.listSearchField = value
            End Set
        End Property
        
        Public Property ListLookup() As ListLookup
            Get
                Return Me.listLookupField
            End Get
            Set
                Me.listLookupField = value
            End Set
        End Property
        
        Public Property CustomerContentSearch() As CustomerContentSearch
            Get
                Return Me.customerContentSearchField
            End Get
            Set
                Me.customerContentSearchField = value
            End Set
        End Property
        
        Public Property CustomerContentLookup() As CustomerContentLookup
            Get
                Return Me.customerContentLookupField
            End Get
            Set
                Me.customerContentLookupField = value
            End Set
        End Property
        
        Public Property SimilarityLookup() As SimilarityLookup
            Get
                Return Me.similarityLookupField
            End Get
            Set
                Me.similarityLookupField = value
            End Set
        End Property
        
        Public Property SellerLookup() As SellerLookup
            Get
                Return Me.sellerLookupField
            End Get
            Set
                Me.sellerLookupField = value
            End Set
        End Property
        
        Public Property CartGet() As CartGet
            Get
                Return Me.cartGetField
            End Get
            Set
                Me.cartGetField = value
            End Set
        End Property
        
        Public Property CartAdd() As CartAdd
            Get
                Return Me.cartAddField
            End Get
            Set
                Me.cartAddField = value
            End Set
        End Property
        
        Public Property CartCreate() As CartCreate
            Get
                Return Me.cartCreateField
            End Get
            Set
                Me.cartCreateField = value
            End Set
        End Property
        
        Public Property CartModify() As CartModify
            Get
                Return Me.cartModifyField
            End Get
            Set
                Me.cartModifyField = value
            End Set
        End Property
        
        Public Property CartClear() As CartClear
            Get
                Return Me.cartClearField
            End Get
            Set
                Me.cartClearField = value
            End Set
        End Property
        
        Public Property TransactionLookup() As TransactionLookup
            Get
                Return Me.transactionLookupField
            End Get
            Set
                Me.transactionLookupField = value
            End Set
        End Property
        
        Public Property SellerListingSearch() As SellerListingSearch
            Get
                Return Me.sellerListingSearchField
            End Get
            Set
                Me.sellerListingSearchField = value
            End Set
        End Property
        
        Public Property SellerListingLookup() As SellerListingLookup
            Get
                Return Me.sellerListingLookupField
            End Get
            Set
                Me.sellerListingLookupField = value
            End Set
        End Property
        
        Public Property TagLookup() As TagLookup
            Get
                Return Me.tagLookupField
            End Get
            Set
                Me.tagLookupField = value
            End Set
        End Property
        
        Public Property BrowseNodeLookup() As BrowseNodeLookup
            Get
                Return Me.browseNodeLookupField
            End Get
            Set
                Me.browseNodeLookupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Batch response mirroring MultiOperation, with one optional slot per operation response. A
    ''' slot is filled only when its element appears in the XML, so check each slot you use for
    ''' Nothing; a batch of ItemSearch and CartGet would be read through ItemSearchResponse and
    ''' CartGetResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MultiOperationResponse
        
        ''' <summary>
        ''' Batch-level OperationRequest, separate from the OperationRequest that response types
        ''' such as SellerListingSearchResponse carry inside their own slots.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private helpResponseField As HelpResponse
        
        Private itemSearchResponseField As ItemSearchResponse
        
        Private itemLookupResponseField As ItemLookupResponse
        
        Private listSearchResponseField As ListSearchResponse
        
        Private listLookupResponseField As ListLookupResponse
        
        Private customerContentSearchResponseField As CustomerContentSearchResponse
        
        Private customerContentLookupResponseField As CustomerContentLookupResponse
        
        Private similarityLookupResponseField As SimilarityLookupResponse
        
        Private sellerLookupResponseField As SellerLookupResponse
        
        Private cartGetResponseField As CartGetResponse
        
        Private cartAddResponseField As CartAddResponse
        
        Private cartCreateResponseField As CartCreateResponse
        
        Private cartModifyResponseField As CartModifyResponse
        
        Private cartClearResponseField As CartClearResponse
        
        Private transactionLookupResponseField As TransactionLookupResponse
        
        ''' <summary>
        ''' The seller-listing and tag-lookup slots hold the same response types defined above, so
        ''' parsing code written for standalone responses works on them too.
        ''' </summary>
        Private sellerListingSearchResponseField As SellerListingSearchResponse
        
        Private sellerListingLookupResponseField As SellerListingLookupResponse
        
        Private tagLookupResponseField As TagLookupResponse
        
        Private browseNodeLookupResponseField As BrowseNodeLookupResponse
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        Public Property HelpResponse() As HelpResponse
            Get
                Return Me.helpResponseField
            End Get
            Set
                Me.helpResponseField = value
            End Set
        End Property
        
        Public Property ItemSearchResponse() As ItemSearchResponse
            Get
                Return Me.itemSearchResponseField
            End Get
            Set
                Me.itemSearchResponseField = value
            End Set
        End Property
        
        Public Property ItemLookupResponse() As ItemLookupResponse
            Get
                Return Me.itemLookupResponseField
            End Get
            Set
                Me.itemLookupResponseField = value
            End Set
        End Property
        
        Public Property ListSearchResponse() As ListSearchResponse
            Get
                Return Me.listSearchResponseField
            End Get
            Set
                Me.listSearchResponseField = value
            End Set
        End Property
        
        Public Property ListLookupResponse() As ListLookupResponse
            Get
                Return Me.listLookupResponseField
            End Get
            Set
                Me.listLookupResponseField = value
            End Set
        End Property
        
        Public Property CustomerContentSearchResponse() As CustomerContentSearchResponse
            Get
                Return Me.customerContentSearchResponseField
            End Get
            Set
                Me.customerContentSearchResponseField = value
            End Set
        End Property
        
        Public Property CustomerContentLookupResponse() As CustomerContentLookupResponse
            Get
                Return Me.customerContentLookupResponseField
            End Get
            Set
                Me.customerContentLookupResponseField = value
            End Set
        End Property
        
        Public Property SimilarityLookupResponse() As SimilarityLookupResponse
            Get
                Return Me.similarityLookupResponseField
            End Get
            Set
                Me.similarityLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerLookupResponse() As SellerLookupResponse
            Get
                Return Me.sellerLookupResponseField
            End Get
            Set
                Me.sellerLookupResponseField = value
            End Set
        End Property
        
        Public Property CartGetResponse() As CartGetResponse
            Get
                Return Me.cartGetResponseField
            End Get
            Set
                Me.cartGetResponseField = value
            End Set
        End Property
        
        Public Property CartAddResponse() As CartAddResponse
            Get
                Return Me.cartAddResponseField
            End Get
            Set
                Me.cartAddResponseField = value
            End Set
        End Property
        
        Public Property CartCreateResponse() As CartCreateResponse
            Get
                Return Me.cartCreateResponseField
            End Get
            Set
                Me.cartCreateResponseField = value
            End Set
        End Property
        
        Public Property CartModifyResponse() As CartModifyResponse
            Get
                Return Me.cartModifyResponseField
            End Get
            Set
                Me.cartModifyResponseField = value
            End Set
        End Property
        
        Public Property CartClearResponse() As CartClearResponse
            Get
                Return Me.cartClearResponseField
            End Get
            Set
                Me.cartClearResponseField = value
            End Set
        End Property
        
        Public Property TransactionLookupResponse() As TransactionLookupResponse
            Get
                Return Me.transactionLookupResponseField
            End Get
            Set
                Me.transactionLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerListingSearchResponse() As SellerListingSearchResponse
            Get
                Return Me.sellerListingSearchResponseField
            End Get
            Set
                Me.sellerListingSearchResponseField = value
            End Set
        End Property
        
        Public Property SellerListingLookupResponse() As SellerListingLookupResponse
            Get
                Return Me.sellerListingLookupResponseField
            End Get
            Set
                Me.sellerListingLookupResponseField = value
            End Set
        End Property
        
        Public Property TagLookupResponse() As TagLookupResponse
            Get
                Return Me.tagLookupResponseField
            End Get
            Set
                Me.tagLookupResponseField = value
            End Set
        End Property
        
        Public Property BrowseNodeLookupResponse() As BrowseNodeLookupResponse
            Get
                Return Me.browseNodeLookupResponseField
            End Get
            Set
                Me.browseNodeLookupResponseField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array handed to the constructor; Result reads only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The exception, cancel
        ''' flag and user state pass to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState. The results array reference is kept as passed, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As HelpResponse
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, or an InvalidOperationException when Cancelled is True. Handlers
                ' should therefore test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Casts the first array element to HelpResponse. If results holds one
                ' HelpResponse, that object is returned; an element of another type makes CType
                ' throw InvalidCastException.
                Return CType(Me.results(0),HelpResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as HelpCompletedEventArgs; element zero is expected to hold an
        ''' ItemSearchResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is not checked for length or content here; that only happens when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemSearchResponse
            Get
                ' Throws before the cast on failure or cancellation, so a handler reading Result
                ' after a failed call gets the exception rather than Nothing.
                Me.RaiseExceptionIfNecessary
                ' Each read of Result repeats the check and the cast on the same stored element,
                ' so repeated reads return the same ItemSearchResponse object.
                Return CType(Me.results(0),ItemSearchResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other completion classes, here for ItemLookup; the state goes
        ''' to the base class and the array is stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' When Error is Nothing and Cancelled is False the check passes and element zero
                ' comes back typed as ItemLookupResponse.
                Return CType(Me.results(0),ItemLookupResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BrowseNodeLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Completion arguments for BrowseNodeLookup. A handler that needs only UserState can read
        ''' it without touching Result, which avoids the rethrow.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BrowseNodeLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Narrows element zero to BrowseNodeLookupResponse; on a successful call this is
                ' the value the handler works with.
                Return CType(Me.results(0),BrowseNodeLookupResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the ListSearch results array; element zero carries the ListSearchResponse that
        ''' Result returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' After a cancelled ListSearch this line is never reached, because the check above
                ' throws InvalidOperationException first.
                Return CType(Me.results(0),ListSearchResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Completion arguments for ListLookup, built the same way; errors and the cancel flag live
        ''' in the base class, not in the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element zero as ListLookupResponse once the error and cancel check has
                ' passed.
                Return CType(Me.results(0),ListLookupResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerContentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Completion arguments for CustomerContentSearch; the user state passed in lets a handler
        ''' match this completion to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element zero to CustomerContentSearchResponse after the check.
                Return CType(Me.results(0),CustomerContentSearchResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerContentLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Completion arguments for CustomerContentLookup, stored the same way as the search
        ''' variant.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed CustomerContentLookup surfaces here as a TargetInvocationException
                ' whose InnerException is the original error.
                Return CType(Me.results(0),CustomerContentLookupResponse)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''System.ComponentModel.AsyncCompletedEventArgs
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SimilarityLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Completion arguments for SimilarityLookup; as in the other classes, the constructor only
        ''' stores values and performs no checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SimilarityLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element zero as SimilarityLookupResponse once no error or cancellation
                ' is recorded.
                Return CType(Me.results(0),SimilarityLookupResponse)
            End Get
        End Property
    End Class
    
End Namespace
