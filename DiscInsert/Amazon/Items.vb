Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class Items

        Private requestField As Request

        Private correctedQueryField As CorrectedQuery

        Private qidField As String

        Private engineQueryField As String

        ''' <summary>
        ''' TotalResults and TotalPages arrive as text. For example, parsing "95" and "10" gives 95
        ''' results over 10 pages. A missing element leaves Nothing, which must be handled apart
        ''' from zero.
        ''' </summary>
        Private totalResultsField As String

        Private totalPagesField As String

        Private searchResultsMapField() As SearchResultsMapSearchIndex

        Private itemField() As Item

        Private searchBinSetsField() As SearchBinSet

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As Request)
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' Present only when the response supplies a CorrectedQuery element.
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
        ''' Qid and EngineQuery are kept as opaque text and are not interpreted here.
        ''' </summary>
        Public Property Qid() As String
            Get
                Return Me.qidField
            End Get
            Set(ByVal value As String)
                Me.qidField = value
            End Set
        End Property

        Public Property EngineQuery() As String
            Get
                Return Me.engineQueryField
            End Get
            Set(ByVal value As String)
                Me.engineQueryField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType tells the serializer that the schema type is xs:nonNegativeInteger, while the
        ''' property stays a String. Assigning a value in code enforces no numeric range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set(ByVal value As String)
                Me.totalResultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same handling as TotalResults, so pages and results can disagree if the data does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set(ByVal value As String)
                Me.totalPagesField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: a SearchResultsMap element with one SearchIndex child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchIndex", IsNullable:=False)> _
        Public Property SearchResultsMap() As SearchResultsMapSearchIndex()
            Get
                Return Me.searchResultsMapField
            End Get
            Set(ByVal value As SearchResultsMapSearchIndex())
                Me.searchResultsMapField = value
            End Set
        End Property

        ''' <summary>
        ''' The array property is named Item, and so is each repeated element written directly under
        ''' Items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Item")> _
        Public Property Item() As Item()
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Item())
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: a SearchBinSets element with SearchBinSet children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchBinSet", IsNullable:=False)> _
        Public Property SearchBinSets() As SearchBinSet()
            Get
                Return Me.searchBinSetsField
            End Get
            Set(ByVal value As SearchBinSet())
                Me.searchBinSetsField = value
            End Set
        End Property
    End Class
End Namespace
