' Holds one name and value pair that the XML serializer reads from or writes to a single element.
' Both values are carried as XML attributes, not child elements. OperationRequest collects these
' in its Arguments list.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ArgumentsArgument

        Private nameField As String

        Private valueField As String

        ''' <summary>
        ''' Written as a Name attribute on the Argument element. A Nothing value writes no
        ''' attribute, and an absent attribute leaves the field Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Value is independent of Name, so either may be present without the other after reading.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
