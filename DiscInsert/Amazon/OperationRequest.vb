Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class OperationRequest

        Private hTTPHeadersField() As HTTPHeadersHeader

        Private requestIdField As String

        Private argumentsField() As ArgumentsArgument

        Private errorsField() As ErrorsError

        ''' <summary>
        ''' A Single cannot be Nothing, so the flag below records whether the element was actually
        ''' present.
        ''' </summary>
        Private requestProcessingTimeField As Single

        Private requestProcessingTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Wrapped list: an HTTPHeaders element with one Header child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Header", IsNullable:=False)> _
        Public Property HTTPHeaders() As HTTPHeadersHeader()
            Get
                Return Me.hTTPHeadersField
            End Get
            Set(ByVal value As HTTPHeadersHeader())
                Me.hTTPHeadersField = value
            End Set
        End Property

        ''' <summary>
        ''' RequestId is opaque text and is not parsed.
        ''' </summary>
        Public Property RequestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set(ByVal value As String)
                Me.requestIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: an Arguments element with one Argument child per name and value pair.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Argument", IsNullable:=False)> _
        Public Property Arguments() As ArgumentsArgument()
            Get
                Return Me.argumentsField
            End Get
            Set(ByVal value As ArgumentsArgument())
                Me.argumentsField = value
            End Set
        End Property

        ''' <summary>
        ''' Errors about the operation as a whole. Per-item errors live on Item.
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

        Public Property RequestProcessingTime() As Single
            Get
                Return Me.requestProcessingTimeField
            End Get
            Set(ByVal value As Single)
                Me.requestProcessingTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Under the serializer's XxxSpecified convention, this flag decides whether
        ''' RequestProcessingTime is written, and it is set True when the element is read. XmlIgnore
        ''' keeps the flag itself out of the XML. Setting the time to 0.25 without setting this flag
        ''' True writes nothing for it. Reading a response without the element leaves the time at 0
        ''' and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RequestProcessingTimeSpecified() As Boolean
            Get
                Return Me.requestProcessingTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestProcessingTimeFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
