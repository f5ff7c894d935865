Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ItemImageSets

        Private merchantIdField As String

        Private imageSetField() As ImageSet

        ''' <summary>
        ''' MerchantId is a plain child element. It is not validated or linked to anything else in
        ''' these classes.
        ''' </summary>
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set(ByVal value As String)
                Me.merchantIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated ImageSet elements map directly onto this array, in document order, with no
        ''' wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSet")> _
        Public Property ImageSet() As ImageSet()
            Get
                Return Me.imageSetField
            End Get
            Set(ByVal value As ImageSet())
                Me.imageSetField = value
            End Set
        End Property
    End Class
End Namespace
