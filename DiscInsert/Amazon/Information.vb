Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class Information

        Private requestField As Request

        Private operationInformationField() As OperationInformation

        Private responseGroupInformationField() As ResponseGroupInformation

        ''' <summary>
        ''' The same Request type that Items carries, so the same echo fields appear in help and
        ''' search results.
        ''' </summary>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As Request)
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' Each OperationInformation element becomes one array entry, in document order, with no
        ''' wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationInformation")> _
        Public Property OperationInformation() As OperationInformation()
            Get
                Return Me.operationInformationField
            End Get
            Set(ByVal value As OperationInformation())
                Me.operationInformationField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened in the same way as OperationInformation, so both kinds of entries sit side by
        ''' side under the same parent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroupInformation")> _
        Public Property ResponseGroupInformation() As ResponseGroupInformation()
            Get
                Return Me.responseGroupInformationField
            End Get
            Set(ByVal value As ResponseGroupInformation())
                Me.responseGroupInformationField = value
            End Set
        End Property
    End Class
End Namespace
