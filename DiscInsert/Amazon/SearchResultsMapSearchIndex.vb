Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class SearchResultsMapSearchIndex

        Private indexNameField As String

        Private resultsField As String

        Private pagesField As String

        Private correctedQueryField As CorrectedQuery

        Private relevanceRankField As String

        Private aSINField() As String

        ''' <summary>
        ''' IndexName is plain text and is not checked against any list of indexes.
        ''' </summary>
        Public Property IndexName() As String
            Get
                Return Me.indexNameField
            End Get
            Set(ByVal value As String)
                Me.indexNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Results and Pages use xs:nonNegativeInteger, so zero is a valid value. RelevanceRank
        ''' below uses xs:positiveInteger, so its lowest valid value is 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Results() As String
            Get
                Return Me.resultsField
            End Get
            Set(ByVal value As String)
                Me.resultsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Pages() As String
            Get
                Return Me.pagesField
            End Get
            Set(ByVal value As String)
                Me.pagesField = value
            End Set
        End Property

        ''' <summary>
        ''' The same CorrectedQuery type Items uses. Here it applies only to this index.
        ''' </summary>
        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set(ByVal value As CorrectedQuery)
                Me.correctedQueryField = value
            End Set
        End Property

        ''' <summary>
        ''' As a String, the rank is not range-checked in code. Parse it before comparing, since the
        ''' text "10" sorts before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property RelevanceRank() As String
            Get
                Return Me.relevanceRankField
            End Get
            Set(ByVal value As String)
                Me.relevanceRankField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most lists here, ASIN is flattened: each ASIN element repeats directly under
        ''' SearchIndex, giving one array entry per identifier, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ASIN")> _
        Public Property ASIN() As String()
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String())
                Me.aSINField = value
            End Set
        End Property
    End Class
End Namespace
