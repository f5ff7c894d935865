Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class CorrectedQuery

        Private keywordsField As String

        Private messageField As String

        ''' <summary>
        ''' Filled from the Keywords child element. It stays Nothing when the response has none, so
        ''' check it before use.
        ''' </summary>
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set(ByVal value As String)
                Me.keywordsField = value
            End Set
        End Property

        ''' <summary>
        ''' Message is kept as raw text and is not tied to Keywords in any way.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property
    End Class
End Namespace
