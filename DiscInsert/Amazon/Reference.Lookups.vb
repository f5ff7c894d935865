' Defines the XML-serializable shapes of several web-service exchanges: request envelopes for
' item, browse-node, list, customer-content and similarity lookups or searches, the matching
' responses, and nested result records such as bins, excerpts, guides and customer details. Each
' class is only private backing fields behind get/set properties. No member validates, converts,
' links or defaults anything, so every value is exactly what a caller or XmlSerializer last
' stored. XmlSerializer maps each public property to a child element, or to an attribute where
' marked, in one schema namespace shared by all classes. Envelopes carry account and option
' strings plus one Shared request and a Request array, while each response pairs an
' OperationRequest with an array of result containers; no instance shares state with another.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon

    ''' <summary>
    ''' Holds one guide together with its usage counts and the first and last tagging records. The
    ''' attribute block ties the class to an anonymous schema type in the service namespace.
    ''' XmlSerializer matches child elements by both local name and that namespace, so elements that
    ''' arrive in any other namespace are skipped without an exception, and the matching properties
    ''' stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TaggedGuides

        ''' <summary>
        ''' Backing store for Guide. It is Nothing when no Guide element was read, and while it is
        ''' Nothing the serializer writes no Guide element.
        ''' </summary>
        Private guideField As Guide

        ''' <summary>
        ''' Counts arrive as text and stay text. Nothing parses them, so "12" and "012" remain
        ''' different values, and a caller that needs arithmetic must parse them itself and handle
        ''' empty or non-numeric input.
        ''' </summary>
        Private distinctUsersField As String

        ''' <summary>
        ''' Kept apart from DistinctUsers. No member relates the two counts, so nothing here checks
        ''' one against the other.
        ''' </summary>
        Private totalUsagesField As String

        ''' <summary>
        ''' The first and last tagging records are independent references. Setting one never touches
        ''' the other, and both may point at the same Tagging instance if a caller assigns it to
        ''' each.
        ''' </summary>
        Private firstTaggingField As Tagging

        Private lastTaggingField As Tagging

        ''' <summary>
        ''' The property name doubles as the element name, so renaming Guide changes the XML it
        ''' reads and writes. Adding an XmlElementAttribute that carries the old name keeps the
        ''' mapping intact.
        ''' </summary>
        Public Property Guide() As Guide
            Get
                Return Me.guideField
            End Get
            Set
                Me.guideField = value
            End Set
        End Property

        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property

        ''' <summary>
        ''' Like DistinctUsers, this is raw text. Comparing two totals as strings orders "9" after
        ''' "10", so convert before comparing.
        ''' </summary>
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property

        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors FirstTagging. An incoming document that carries only one of the two tagging
        ''' elements leaves the other Nothing.
        ''' </summary>
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a single guide identifier and is the type behind TaggedGuides.Guide.
    ''' DebuggerStepThroughAttribute makes step-into pass over these trivial accessors, so stepping
    ''' through calling code does not stop inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Guide

        ''' <summary>
        ''' The identifier is an opaque string with no format or length check. An empty string
        ''' serializes as an empty GuideId element, while Nothing leaves the element out.
        ''' </summary>
        Private guideIdField As String

        Public Property GuideId() As String
            Get
                Return Me.guideIdField
            End Get
            Set
                Me.guideIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a list identifier with its display name. The two strings are set independently, so a
    ''' record may hold an id without a name or a name without an id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListmaniaListsListmaniaList

        ''' <summary>
        ''' Written as a ListId child element exactly as stored, without trimming or checking.
        ''' </summary>
        Private listIdField As String

        Private listNameField As String

        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property

        ''' <summary>
        ''' ListName is display text only. No lookup by name exists here, so two records with the
        ''' same name stay distinct objects.
        ''' </summary>
        Public Property ListName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Summarizes in-book search hits as a total count and one excerpt. SerializableAttribute also
    ''' allows runtime binary serialization, which then requires every referenced type, such as
    ''' SearchInsideExcerpt, to be serializable as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SearchInside

        ''' <summary>
        ''' TotalExcerpts may exceed what this class holds. With TotalExcerpts "7", an instance
        ''' still carries at most the one SearchInsideExcerpt in Excerpt.
        ''' </summary>
        Private totalExcerptsField As String

        Private excerptField As SearchInsideExcerpt

        ''' <summary>
        ''' The nonNegativeInteger data type names the schema type the text stands for. The property
        ''' stays a String, so the value is kept whole whatever its size. Callers parse it
        ''' themselves, for example Integer.Parse on "7" giving 7, and must handle Nothing when the
        ''' element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalExcerpts() As String
            Get
                Return Me.totalExcerptsField
            End Get
            Set
                Me.totalExcerptsField = value
            End Set
        End Property

        ''' <summary>
        ''' Excerpt is a single object, not an array, so this class gives no indexed access to
        ''' several excerpts.
        ''' </summary>
        Public Property Excerpt() As SearchInsideExcerpt
            Get
                Return Me.excerptField
            End Get
            Set
                Me.excerptField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One excerpt hit with its position and text. Every member is a string, including the page and
    ''' sequence numbers, so no numeric range is enforced. DesignerCategoryAttribute("code") makes
    ''' Visual Studio open the class in the code editor instead of a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SearchInsideExcerpt

        ''' <summary>
        ''' The checksum is stored verbatim. Nothing here computes it or compares it against Text.
        ''' </summary>
        Private checksumField As String

        Private pageTypeField As String

        ''' <summary>
        ''' PageNumber and SequenceNumber are text. Sorting excerpts by them as strings puts "10"
        ''' before "9", so convert them to numbers before ordering.
        ''' </summary>
        Private pageNumberField As String

        Private sequenceNumberField As String

        Private textField As String

        Public Property Checksum() As String
            Get
                Return Me.checksumField
            End Get
            Set
                Me.checksumField = value
            End Set
        End Property

        Public Property PageType() As String
            Get
                Return Me.pageTypeField
            End Get
            Set
                Me.pageTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written as a PageNumber element. An empty value is kept as an empty string, not
        ''' turned into zero.
        ''' </summary>
        Public Property PageNumber() As String
            Get
                Return Me.pageNumberField
            End Get
            Set
                Me.pageNumberField = value
            End Set
        End Property

        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Text maps to a child element named Text, not to the inner text of the excerpt element,
        ''' because it carries no XmlTextAttribute.
        ''' </summary>
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one alternate edition of an item by ASIN, title and binding, all plain strings. No
    ''' member resolves the ASIN to any other object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemAlternateVersion

        ''' <summary>
        ''' Backing field for ASIN. The property name is used unchanged as the element name.
        ''' </summary>
        Private aSINField As String

        Private titleField As String

        Private bindingField As String

        ''' <summary>
        ''' XML names are case-sensitive, so an incoming element spelled Asin would not bind, and
        ''' this property would stay Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' Binding is free text. No member maps it to a fixed set of values, so any string
        ''' round-trips unchanged.
        ''' </summary>
        Public Property Binding() As String
            Get
                Return Me.bindingField
            End Get
            Set
                Me.bindingField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups result bins under one narrowing dimension: NarrowBy names the dimension, and each Bin
    ''' is one bucket within it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SearchBinSet

        ''' <summary>
        ''' Both Nothing and a zero-length array write no Bin elements. Code that reads a
        ''' deserialized instance should therefore allow for Nothing before iterating.
        ''' </summary>
        Private binField() As Bin

        Private narrowByField As String

        ''' <summary>
        ''' Naming the element Bin flattens the array, so two entries are written as two sibling Bin
        ''' elements directly inside SearchBinSet. Without this attribute, the serializer would nest
        ''' the entries in a container element and incoming flat elements would no longer bind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Bin")>  _
        Public Property Bin() As Bin()
            Get
                Return Me.binField
            End Get
            Set
                Me.binField = value
            End Set
        End Property

        ''' <summary>
        ''' Marked as an attribute, so NarrowBy set to "Subject" appears as NarrowBy="Subject" on
        ''' the SearchBinSet start tag rather than as a child element. A Nothing value leaves the
        ''' attribute off.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property NarrowBy() As String
            Get
                Return Me.narrowByField
            End Get
            Set
                Me.narrowByField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One bucket within a bin set: its name, how many items fall into it, and the name/value
    ''' parameters that select it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Bin

        ''' <summary>
        ''' BinName is display text. Two bins with the same name are still separate entries in the
        ''' parent array.
        ''' </summary>
        Private binNameField As String

        ''' <summary>
        ''' The count is held as text, so nothing in this class checks that it is positive or
        ''' numeric.
        ''' </summary>
        Private binItemCountField As String

        Private binParameterField() As BinBinParameter

        Public Property BinName() As String
            Get
                Return Me.binNameField
            End Get
            Set
                Me.binNameField = value
            End Set
        End Property

        ''' <summary>
        ''' The positiveInteger data type describes the schema type. The property stays a String, so
        ''' any range check happens wherever the value is used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property BinItemCount() As String
            Get
                Return Me.binItemCountField
            End Get
            Set
                Me.binItemCountField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened like SearchBinSet.Bin. Each BinBinParameter entry becomes its own BinParameter
        ''' element inside the bin, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BinParameter")>  _
        Public Property BinParameter() As BinBinParameter()
            Get
                Return Me.binParameterField
            End Get
            Set
                Me.binParameterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A single name/value pair attached to a bin. Order and duplicates are whatever the containing
    ''' array holds, since nothing here removes repeated names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BinBinParameter

        Private nameField As String

        Private valueField As String

        ''' <summary>
        ''' Name is mapped to a Name element. The serializer does not use this string as an XML
        ''' name, so any text is allowed.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' A property called Value sits beside the setter's implicit parameter value. VB names
        ''' ignore case, and inside Set the parameter shadows the property, so the setter stores the
        ''' incoming argument.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Writing Me.Value = value here would call this setter again and recurse until the
                ' stack overflows.
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outbound envelope for an item lookup: account identifiers and option strings, then one
    ''' Shared request and any number of Request entries. A caller fills it and hands it to the
    ''' serializer. Nothing is defaulted, so any unset property is simply left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemLookup

        ''' <summary>
        ''' MarketplaceDomain and the identifier fields below are free text. Nothing here checks
        ''' that any of them is present or well formed.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Access key identifier sent with the envelope. Leaving it Nothing omits the element
        ''' rather than sending an empty value.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        ''' <summary>
        ''' Validate and XMLEscaping are strings, not Booleans, so the exact text placed in them is
        ''' what gets written.
        ''' </summary>
        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' Single request object written under the element name Shared. It is a separate slot from
        ''' the Request array entries.
        ''' </summary>
        Private sharedField As ItemLookupRequest

        Private requestField() As ItemLookupRequest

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
        ''' The brackets escape the VB keyword Shared. The serializer still uses the plain name
        ''' Shared for the element.
        ''' </summary>
        Public Property [Shared]() As ItemLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes its own Request element, so an array of three ItemLookupRequest
        ''' objects produces three Request siblings and Nothing produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ItemLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inbound result of an item lookup, filled by deserialization: the OperationRequest record
    ''' plus one Items container for each Items element received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemLookupResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' When no Items element arrives, this may be Nothing. Check it before indexing, because
        ''' Items(0) on Nothing throws a NullReferenceException.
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
        ''' Flattened mapping, so repeated Items elements directly under the response fill this
        ''' array in document order.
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
    ''' Envelope for a browse-node lookup, member-for-member parallel to ItemLookup but typed on
    ''' BrowseNodeLookupRequest. The envelopes share no base type, so a change to one has to be
    ''' repeated by hand in each sibling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BrowseNodeLookup

        ''' <summary>
        ''' Same role as in ItemLookup. Values are copied into the outgoing XML unchanged.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' The Shared slot is typed to this operation, so the compiler rejects an ItemLookupRequest
        ''' here.
        ''' </summary>
        Private sharedField As BrowseNodeLookupRequest

        ''' <summary>
        ''' Backing array for Request. It is kept as assigned, so later changes a caller makes to
        ''' the same array object show up in the next serialization.
        ''' </summary>
        Private requestField() As BrowseNodeLookupRequest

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

        Public Property [Shared]() As BrowseNodeLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened into sibling Request elements. The array order is the order in which they are
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As BrowseNodeLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of a browse-node lookup: the OperationRequest record and an array of BrowseNodes
    ''' containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BrowseNodeLookupResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' BrowseNodes entries map one-to-one to BrowseNodes elements in the reply, so a reply with
        ''' two such elements fills a two-entry array.
        ''' </summary>
        Private browseNodesField() As BrowseNodes

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name matches the property name. Both must change together, or incoming
        ''' BrowseNodes elements stop binding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNodes")>  _
        Public Property BrowseNodes() As BrowseNodes()
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a list search. It carries the same six account and option strings as the other
    ''' envelopes and uses ListSearchRequest for Shared and Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListSearch

        ''' <summary>
        ''' An empty string still writes an empty MarketplaceDomain element, whereas Nothing writes
        ''' none. The two outputs are not the same XML.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' Holds one ListSearchRequest. Assigning a new object replaces the reference and does not
        ''' merge it with the old one.
        ''' </summary>
        Private sharedField As ListSearchRequest

        ''' <summary>
        ''' Zero, one or many ListSearchRequest entries. This class sets no upper bound and performs
        ''' no count check.
        ''' </summary>
        Private requestField() As ListSearchRequest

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

        Public Property [Shared]() As ListSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of a list search. Its Lists array uses the same Lists class as ListLookupResponse, so
    ''' code that walks lists can serve both operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListSearchResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' One entry per Lists element received. It may be Nothing when none arrived.
        ''' </summary>
        Private listsField() As Lists

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
        Public Property Lists() As Lists()
            Get
                Return Me.listsField
            End Get
            Set
                Me.listsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container for a page of list results: the Request record, the totals, and the List records
    ''' themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Lists

        ''' <summary>
        ''' Typed on the Request class, which differs from the typed request arrays in the
        ''' envelopes. It is left Nothing when no Request element is present.
        ''' </summary>
        Private requestField As Request

        Private totalResultsField As String

        Private totalPagesField As String

        Private listField() As List

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing ties TotalResults to the length of the List array, so "42" may sit beside a
        ''' ten-entry array.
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
        ''' TotalPages is also text. A caller paging through results must parse it before comparing
        ''' it with its own page counter, and must treat Nothing or empty text as unknown.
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
        ''' Flattened List elements fill this array. The property name List matches the element
        ''' name, so renaming one without the other breaks binding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("List")>  _
        Public Property List() As List()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a list lookup, with ListLookupRequest as its Shared and Request type. Apart
    ''' from that type, it is laid out like ListSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListLookup

        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        ''' <summary>
        ''' XMLEscaping is sent as given. This class itself never escapes or unescapes any text.
        ''' </summary>
        Private xMLEscapingField As String

        Private sharedField As ListLookupRequest

        ''' <summary>
        ''' Array of ListLookupRequest entries. This type differs from ListSearch's request type, so
        ''' requests cannot be moved between the two envelopes without conversion.
        ''' </summary>
        Private requestField() As ListLookupRequest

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

        Public Property [Shared]() As ListLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as sibling Request elements, one per entry, with none written when the array is
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of a list lookup, identical in shape to ListSearchResponse. The two are separate
    ''' types, so an instance of one cannot be assigned to a variable of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListLookupResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' Holds the Lists containers received for the lookup, in document order.
        ''' </summary>
        Private listsField() As Lists

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
        Public Property Lists() As Lists()
            Get
                Return Me.listsField
            End Get
            Set
                Me.listsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a customer-content search, typed on CustomerContentSearchRequest for Shared and
    ''' Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentSearch

        ''' <summary>
        ''' Passed through untouched. No member of the envelope reads another, so the properties may
        ''' be set in any order.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' Shared request for this search. It is Nothing until assigned, and then no Shared element
        ''' is written.
        ''' </summary>
        Private sharedField As CustomerContentSearchRequest

        Private requestField() As CustomerContentSearchRequest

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

        Public Property [Shared]() As CustomerContentSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each CustomerContentSearchRequest entry becomes a Request element. An empty array writes
        ''' no Request elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CustomerContentSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of a customer-content search, delivering Customers containers.
    ''' CustomerContentLookupResponse reuses the same Customers class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentSearchResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' Filled from repeated Customers elements. Check it for Nothing before looping.
        ''' </summary>
        Private customersField() As Customers

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Customers")>  _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A page of customer records with totals. It is shaped like Lists but holds Customer entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Customers

        ''' <summary>
        ''' The Request record for this page. It is Nothing when the element is absent.
        ''' </summary>
        Private requestField As Request

        Private totalResultsField As String

        Private totalPagesField As String

        Private customerField() As Customer

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' The total is text with no parsing. Whether it matches the Customer array length is not
        ''' checked here.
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
        ''' TotalPages stays text. For example, "3" must be parsed to 3 before being used as a loop
        ''' limit.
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
        ''' Flattened Customer elements fill this array in the order they appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customer")>  _
        Public Property Customer() As Customer()
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One customer record: identifiers, a nickname, a birthday string, an optional location, any
    ''' number of review blocks and one Tags block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Customer

        ''' <summary>
        ''' CustomerId is opaque text and is not checked for uniqueness across records.
        ''' </summary>
        Private customerIdField As String

        Private nicknameField As String

        ''' <summary>
        ''' Birthday is raw text. No date parsing happens, so its format is whatever the XML
        ''' supplied.
        ''' </summary>
        Private birthdayField As String

        ''' <summary>
        ''' WishListId is stored separately from CustomerId, and nothing here joins the two.
        ''' </summary>
        Private wishListIdField As String

        ''' <summary>
        ''' Location is Nothing unless a Location element was present, so check it before reading
        ''' City or Country.
        ''' </summary>
        Private locationField As CustomerLocation

        ''' <summary>
        ''' Several CustomerReviews blocks can appear, so this is an array, flattened by the
        ''' attribute on its property.
        ''' </summary>
        Private customerReviewsField() As CustomerReviews

        ''' <summary>
        ''' Tags is a single object, not an array, so only one Tags block is held per customer.
        ''' </summary>
        Private tagsField As Tags

        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property

        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set
                Me.nicknameField = value
            End Set
        End Property

        Public Property Birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
            End Set
        End Property

        Public Property WishListId() As String
            Get
                Return Me.wishListIdField
            End Get
            Set
                Me.wishListIdField = value
            End Set
        End Property

        Public Property Location() As CustomerLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerReviews")>  _
        Public Property CustomerReviews() As CustomerReviews()
            Get
                Return Me.customerReviewsField
            End Get
            Set
                Me.customerReviewsField = value
            End Set
        End Property

        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Location details as four independent strings. No member derives City, State or Country from
    ''' UserDefinedLocation, or the reverse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerLocation

        ''' <summary>
        ''' Free-text location kept beside the structured parts. Both may be set at the same time.
        ''' </summary>
        Private userDefinedLocationField As String

        Private cityField As String

        Private stateField As String

        Private countryField As String

        Public Property UserDefinedLocation() As String
            Get
                Return Me.userDefinedLocationField
            End Get
            Set
                Me.userDefinedLocationField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property

        ''' <summary>
        ''' State is plain text and is not checked against Country.
        ''' </summary>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a customer-content lookup, with the same eight members as the other envelopes,
    ''' typed on CustomerContentLookupRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentLookup

        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' Shared CustomerContentLookupRequest. It is distinct from the search request type used by
        ''' CustomerContentSearch.
        ''' </summary>
        Private sharedField As CustomerContentLookupRequest

        ''' <summary>
        ''' Request entries for the lookup. Their order is kept when they are written.
        ''' </summary>
        Private requestField() As CustomerContentLookupRequest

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

        Public Property [Shared]() As CustomerContentLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CustomerContentLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of a customer-content lookup. Its Customers array is read the same way as in
    ''' CustomerContentSearchResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentLookupResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' Same Customers container as the search response, so code that reads customers can serve
        ''' both.
        ''' </summary>
        Private customersField() As Customers

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Customers")>  _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a similarity lookup built from SimilarityLookupRequest entries. Like every
    ''' envelope here, it performs no request itself and only carries values for serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SimilarityLookup

        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        ''' <summary>
        ''' The Shared SimilarityLookupRequest. Leaving it Nothing keeps the Shared element out of
        ''' the output.
        ''' </summary>
        Private sharedField As SimilarityLookupRequest

        ''' <summary>
        ''' Backing array for the Request entries. A Nothing array and an empty array both write
        ''' nothing.
        ''' </summary>
        Private requestField() As SimilarityLookupRequest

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

        Public Property [Shared]() As SimilarityLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Last member of the envelope. Its entries are flattened into sibling Request elements,
        ''' one per SimilarityLookupRequest.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SimilarityLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
End Namespace
