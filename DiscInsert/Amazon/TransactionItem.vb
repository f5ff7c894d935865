Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class TransactionItem

        Private transactionItemIdField As String

        ''' <summary>
        ''' Quantity is text and is not parsed. The class does not compute TotalPrice from UnitPrice
        ''' and Quantity; both prices are stored as given.
        ''' </summary>
        Private quantityField As String

        Private unitPriceField As Price

        Private totalPriceField As Price

        Private aSINField As String

        Private childTransactionItemsField() As TransactionItem

        Public Property TransactionItemId() As String
            Get
                Return Me.transactionItemIdField
            End Get
            Set(ByVal value As String)
                Me.transactionItemIdField = value
            End Set
        End Property

        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As String)
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' UnitPrice and TotalPrice are separate Price objects, and either may be Nothing.
        ''' </summary>
        Public Property UnitPrice() As Price
            Get
                Return Me.unitPriceField
            End Get
            Set(ByVal value As Price)
                Me.unitPriceField = value
            End Set
        End Property

        Public Property TotalPrice() As Price
            Get
                Return Me.totalPriceField
            End Get
            Set(ByVal value As Price)
                Me.totalPriceField = value
            End Set
        End Property

        ''' <summary>
        ''' ASIN is plain text and is not validated.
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
        ''' Wrapped list: ChildTransactionItems holds TransactionItem children, each of which may
        ''' hold its own. The object graph must stay a tree, because the serializer cannot write an
        ''' instance that contains itself.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=False)> _
        Public Property ChildTransactionItems() As TransactionItem()
            Get
                Return Me.childTransactionItemsField
            End Get
            Set(ByVal value As TransactionItem())
                Me.childTransactionItemsField = value
            End Set
        End Property
    End Class
End Namespace
