Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ItemSearch

        ''' <summary>
        ''' MarketplaceDomain is stored as text, and its value is not checked.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' The access key and subscription id are written as plain element text, exactly as set.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        ''' <summary>
        ''' AssociateTag is optional text. A Nothing value writes no element.
        ''' </summary>
        Private associateTagField As String

        ''' <summary>
        ''' XMLEscaping and Validate are free-form strings here. The class puts no restriction on
        ''' their values, so a misspelled value is passed on unchanged.
        ''' </summary>
        Private xMLEscapingField As String

        Private validateField As String

        Private sharedField As ItemSearchRequest

        Private requestField() As ItemSearchRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets let the property use the Visual Basic keyword Shared as its name. The XML
        ''' element is still named Shared.
        ''' </summary>
        Public Property [Shared]() As ItemSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As ItemSearchRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry is written as its own Request element directly under ItemSearch. Shared
        ''' and the Request entries use the same ItemSearchRequest type, so one object placed in
        ''' both is serialized separately in each place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As ItemSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As ItemSearchRequest())
                Me.requestField = value
            End Set
        End Property
    End Class
End Namespace
