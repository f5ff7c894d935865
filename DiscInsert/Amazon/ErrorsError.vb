Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class ErrorsError

        Private codeField As String

        Private messageField As String

        ''' <summary>
        ''' Code is kept as raw text, so a comparison must match the exact string the response
        ''' carried.
        ''' </summary>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set(ByVal value As String)
                Me.codeField = value
            End Set
        End Property

        ''' <summary>
        ''' Message may be Nothing even when Code is set.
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
