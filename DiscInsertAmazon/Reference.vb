' Plain data classes that XmlSerializer turns into XML elements of one web-service namespace and
' reads back from them. Request envelopes hold credential strings, an optional Shared entry and a
' Request array. The caller fills one, the serializer writes it, and the reply is read into the
' matching response class, whose arrays lead down to listing, transaction, shipment and package
' objects. MultiOperation holds several envelopes in one object. Every property is a get/set over
' one private field, with no logic or shared state, so the only rules are those the serialization
' attributes set on element names, repetition and omission.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' With AnonymousType:=True the class maps to an unnamed schema type, so it appears in XML only as
''' the element that contains it, never through an xsi:type reference, and its child elements belong
''' to the namespace given here. DebuggerStepThrough makes the debugger step over these one-line
''' accessors. Serializable lets the object graph also go through runtime formatters, not only
''' XmlSerializer. DesignerCategory("code") keeps the designer from opening the class as a component
''' surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class CartClear
    
    ''' <summary>
    ''' Each string field below is Nothing until set, and XmlSerializer writes no element for a
    ''' Nothing string, so a field the caller never assigns is simply absent from the outgoing XML
    ''' rather than sent empty.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    ''' <summary>
    ''' Typed as String, not Boolean, so whatever text the caller assigns is written verbatim;
    ''' nothing in this class checks that it is a valid flag value.
    ''' </summary>
    Private validateField As String
    
    ''' <summary>
    ''' Also plain text with no checking. Setting it here only adds an element to the request; it
    ''' does not change how XmlSerializer escapes any of the other values.
    ''' </summary>
    Private xMLEscapingField As String
    
    ''' <summary>
    ''' A single optional entry of the same type as the Request items. When non-Nothing it
    ''' serializes as one element named Shared, while requestField can yield several Request
    ''' elements beside it.
    ''' </summary>
    Private sharedField As CartClearRequest
    
    ''' <summary>
    ''' A fixed-size array rather than a list: to add an entry a caller must build a larger array,
    ''' for example with ReDim Preserve, and assign it back through Request.
    ''' </summary>
    Private requestField() As CartClearRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CartClearRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As CartClearRequest()
        Get
            ' The XmlElement("Request") attribute removes any wrapper element, so the entries
            ' become consecutive sibling Request elements. For example, an array of two entries
            ' writes two Request elements in array order, and Nothing or an empty array writes
            ' none.
            Return Me.requestField
        End Get
        Set
            ' The setter keeps the caller's array reference instead of a copy, so changes made
            ' later to that array's elements still show up when the object is serialized.
            Me.requestField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class CartClearResponse
    
    ''' <summary>
    ''' Filled only when the reply contains an OperationRequest element; otherwise it stays Nothing,
    ''' so check it before reading its members.
    ''' </summary>
    Private operationRequestField As OperationRequest
    
    ''' <summary>
    ''' Repeated Cart elements in the reply collect into this array in document order.
    ''' </summary>
    Private cartField() As Cart
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
    Public Property Cart() As Cart()
        Get
            ' With the XmlElement attribute there is no wrapper, so a reply with no Cart elements
            ' can leave this Nothing rather than an empty array; test for Nothing before taking
            ' Length or indexing.
            Return Me.cartField
        End Get
        Set
            Me.cartField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TransactionLookup
    
    ''' <summary>
    ''' Same fields and attributes as CartClear. The classes share no base type, so code that fills
    ''' the common strings such as MarketplaceDomain or AssociateTag must set each envelope class's
    ''' own copy separately.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    ''' <summary>
    ''' Differs from the CartClear envelope only in the element type of Shared and Request, which
    ''' decides which request parameters can appear inside those elements.
    ''' </summary>
    Private sharedField As TransactionLookupRequest
    
    Private requestField() As TransactionLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As TransactionLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TransactionLookupResponse
    
    Private operationRequestField As OperationRequest
    
    ''' <summary>
    ''' Each Transactions element in the reply becomes one entry here, kept in document order.
    ''' </summary>
    Private transactionsField() As Transactions
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Transactions")>  _
    Public Property Transactions() As Transactions()
        Get
            ' May be Nothing when the reply carries no Transactions elements, for example when the
            ' lookup matched nothing, so callers should guard before looping.
            Return Me.transactionsField
        End Get
        Set
            Me.transactionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class Transactions
    
    ''' <summary>
    ''' Holds whatever Request element comes back inside this result group, next to the totals and
    ''' the transaction list.
    ''' </summary>
    Private requestField As Request
    
    ''' <summary>
    ''' The nonNegativeInteger data type is mapped to String, so the digits are kept exactly as
    ''' received and are never limited to a numeric range. A reply with TotalResults 27 gives the
    ''' text "27", not the number 27.
    ''' </summary>
    Private totalResultsField As String
    
    ''' <summary>
    ''' Stored as text just like TotalResults. Paging logic must parse it first, for example
    ''' Integer.Parse("3") gives 3 pages, and must treat Nothing as "element absent" rather than
    ''' zero.
    ''' </summary>
    Private totalPagesField As String
    
    ''' <summary>
    ''' Transaction elements repeat directly under Transactions with no wrapper, one array entry per
    ''' element, in document order.
    ''' </summary>
    Private transactionField() As Transaction
    
    '''<remarks/>
    Public Property Request() As Request
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalResults() As String
        Get
            ' Returns the raw text or Nothing. Parsing is the caller's job, and an unexpected
            ' value surfaces only where the caller converts it, not when the XML is read.
            Return Me.totalResultsField
        End Get
        Set
            Me.totalResultsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPages() As String
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
    Public Property Transaction() As Transaction()
        Get
            ' The array length is the number of Transaction elements in this response. It need not
            ' equal TotalResults, which counts matches across all result pages.
            Return Me.transactionField
        End Get
        Set
            Me.transactionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class Transaction
    
    ''' <summary>
    ''' Every scalar in Transaction is a String, so identifiers keep any leading zeros or letters
    ''' exactly as received.
    ''' </summary>
    Private transactionIdField As String
    
    Private sellerIdField As String
    
    Private conditionField As String
    
    ''' <summary>
    ''' TransactionDate and TransactionDateEpoch stay as the text received. Neither is parsed here,
    ''' so a caller that needs a DateTime must convert it and handle Nothing or a bad format itself.
    ''' </summary>
    Private transactionDateField As String
    
    Private transactionDateEpochField As String
    
    Private sellerNameField As String
    
    ''' <summary>
    ''' PayingCustomerId and OrderingCustomerId are separate fields and nothing here requires them
    ''' to match; both are copied verbatim from the reply.
    ''' </summary>
    Private payingCustomerIdField As String
    
    Private orderingCustomerIdField As String
    
    ''' <summary>
    ''' A single nested object holding the five price amounts; it is Nothing if the reply has no
    ''' Totals element.
    ''' </summary>
    Private totalsField As TransactionTotals
    
    ''' <summary>
    ''' XmlArrayItem gives this array a wrapper element named TransactionItems, with one
    ''' TransactionItem child per entry. IsNullable:=False means a Nothing entry is skipped when
    ''' writing, not sent as a nil element.
    ''' </summary>
    Private transactionItemsField() As TransactionItem
    
    ''' <summary>
    ''' Written as a Shipments wrapper containing Shipment children. The child element name comes
    ''' from the attribute, not from the class name TransactionShipment, so renaming the class would
    ''' not change the XML.
    ''' </summary>
    Private shipmentsField() As TransactionShipment
    
    '''<remarks/>
    Public Property TransactionId() As String
        Get
            Return Me.transactionIdField
        End Get
        Set
            Me.transactionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerId() As String
        Get
            Return Me.sellerIdField
        End Get
        Set
            Me.sellerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Condition() As String
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDate() As String
        Get
            Return Me.transactionDateField
        End Get
        Set
            Me.transactionDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDateEpoch() As String
        Get
            Return Me.transactionDateEpochField
        End Get
        Set
            Me.transactionDateEpochField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerName() As String
        Get
            Return Me.sellerNameField
        End Get
        Set
            Me.sellerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PayingCustomerId() As String
        Get
            Return Me.payingCustomerIdField
        End Get
        Set
            Me.payingCustomerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderingCustomerId() As String
        Get
            Return Me.orderingCustomerIdField
        End Get
        Set
            Me.orderingCustomerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Totals() As TransactionTotals
        Get
            Return Me.totalsField
        End Get
        Set
            Me.totalsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
    Public Property TransactionItems() As TransactionItem()
        Get
            Return Me.transactionItemsField
        End Get
        Set
            Me.transactionItemsField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TransactionTotals
    
    ''' <summary>
    ''' Five independent Price references. Nothing here relates them, so a figure such as subtotal
    ''' plus tax plus shipping has to be computed by the caller from the individual Price objects.
    ''' </summary>
    Private totalField As Price
    
    Private subtotalField As Price
    
    Private taxField As Price
    
    Private shippingChargeField As Price
    
    ''' <summary>
    ''' Like the other four amounts, this is Nothing when its element is missing from the reply, so
    ''' each one needs its own Nothing check before use.
    ''' </summary>
    Private promotionField As Price
    
    '''<remarks/>
    Public Property Total() As Price
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subtotal() As Price
        Get
            Return Me.subtotalField
        End Get
        Set
            Me.subtotalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tax() As Price
        Get
            Return Me.taxField
        End Get
        Set
            Me.taxField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShippingCharge() As Price
        Get
            Return Me.shippingChargeField
        End Get
        Set
            Me.shippingChargeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Promotion() As Price
        Get
            Return Me.promotionField
        End Get
        Set
            Me.promotionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TransactionShipment
    
    Private conditionField As String
    
    ''' <summary>
    ''' Kept as received text; no list of allowed values is enforced.
    ''' </summary>
    Private deliveryMethodField As String
    
    ''' <summary>
    ''' A string array written with a ShipmentItems wrapper. For example, two ids "a1" and "b2"
    ''' produce ShipmentItems containing two TransactionItemId elements with those texts, and
    ''' reading that back gives a two-entry array.
    ''' </summary>
    Private shipmentItemsField() As String
    
    ''' <summary>
    ''' Package entries appear as Package children of a Packages wrapper. IsNullable:=False drops
    ''' any Nothing entry when the object is written.
    ''' </summary>
    Private packagesField() As TransactionShipmentPackage
    
    '''<remarks/>
    Public Property Condition() As String
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeliveryMethod() As String
        Get
            Return Me.deliveryMethodField
        End Get
        Set
            Me.deliveryMethodField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
    Public Property ShipmentItems() As String()
        Get
            ' Only the id text of each entry is kept; the element name TransactionItemId is not
            ' stored in the array.
            Return Me.shipmentItemsField
        End Get
        Set
            Me.shipmentItemsField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TransactionShipmentPackage
    
    ''' <summary>
    ''' Both package fields are plain text exactly as received. A shipment that has several packages
    ''' holds one TransactionShipmentPackage per Package element.
    ''' </summary>
    Private trackingNumberField As String
    
    Private carrierNameField As String
    
    '''<remarks/>
    Public Property TrackingNumber() As String
        Get
            Return Me.trackingNumberField
        End Get
        Set
            Me.trackingNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CarrierName() As String
        Get
            Return Me.carrierNameField
        End Get
        Set
            Me.carrierNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListingSearch
    
    ''' <summary>
    ''' Same envelope layout as CartClear and TransactionLookup; it repeats the same six strings
    ''' instead of inheriting them.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    ''' <summary>
    ''' The Shared and Request entries use SellerListingSearchRequest, so the parameters this
    ''' operation accepts live in that type rather than in this envelope.
    ''' </summary>
    Private sharedField As SellerListingSearchRequest
    
    Private requestField() As SellerListingSearchRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As SellerListingSearchRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListingSearchResponse
    
    Private operationRequestField As OperationRequest
    
    ''' <summary>
    ''' Search replies use the same SellerListings type as SellerListingLookupResponse, so code that
    ''' walks listings can handle both operations.
    ''' </summary>
    Private sellerListingsField() As SellerListings
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
    Public Property SellerListings() As SellerListings()
        Get
            ' No wrapper element is involved: each SellerListings element in the reply becomes one
            ' entry in this array, and Nothing means none was present.
            Return Me.sellerListingsField
        End Get
        Set
            Me.sellerListingsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListings
    
    Private requestField As Request
    
    ''' <summary>
    ''' Same text-held nonNegativeInteger mapping as in Transactions. For example, TotalResults "41"
    ''' must be parsed before any page arithmetic is done with it.
    ''' </summary>
    Private totalResultsField As String
    
    Private totalPagesField As String
    
    Private sellerListingField() As SellerListing
    
    '''<remarks/>
    Public Property Request() As Request
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalResults() As String
        Get
            Return Me.totalResultsField
        End Get
        Set
            Me.totalResultsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPages() As String
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
    Public Property SellerListing() As SellerListing()
        Get
            ' SellerListing elements repeat directly with no wrapper, one entry per listing, kept
            ' in document order.
            Return Me.sellerListingField
        End Get
        Set
            Me.sellerListingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListing
    
    ''' <summary>
    ''' Identifier fields such as ExchangeId, ListingId, ASIN, SKU, UPC and EAN are Strings, so
    ''' codes with leading zeros, for example "0123", survive the round trip unchanged.
    ''' </summary>
    Private exchangeIdField As String
    
    Private listingIdField As String
    
    Private aSINField As String
    
    Private sKUField As String
    
    Private uPCField As String
    
    Private eANField As String
    
    ''' <summary>
    ''' Boolean cannot be Nothing, so whether the element exists is tracked by the matching
    ''' Specified field. XmlSerializer uses that pattern to tell "not present" apart from "present
    ''' and False".
    ''' </summary>
    Private willShipExpeditedField As Boolean
    
    ''' <summary>
    ''' On reading, the serializer sets this True only when a WillShipExpedited element is present.
    ''' On writing, the element is emitted only when this is True. For example, value False with
    ''' Specified False means no element at all, while value False with Specified True writes false.
    ''' </summary>
    Private willShipExpeditedFieldSpecified As Boolean
    
    Private willShipInternationalField As Boolean
    
    ''' <summary>
    ''' Same presence flag for WillShipInternational. Read it before trusting WillShipInternational,
    ''' because a missing element and an explicit false both leave the value False.
    ''' </summary>
    Private willShipInternationalFieldSpecified As Boolean
    
    Private titleField As String
    
    Private priceField As Price
    
    ''' <summary>
    ''' StartDate and EndDate are not parsed; their format is whatever the reply contains.
    ''' </summary>
    Private startDateField As String
    
    Private endDateField As String
    
    Private statusField As String
    
    ''' <summary>
    ''' Quantity is text, so "3" must be parsed before counting, and Nothing means the element was
    ''' absent rather than zero.
    ''' </summary>
    Private quantityField As String
    
    Private conditionField As String
    
    Private subConditionField As String
    
    Private sellerField As Seller
    
    '''<remarks/>
    Public Property ExchangeId() As String
        Get
            Return Me.exchangeIdField
        End Get
        Set
            Me.exchangeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListingId() As String
        Get
            Return Me.listingIdField
        End Get
        Set
            Me.listingIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ASIN() As String
        Get
            Return Me.aSINField
        End Get
        Set
            Me.aSINField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UPC() As String
        Get
            Return Me.uPCField
        End Get
        Set
            Me.uPCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EAN() As String
        Get
            Return Me.eANField
        End Get
        Set
            Me.eANField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WillShipExpedited() As Boolean
        Get
            Return Me.willShipExpeditedField
        End Get
        Set
            ' Assigning a value alone does not make it go out. If WillShipExpeditedSpecified is
            ' left False, the serializer writes no WillShipExpedited element even after this is
            ' set to True.
            Me.willShipExpeditedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WillShipExpeditedSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag from being written as an element of its own; it exists
            ' only to control and report whether WillShipExpedited is present.
            Return Me.willShipExpeditedFieldSpecified
        End Get
        Set
            Me.willShipExpeditedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WillShipInternational() As Boolean
        Get
            Return Me.willShipInternationalField
        End Get
        Set
            Me.willShipInternationalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WillShipInternationalSpecified() As Boolean
        Get
            ' False after deserializing means the reply had no WillShipInternational element,
            ' whatever WillShipInternational itself returns.
            Return Me.willShipInternationalFieldSpecified
        End Get
        Set
            Me.willShipInternationalFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Price() As Price
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartDate() As String
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndDate() As String
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Quantity() As String
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Condition() As String
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubCondition() As String
        Get
            Return Me.subConditionField
        End Get
        Set
            Me.subConditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Seller() As Seller
        Get
            Return Me.sellerField
        End Get
        Set
            Me.sellerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListingLookup
    
    ''' <summary>
    ''' Another copy of the common envelope strings; values set on a SellerListingSearch instance
    ''' are not shared with this class.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    ''' <summary>
    ''' Shared and Request here use SellerListingLookupRequest, which is what distinguishes this
    ''' envelope from SellerListingSearch.
    ''' </summary>
    Private sharedField As SellerListingLookupRequest
    
    Private requestField() As SellerListingLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As SellerListingLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class SellerListingLookupResponse
    
    Private operationRequestField As OperationRequest
    
    ''' <summary>
    ''' Uses the same SellerListings type as the search response, so results of either operation can
    ''' be read through the same totals and SellerListing arrays.
    ''' </summary>
    Private sellerListingsField() As SellerListings
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TagLookup
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    ''' <summary>
    ''' Same layout as the other envelopes, with TagLookupRequest as the type of Shared and Request.
    ''' </summary>
    Private sharedField As TagLookupRequest
    
    Private requestField() As TagLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As TagLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class TagLookupResponse
    
    Private operationRequestField As OperationRequest
    
    ''' <summary>
    ''' Tags elements repeat with no wrapper; with none in the reply the array can stay Nothing.
    ''' </summary>
    Private tagsField() As Tags
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
Public Class MultiOperation
    
    ''' <summary>
    ''' Each field holds one optional operation envelope and starts as Nothing. XmlSerializer writes
    ''' an element only for the fields that are set, so a message carries just the operations the
    ''' caller filled in.
    ''' </summary>
    Private helpField As Help
    
    Private itemSearchField As ItemSearch
    
    Private itemLookupField As ItemLookup
    
    Private listSearchField As ListSearch
    
    Private listLookupField As ListLookup
    
    Private customerContentSearchField As CustomerContentSearch
    
    Private customerContentLookupField As CustomerContentLookup
    
    Private similarityLookupField As SimilarityLookup
    
    Private sellerLookupField As SellerLookup
    
    ''' <summary>
    ''' CartGet, CartAdd, CartCreate, CartModify and CartClear are separate fields, so one message
    ''' can hold several cart operations, at most one of each type.
    ''' </summary>
    Private cartGetField As CartGet
    
    Private cartAddField As CartAdd
    
    Private cartCreateField As CartCreate
    
    Private cartModifyField As CartModify
    
    ''' <summary>
    ''' Holds a complete CartClear envelope, including its own credential strings and Request array,
    ''' not just the request parameters.
    ''' </summary>
    Private cartClearField As CartClear
    
    Private transactionLookupField As TransactionLookup
    
    ''' <summary>
    ''' Each inner envelope keeps its own MarketplaceDomain, AWSAccessKeyId and other strings. If
    ''' those are set, they are written again inside each operation element, separate from any
    ''' values set elsewhere.
    ''' </summary>
    Private sellerListingSearchField As SellerListingSearch
    
    Private sellerListingLookupField As SellerListingLookup
    
    Private tagLookupField As TagLookup
    
    ''' <summary>
    ''' The last of the nineteen operation slots. As with the others, assigning Nothing removes that
    ''' operation from the next serialized message.
    ''' </summary>
    Private browseNodeLookupField As BrowseNodeLookup
    
    '''<remarks/>
    Public Property Help() As Help
        Get
            Return Me.helpField
        End Get
        Set
            Me.helpField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemSearch() As ItemSearch
        Get
            Return Me.itemSearchField
        End Get
        Set
            Me.itemSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemLookup() As ItemLookup
        Get
            Return Me.itemLookupField
        End Get
        Set
            Me.itemLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListSearch() As ListSearch
        Get
            Return Me.listSearchField
        End Get
        Set
            Me.listSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListLookup() As ListLookup
        Get
            Return Me.listLookupField
        End Get
        Set
            Me.listLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerContentSearch() As CustomerContentSearch
        Get
            Return Me.customerContentSearchField
        End Get
        Set
            Me.customerContentSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerContentLookup() As CustomerContentLookup
        Get
            Return Me.customerContentLookupField
        End Get
        Set
            Me.customerContentLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SimilarityLookup() As SimilarityLookup
        Get
            Return Me.similarityLookupField
        End Get
        Set
            Me.similarityLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerLookup() As SellerLookup
        Get
            Return Me.sellerLookupField
        End Get
        Set
            Me.sellerLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartGet() As CartGet
        Get
            Return Me.cartGetField
        End Get
        Set
            Me.cartGetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartAdd() As CartAdd
        Get
            Return Me.cartAddField
        End Get
        Set
            Me.cartAddField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartCreate() As CartCreate
        Get
            Return Me.cartCreateField
        End Get
        Set
            Me.cartCreateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartModify() As CartModify
        Get
            Return Me.cartModifyField
        End Get
        Set
            Me.cartModifyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartClear() As CartClear
        Get
            Return Me.cartClearField
        End Get
        Set
            Me.cartClearField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionLookup() As TransactionLookup
        Get
            Return Me.transactionLookupField
        End Get
        Set
            Me.transactionLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerListingSearch() As SellerListingSearch
        Get
            Return Me.sellerListingSearchField
        End Get
        Set
            Me.sellerListingSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerListingLookup() As SellerListingLookup
        Get
            Return Me.sellerListingLookupField
        End Get
        Set
            Me.sellerListingLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TagLookup() As TagLookup
        Get
            Return Me.tagLookupField
        End Get
        Set
            Me.tagLookupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BrowseNodeLookup() As BrowseNodeLookup
        Get
            ' Getters return the stored reference itself, so changes made to the returned
            ' envelope's properties are written out with this MultiOperation on the next
            ' serialization.
            Return Me.browseNodeLookupField
        End Get
        Set
            Me.browseNodeLookupField = value
        End Set
    End Property
End Class
