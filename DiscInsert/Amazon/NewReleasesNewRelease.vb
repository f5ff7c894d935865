Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class NewReleasesNewRelease

        Private aSINField As String

        Private titleField As String

        ''' <summary>
        ''' The identifier is not validated, so an entry may carry a title without an ASIN.
        ''' </summary>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property

        ''' <summary>
        ''' The title is stored as given, with no trimming or length limit.
        ''' </summary>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
    End Class

End Namespace
