Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class HelpResponse

        Private operationRequestField As OperationRequest

        Private informationField() As Information

        ''' <summary>
        ''' Single child element. It is Nothing when the response omits it.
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
        ''' XmlElement flattens the array, so each Information element is a direct repeated child
        ''' with no wrapper element. Check for Nothing or an empty array before indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Information")> _
        Public Property Information() As Information()
            Get
                Return Me.informationField
            End Get
            Set(ByVal value As Information())
                Me.informationField = value
            End Set
        End Property
    End Class

End Namespace
