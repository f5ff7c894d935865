Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ResponseGroupInformation

        Private nameField As String

        Private creationDateField As String

        Private validOperationsField() As String

        Private elementsField() As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' CreationDate is stored as a String, so no date format is parsed or checked. Callers must
        ''' parse it themselves and handle Nothing.
        ''' </summary>
        Public Property CreationDate() As String
            Get
                Return Me.creationDateField
            End Get
            Set(ByVal value As String)
                Me.creationDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list of operation names, each an Operation child of ValidOperations. The names
        ''' are plain text and are not matched against OperationInformation entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Operation", IsNullable:=False)> _
        Public Property ValidOperations() As String()
            Get
                Return Me.validOperationsField
            End Get
            Set(ByVal value As String())
                Me.validOperationsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list of element names, each an Element child of Elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Element", IsNullable:=False)> _
        Public Property Elements() As String()
            Get
                Return Me.elementsField
            End Get
            Set(ByVal value As String())
                Me.elementsField = value
            End Set
        End Property
    End Class
End Namespace
