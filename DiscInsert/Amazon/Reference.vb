' Defines plain data holders that XmlSerializer fills from, and writes back to, the XML messages
' of an e-commerce web service, each class standing for one nested element. Every class with
' members keeps each child element in a private field behind a get/set property that does no
' checking, so data moves only through the serializer. Parents such as PromotionDetails, Tag and
' List hold child objects or arrays, and those hold strings, decimals and further objects. The
' member-less classes at the end only mark that an element was present. No state is shared between
' instances and no call order is required, but the attributes fix what the XML must look like.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon
    
    ''' <summary>
    ''' AnonymousType:=true maps the class to an unnamed schema type, so it only appears as the
    ''' content of a named element inside a parent. The Namespace value must equal the namespace of
    ''' the incoming XML exactly; if it differs, XmlSerializer treats the elements as unknown and
    ''' every property stays Nothing. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") opens the file in the code editor instead of a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class LoyaltyPoints
        
        ''' <summary>
        ''' Holds the points total as element text. A caller needing a number tests for Nothing and
        ''' then parses it, for example "250" to 250.
        ''' </summary>
        Private pointsField As String
        
        ''' <summary>
        ''' Set only when a TypicalRedemptionValue element is present. Price declares no members, so
        ''' a non-Nothing value records that presence and nothing more, and the element's children
        ''' are skipped while reading.
        ''' </summary>
        Private typicalRedemptionValueField As Price
        
        ''' <summary>
        ''' The DataType names the schema type used for reading and writing. That type has no upper
        ''' bound, which is why the property is String, so a value longer than a Long can hold
        ''' survives a round trip unchanged. The setter itself performs no range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Points() As String
            Get
                Return Me.pointsField
            End Get
            Set
                Me.pointsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlElement attribute, the child element is matched by the property name
        ''' TypicalRedemptionValue in the class's namespace, so renaming the property would stop
        ''' that element from being read.
        ''' </summary>
        Public Property TypicalRedemptionValue() As Price
            Get
                Return Me.typicalRedemptionValueField
            End Get
            Set
                Me.typicalRedemptionValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one promotion as two independently read parts. Several values, such as PromotionId,
    ''' StartDate and EndDate, appear in both parts, and nothing here keeps the two copies equal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Promotion
        
        ''' <summary>
        ''' Nothing when the response has no Summary element, so code reading Summary.PromotionId
        ''' checks for Nothing first.
        ''' </summary>
        Private summaryField As PromotionSummary
        
        Private detailsField As PromotionDetails
        
        Public Property Summary() As PromotionSummary
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Details is read from its own element even when Summary is absent, so either part can be
        ''' Nothing independently of the other.
        ''' </summary>
        Public Property Details() As PromotionDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every value is the raw text of its element with no parsing by this class. A missing element
    ''' reads as Nothing, and a malformed date reaches the caller unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class PromotionSummary
        
        Private promotionIdField As String
        
        Private categoryField As String
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private eligibilityRequirementDescriptionField As String
        
        Private benefitDescriptionField As String
        
        Private termsAndConditionsField As String
        
        Public Property PromotionId() As String
            Get
                Return Me.promotionIdField
            End Get
            Set
                Me.promotionIdField = value
            End Set
        End Property
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' StartDate and EndDate are strings, not Date values. Comparing them as text gives date
        ''' order only when both use the same fixed-width, year-first format, so parse both before
        ''' testing whether a promotion is current.
        ''' </summary>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property EligibilityRequirementDescription() As String
            Get
                Return Me.eligibilityRequirementDescriptionField
            End Get
            Set
                Me.eligibilityRequirementDescriptionField = value
            End Set
        End Property
        
        Public Property BenefitDescription() As String
            Get
                Return Me.benefitDescriptionField
            End Get
            Set
                Me.benefitDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as one string however long, with line breaks inside the element text preserved as
        ''' read.
        ''' </summary>
        Public Property TermsAndConditions() As String
            Get
                Return Me.termsAndConditionsField
            End Get
            Set
                Me.termsAndConditionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Full promotion record: identifiers and texts as strings, the requirement and benefit lists
    ''' as arrays inside wrapper elements, and the applicability block as a single child object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class PromotionDetails
        
        ''' <summary>
        ''' MerchantId and OwningMerchantId are read from two separate elements and may differ; this
        ''' class does not relate them.
        ''' </summary>
        Private merchantIdField As String
        
        Private owningMerchantIdField As String
        
        Private promotionIdField As String
        
        Private promotionCategoryField As String
        
        Private merchantPromotionIdField As String
        
        Private groupClaimCodeField As String
        
        Private couponCombinationTypeField As String
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private termsAndConditionsField As String
        
        ''' <summary>
        ''' Nothing when no EligibilityRequirements element is present, so loops over
        ''' EligibilityRequirements or Benefits test for Nothing first.
        ''' </summary>
        Private eligibilityRequirementsField() As PromotionEligibilityRequirement
        
        Private benefitsField() As PromotionBenefit
        
        Private itemApplicabilityField As PromotionItemApplicability
        
        Private merchandisingMessageField As String
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        Public Property OwningMerchantId() As String
            Get
                Return Me.owningMerchantIdField
            End Get
            Set
                Me.owningMerchantIdField = value
            End Set
        End Property
        
        Public Property PromotionId() As String
            Get
                Return Me.promotionIdField
            End Get
            Set
                Me.promotionIdField = value
            End Set
        End Property
        
        Public Property PromotionCategory() As String
            Get
                Return Me.promotionCategoryField
            End Get
            Set
                Me.promotionCategoryField = value
            End Set
        End Property
        
        Public Property MerchantPromotionId() As String
            Get
                Return Me.merchantPromotionIdField
            End Get
            Set
                Me.merchantPromotionIdField = value
            End Set
        End Property
        
        Public Property GroupClaimCode() As String
            Get
                Return Me.groupClaimCodeField
            End Get
            Set
                Me.groupClaimCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String rather than an enumeration, so any value the service sends is accepted
        ''' and no fixed list of combination types exists here.
        ''' </summary>
        Public Property CouponCombinationType() As String
            Get
                Return Me.couponCombinationTypeField
            End Get
            Set
                Me.couponCombinationTypeField = value
            End Set
        End Property
        
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property TermsAndConditions() As String
            Get
                Return Me.termsAndConditionsField
            End Get
            Set
                Me.termsAndConditionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the array inside a wrapper element named after the property, with one
        ''' EligibilityRequirement child per entry. For example, two entries give one
        ''' EligibilityRequirements element holding two EligibilityRequirement elements.
        ''' IsNullable:=false means a Nothing entry is left out instead of being written as a nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("EligibilityRequirement", IsNullable:=false)>  _
        Public Property EligibilityRequirements() As PromotionEligibilityRequirement()
            Get
                ' Returns the stored array itself, not a copy, so assigning to an index of the
                ' result changes this object's data.
                Return Me.eligibilityRequirementsField
            End Get
            Set
                Me.eligibilityRequirementsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside the Benefits wrapper only children named Benefit become entries. Each becomes a
        ''' PromotionBenefit, which holds no data, so the array length is the count of Benefit
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Benefit", IsNullable:=false)>  _
        Public Property Benefits() As PromotionBenefit()
            Get
                Return Me.benefitsField
            End Get
            Set
                Me.benefitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single object rather than an array; it is Nothing when the ItemApplicability element
        ''' is absent.
        ''' </summary>
        Public Property ItemApplicability() As PromotionItemApplicability
            Get
                Return Me.itemApplicabilityField
            End Get
            Set
                Me.itemApplicabilityField = value
            End Set
        End Property
        
        Public Property MerchandisingMessage() As String
            Get
                Return Me.merchandisingMessageField
            End Get
            Set
                Me.merchandisingMessageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summarizes an item's variations with four separate Price objects and a merchant id. Nothing
    ''' here compares the lowest and highest values or requires all four to be present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class VariationSummary
        
        Private lowestPriceField As Price
        
        Private highestPriceField As Price
        
        Private lowestSalePriceField As Price
        
        Private highestSalePriceField As Price
        
        Private singleMerchantIdField As String
        
        Public Property LowestPrice() As Price
            Get
                Return Me.lowestPriceField
            End Get
            Set
                Me.lowestPriceField = value
            End Set
        End Property
        
        Public Property HighestPrice() As Price
            Get
                Return Me.highestPriceField
            End Get
            Set
                Me.highestPriceField = value
            End Set
        End Property
        
        Public Property LowestSalePrice() As Price
            Get
                Return Me.lowestSalePriceField
            End Get
            Set
                Me.lowestSalePriceField = value
            End Set
        End Property
        
        Public Property HighestSalePrice() As Price
            Get
                Return Me.highestSalePriceField
            End Get
            Set
                Me.highestSalePriceField = value
            End Set
        End Property
        
        Public Property SingleMerchantId() As String
            Get
                Return Me.singleMerchantIdField
            End Get
            Set
                Me.singleMerchantIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an item's variations: two reported counts, the dimension names inside a wrapper, and
    ''' the variation items as flat repeated elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Variations
        
        ''' <summary>
        ''' TotalVariations and TotalVariationPages are read from their own elements and are not
        ''' derived from the Item array. TotalVariations can therefore differ from Item.Length, so
        ''' iterate by Item.Length.
        ''' </summary>
        Private totalVariationsField As String
        
        Private totalVariationPagesField As String
        
        ''' <summary>
        ''' Dimension names arrive inside a VariationDimensions wrapper, one VariationDimension
        ''' child per name, in document order; for example, two such children give a two-entry
        ''' array.
        ''' </summary>
        Private variationDimensionsField() As String
        
        Private itemField() As Item
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariations() As String
            Get
                Return Me.totalVariationsField
            End Get
            Set
                Me.totalVariationsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariationPages() As String
            Get
                Return Me.totalVariationPagesField
            End Get
            Set
                Me.totalVariationPagesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("VariationDimension", IsNullable:=false)>  _
        Public Property VariationDimensions() As String()
            Get
                Return Me.variationDimensionsField
            End Get
            Set
                Me.variationDimensionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No wrapper here: each Item element directly under Variations becomes one entry in
        ''' document order, so three Item siblings give an array of length three. Test the property
        ''' for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Review statistics for an item plus the reviews themselves. AverageRating is a Decimal paired
    ''' with a Specified flag, while the counts are nonNegativeInteger text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerReviews
        
        Private averageRatingField As Decimal
        
        ''' <summary>
        ''' False by default, so a CustomerReviews built in code omits AverageRating when written
        ''' until this flag is also set True.
        ''' </summary>
        Private averageRatingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Counts are held as text. Integer.TryParse returns False both for Nothing and for values
        ''' beyond Integer's range, which gives callers one check for both cases.
        ''' </summary>
        Private totalReviewsField As String
        
        Private totalReviewPagesField As String
        
        Private reviewField() As Review
        
        ''' <summary>
        ''' Read as xs:decimal, so text such as "4.5" becomes 4.5D. Text that is not a valid decimal
        ''' makes the whole deserialization throw instead of leaving this at 0.
        ''' </summary>
        Public Property AverageRating() As Decimal
            Get
                Return Me.averageRatingField
            End Get
            Set
                Me.averageRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, and its name, AverageRating plus Specified,
        ''' ties it to AverageRating by the serializer's naming rule. Reading sets it True only when
        ''' an AverageRating element appears, and writing emits AverageRating only while it is True.
        ''' Without it, a missing rating and a true 0 would both read as 0D.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageRatingSpecified() As Boolean
            Get
                Return Me.averageRatingFieldSpecified
            End Get
            Set
                Me.averageRatingFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviews() As String
            Get
                Return Me.totalReviewsField
            End Get
            Set
                Me.totalReviewsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviewPages() As String
            Get
                Return Me.totalReviewPagesField
            End Get
            Set
                Me.totalReviewPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Review child becomes one entry in document order. TotalReviews is a separately
        ''' reported count and need not equal Review.Length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Review")>  _
        Public Property Review() As Review()
            Get
                Return Me.reviewField
            End Get
            Set
                Me.reviewField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One customer review. Rating follows the same Decimal-plus-Specified pairing as
    ''' CustomerReviews.AverageRating, and the vote counts are nonNegativeInteger text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Review
        
        Private aSINField As String
        
        Private ratingField As Decimal
        
        ''' <summary>
        ''' Test RatingSpecified before using Rating: a review with no Rating element leaves Rating
        ''' at 0D, which otherwise cannot be told apart from a real zero.
        ''' </summary>
        Private ratingFieldSpecified As Boolean
        
        ''' <summary>
        ''' HelpfulVotes and TotalVotes are independent strings, and nothing enforces HelpfulVotes
        ''' not exceeding TotalVotes. A ratio such as 7 of 10, giving 0.7, must be parsed and
        ''' computed by the caller, who also guards against a "0" total.
        ''' </summary>
        Private helpfulVotesField As String
        
        ''' <summary>
        ''' Review.CustomerId and Reviewer.CustomerId come from different elements and are not kept
        ''' in step.
        ''' </summary>
        Private customerIdField As String
        
        Private reviewerField As Reviewer
        
        Private totalVotesField As String
        
        Private dateField As String
        
        Private summaryField As String
        
        Private contentField As String
        
        ''' <summary>
        ''' The ASIN is never converted to a number, so leading zeros and letters are kept exactly
        ''' as received.
        ''' </summary>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property Rating() As Decimal
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatingSpecified() As Boolean
            Get
                Return Me.ratingFieldSpecified
            End Get
            Set
                Me.ratingFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property HelpfulVotes() As String
            Get
                Return Me.helpfulVotesField
            End Get
            Set
                Me.helpfulVotesField = value
            End Set
        End Property
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the review has no Reviewer element, so reading Reviewer.Name needs a
        ''' Nothing check.
        ''' </summary>
        Public Property Reviewer() As Reviewer
            Get
                Return Me.reviewerField
            End Get
            Set
                Me.reviewerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the VB keyword Date. The serializer still uses Date as the element
        ''' name, and the value stays text rather than a Date.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property Summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies a reviewer with four optional strings; each is Nothing when its element is
    ''' missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Reviewer
        
        Private customerIdField As String
        
        Private nameField As String
        
        Private nicknameField As String
        
        Private locationField As String
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set
                Me.nicknameField = value
            End Set
        End Property
        
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One editorial text with its source. IsLinkSuppressed is a Boolean whose presence is tracked
    ''' by a separate Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class EditorialReview
        
        Private sourceField As String
        
        Private contentField As String
        
        Private isLinkSuppressedField As Boolean
        
        Private isLinkSuppressedFieldSpecified As Boolean
        
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Content holds the decoded element text, so markup escaped in the XML, such as
        ''' &amp;lt;b&amp;gt;, arrives here as literal angle-bracket characters.
        ''' </summary>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as xs:boolean, so "true" or "1" give True and "false" or "0" give False. When the
        ''' element is absent this is False and IsLinkSuppressedSpecified stays False, which is the
        ''' only way to tell the two cases apart.
        ''' </summary>
        Public Property IsLinkSuppressed() As Boolean
            Get
                Return Me.isLinkSuppressedField
            End Get
            Set
                Me.isLinkSuppressedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsLinkSuppressedSpecified() As Boolean
            Get
                Return Me.isLinkSuppressedFieldSpecified
            End Get
            Set
                Me.isLinkSuppressedFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same ASIN and Title shape as AccessoriesAccessory but is a distinct type, so values
    ''' move between the two only by copying both strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SimilarProductsSimilarProduct
        
        Private aSINField As String
        
        Private titleField As String
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A second two-string holder whose ASIN and Title are raw element text with no format checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class AccessoriesAccessory
        
        Private aSINField As String
        
        Private titleField As String
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One disc of a track listing: Number comes from an attribute on the disc element, and each
    ''' Track child becomes one entry. A disc element with Number="2" and three Track children gives
    ''' Number "2" and a three-entry Track array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TracksDisc
        
        Private trackField() As TracksDiscTrack
        
        Private numberField As String
        
        <System.Xml.Serialization.XmlElementAttribute("Track")>  _
        Public Property Track() As TracksDiscTrack()
            Get
                Return Me.trackField
            End Get
            Set
                Me.trackField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute reads Number from an attribute of the element instead of from a child
        ''' element. positiveInteger is unbounded, hence String, and the setter does not enforce the
        ''' lower bound of 1.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TracksDiscTrack
        
        Private numberField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText maps Value to the element's own text content, so a Track element with Number="5"
        ''' whose text is T gives Number "5" and Value T. A class may put XmlText on only one
        ''' member.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a Request object with a flat array of BrowseNode entries, one per BrowseNode child
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BrowseNodes
        
        Private requestField As Request
        
        Private browseNodeField() As BrowseNode
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BrowseNode declares no members, so each entry only marks that a BrowseNode element was
        ''' present, and the array length is the number of those elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNode")>  _
        Public Property BrowseNode() As BrowseNode()
            Get
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Tag statistics together with the tags themselves. Unlike the counts in other classes,
    ''' DistinctTags, DistinctItems, DistinctUsers and TotalUsages carry no DataType, so they map to
    ''' xs:string and any text is accepted and written back as is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Tags
        
        Private requestField As Request
        
        Private distinctTagsField As String
        
        Private distinctItemsField As String
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        ''' <summary>
        ''' FirstTagging and LastTagging are separate Tagging objects. Tagging declares no members,
        ''' so each only signals that its element was present.
        ''' </summary>
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        ''' <summary>
        ''' Flat repeated Tag elements, each becoming one Tag entry in document order.
        ''' </summary>
        Private tagField() As Tag
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        Public Property DistinctTags() As String
            Get
                Return Me.distinctTagsField
            End Get
            Set
                Me.distinctTagsField = value
            End Set
        End Property
        
        Public Property DistinctItems() As String
            Get
                Return Me.distinctItemsField
            End Get
            Set
                Me.distinctItemsField = value
            End Set
        End Property
        
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Tag")>  _
        Public Property Tag() As Tag()
            Get
                Return Me.tagField
            End Get
            Set
                Me.tagField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tag with its usage counts and three kinds of tagged content, each kind kept in its own
    ''' flat array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Tag
        
        Private nameField As String
        
        Private tagTypeField As TagTagType
        
        ''' <summary>
        ''' When no TagType element is present this stays False, and TagType keeps its type's
        ''' default value, which was not read from the XML.
        ''' </summary>
        Private tagTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' These counts are String without a DataType, so reading accepts "1,024" as readily as
        ''' "1024". Integer.Parse rejects the comma form under its default number style.
        ''' </summary>
        Private distinctItemsField As String
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        Private taggedItemsField() As TaggedItems
        
        Private taggedListmaniaListsField() As TaggedListmaniaLists
        
        Private taggedGuidesField() As TaggedGuides
        
        ''' <summary>
        ''' Name is the tag text. Two Tag entries with the same Name stay separate objects, since
        ''' nothing here merges duplicates.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TagType() As TagTagType
            Get
                Return Me.tagTypeField
            End Get
            Set
                Me.tagTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TagTypeSpecified() As Boolean
            Get
                Return Me.tagTypeFieldSpecified
            End Get
            Set
                Me.tagTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property DistinctItems() As String
            Get
                Return Me.distinctItemsField
            End Get
            Set
                Me.distinctItemsField = value
            End Set
        End Property
        
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaggedItems, TaggedListmaniaLists and TaggedGuides children are told apart by element
        ''' name; each child goes into the array for its name, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TaggedItems")>  _
        Public Property TaggedItems() As TaggedItems()
            Get
                Return Me.taggedItemsField
            End Get
            Set
                Me.taggedItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TaggedListmaniaLists")>  _
        Public Property TaggedListmaniaLists() As TaggedListmaniaLists()
            Get
                Return Me.taggedListmaniaListsField
            End Get
            Set
                Me.taggedListmaniaListsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TaggedGuides")>  _
        Public Property TaggedGuides() As TaggedGuides()
            Get
                Return Me.taggedGuidesField
            End Get
            Set
                Me.taggedGuidesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tagged item with its usage figures. The counts are plain strings, so comparing "9" and
    ''' "10" as text puts "10" first; parse them before comparing or summing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TaggedItems
        
        Private itemField As Item
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tagged list with its usage figures. List here is the List class, which itself holds
    ''' Tags, so Tags, Tag, TaggedListmaniaLists, List and Tags again can nest, and the serializer
    ''' follows the chain only as deep as the XML goes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TaggedListmaniaLists
        
        Private listField As List
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        Public Property List() As List
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
        
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A customer list with descriptive text, counts, an optional rating with its Specified flag,
    ''' its tags and its entries. All counts and dates are kept as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class List
        
        Private listIdField As String
        
        ''' <summary>
        ''' ListURL is plain text; no Uri check is made, so an invalid address is stored as given.
        ''' </summary>
        Private listURLField As String
        
        Private registryNumberField As String
        
        Private listNameField As String
        
        Private listTypeField As ListListType
        
        ''' <summary>
        ''' Pairs with ListType like the other Specified flags: it is False when the ListType
        ''' element is absent, and ListType is written only while it is True.
        ''' </summary>
        Private listTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' TotalItems and TotalPages are reported counts read from their own elements.
        ''' ListItem.Length holds only the entries present in this XML and need not match them.
        ''' </summary>
        Private totalItemsField As String
        
        Private totalPagesField As String
        
        ''' <summary>
        ''' DateCreated and OccasionDate are unparsed text, so callers convert them before doing any
        ''' date arithmetic.
        ''' </summary>
        Private dateCreatedField As String
        
        Private occasionDateField As String
        
        Private customerNameField As String
        
        Private partnerNameField As String
        
        Private additionalNameField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' Image declares no members, so a non-Nothing value only shows that an Image element was
        ''' present.
        ''' </summary>
        Private imageField As Image
        
        Private averageRatingField As Decimal
        
        ''' <summary>
        ''' As in CustomerReviews, check AverageRatingSpecified before trusting AverageRating,
        ''' because an unrated list reads 0D.
        ''' </summary>
        Private averageRatingFieldSpecified As Boolean
        
        Private totalVotesField As String
        
        Private totalTimesReadField As String
        
        ''' <summary>
        ''' Nothing when the list has no Tags element. Recursive code walking from here into Tags
        ''' stops at Nothing values rather than assuming every level is filled.
        ''' </summary>
        Private tagsField As Tags
        
        ''' <summary>
        ''' Each ListItem child becomes one entry in document order, with no wrapper element around
        ''' them.
        ''' </summary>
        Private listItemField() As ListItem
        
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        Public Property ListURL() As String
            Get
                Return Me.listURLField
            End Get
            Set
                Me.listURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so leading zeros and separators in the registry number survive.
        ''' </summary>
        Public Property RegistryNumber() As String
            Get
                Return Me.registryNumberField
            End Get
            Set
                Me.registryNumberField = value
            End Set
        End Property
        
        Public Property ListName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = value
            End Set
        End Property
        
        Public Property ListType() As ListListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ListTypeSpecified() As Boolean
            Get
                Return Me.listTypeFieldSpecified
            End Get
            Set
                Me.listTypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalItems() As String
            Get
                Return Me.totalItemsField
            End Get
            Set
                Me.totalItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        Public Property DateCreated() As String
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property OccasionDate() As String
            Get
                Return Me.occasionDateField
            End Get
            Set
                Me.occasionDateField = value
            End Set
        End Property
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property PartnerName() As String
            Get
                Return Me.partnerNameField
            End Get
            Set
                Me.partnerNameField = value
            End Set
        End Property
        
        Public Property AdditionalName() As String
            Get
                Return Me.additionalNameField
            End Get
            Set
                Me.additionalNameField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property Image() As Image
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        Public Property AverageRating() As Decimal
            Get
                Return Me.averageRatingField
            End Get
            Set
                Me.averageRatingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageRatingSpecified() As Boolean
            Get
                Return Me.averageRatingFieldSpecified
            End Get
            Set
                Me.averageRatingFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalTimesRead() As String
            Get
                Return Me.totalTimesReadField
            End Get
            Set
                Me.totalTimesReadField = value
            End Set
        End Property
        
        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ListItem")>  _
        Public Property ListItem() As ListItem()
            Get
                Return Me.listItemField
            End Get
            Set
                Me.listItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of a list: its own id, when it was added, a comment, the wanted and received
    ''' quantities, and the item itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListItem
        
        Private listItemIdField As String
        
        Private dateAddedField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' QuantityDesired and QuantityReceived are plain strings with no DataType. The outstanding
        ''' amount must be parsed and computed by the caller; for example, "3" desired and "1"
        ''' received give 2. Nothing guarantees that received does not exceed desired.
        ''' </summary>
        Private quantityDesiredField As String
        
        Private quantityReceivedField As String
        
        ''' <summary>
        ''' Nothing when the entry has no Item element.
        ''' </summary>
        Private itemField As Item
        
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        Public Property DateAdded() As String
            Get
                Return Me.dateAddedField
            End Get
            Set
                Me.dateAddedField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property QuantityDesired() As String
            Get
                Return Me.quantityDesiredField
            End Get
            Set
                Me.quantityDesiredField = value
            End Set
        End Property
        
        Public Property QuantityReceived() As String
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                Me.quantityReceivedField = value
            End Set
        End Property
        
        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ' Types that the classes above name and whose members no code reads.
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Address
    End Class
    
    ''' <summary>
    ''' Has no members, so reading a BrowseNode element creates an empty instance and skips all its
    ''' children, and writing one produces an element with no content.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BrowseNode
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class BrowseNodeLookupRequest
    End Class
    
    ''' <summary>
    ''' SerializableAttribute lets instances take part in runtime serialization, which requires
    ''' every object in a graph to be serializable. It has no effect on XmlSerializer.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartAddRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartClearRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartCreateRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartGetRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartItem
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CartModifyRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CollectionsCollection
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class CustomerContentSearchRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class DecimalWithUnits
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Help
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class HelpRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Image
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemAttributes
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ItemSearchRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class ListSearchRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MerchantItemAttributesCreator
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MerchantItemAttributesItemDimensions
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MerchantItemAttributesLanguage
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MerchantItemAttributesPackageDimensions
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class MerchantItemAttributesVendorRebate
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class NonNegativeIntegerWithUnits
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class OfferSummary
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Offers
    End Class
    
    ''' <summary>
    ''' Price is the type of LoyaltyPoints.TypicalRedemptionValue and of the four VariationSummary
    ''' prices, so any property declared here would be read for all five elements at once.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Price
    End Class
    
    ''' <summary>
    ''' PromotionBenefit is the entry type of PromotionDetails.Benefits. With no members, one
    ''' instance is created per Benefit element and that element's content is discarded.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class PromotionBenefit
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class PromotionEligibilityRequirement
    End Class
    
    ''' <summary>
    ''' The type of PromotionDetails.ItemApplicability; whatever that element contains is skipped
    ''' when reading.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class PromotionItemApplicability
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Seller
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerListingSearchRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SellerLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class SimilarityLookupRequest
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class StringWithUnits
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TagLookupRequest
    End Class
    
    ''' <summary>
    ''' Tagging is the type of the FirstTagging and LastTagging properties of Tags, Tag, TaggedItems
    ''' and TaggedListmaniaLists, so a member declared here would be filled in all eight places.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class Tagging
    End Class
    
    ''' <summary>
    ''' Like every type here, it has only the implicit public parameterless constructor, which
    ''' XmlSerializer needs to create instances while reading.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2007-10-29")>  _
    Public Class TransactionLookupRequest
    End Class
    
End Namespace
