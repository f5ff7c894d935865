Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ItemSearchResponse

        Private operationRequestField As OperationRequest

        Private itemsField() As Items

        ''' <summary>
        ''' Describes how the call was processed, separate from the results themselves.
        ''' </summary>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened list: Items elements repeat directly under the response, one array entry each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")> _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As Items())
                Me.itemsField = value
            End Set
        End Property
    End Class
End Namespace
