Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Amazon
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")> _
    Partial Public Class OperationInformation

        Private nameField As String

        Private descriptionField As String

        ''' <summary>
        ''' Each array stays Nothing when its wrapper element is absent. An empty wrapper may yield
        ''' an empty array instead, so check for both.
        ''' </summary>
        Private requiredParametersField() As String

        Private availableParametersField() As String

        Private defaultResponseGroupsField() As String

        Private availableResponseGroupsField() As String

        ''' <summary>
        ''' Name is plain text. It is the only value here that identifies the operation.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' RequiredParameters and AvailableParameters use the same item name, Parameter, so only
        ''' the wrapper element tells the two lists apart. Renaming the property changes which XML
        ''' element it matches.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=False)> _
        Public Property RequiredParameters() As String()
            Get
                Return Me.requiredParametersField
            End Get
            Set(ByVal value As String())
                Me.requiredParametersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=False)> _
        Public Property AvailableParameters() As String()
            Get
                Return Me.availableParametersField
            End Get
            Set(ByVal value As String())
                Me.availableParametersField = value
            End Set
        End Property

        ''' <summary>
        ''' Response groups follow the same pattern: DefaultResponseGroups and
        ''' AvailableResponseGroups differ only by their wrapper element name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=False)> _
        Public Property DefaultResponseGroups() As String()
            Get
                Return Me.defaultResponseGroupsField
            End Get
            Set(ByVal value As String())
                Me.defaultResponseGroupsField = value
            End Set
        End Property

        ''' <summary>
        ''' Entries are plain group names. They are not linked to ResponseGroupInformation objects.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=False)> _
        Public Property AvailableResponseGroups() As String()
            Get
                Return Me.availableResponseGroupsField
            End Get
            Set(ByVal value As String())
                Me.availableResponseGroupsField = value
            End Set
        End Property
    End Class
End Namespace
