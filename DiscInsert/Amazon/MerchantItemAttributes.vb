' Holds one merchant item's descriptive attributes as private fields, each exposed through a
' public property that the .NET XmlSerializer maps to a child element of the same name. Data goes
' in and out only through these properties: deserializing calls the setters, serializing calls the
' getters, and no accessor does more than store or return its field. Strings and arrays that are
' Nothing are left out of the output. Each of the fourteen Boolean flags is written only when its
' paired ...Specified property is True, and the serializer sets that flag when it reads the
' element. Many counts are schema nonNegativeInteger values held as String, so callers must parse
' them.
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
''' These attributes shape tooling and serialization rather than the accessors' logic.
''' DebuggerStepThrough makes the debugger step over the plain getters and setters, and
''' DesignerCategory("code") opens the file in code view. XmlTypeAttribute with AnonymousType:=true
''' ties the class to an unnamed inline schema type in the namespace given, so no type name of its
''' own appears in the XML. Serializable also lets formatters that honor it copy the private fields
''' directly, which makes the field names part of any data stored that way.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MerchantItemAttributes
    
    ''' <summary>
    ''' No constructor is declared, so VB supplies the public parameterless one that XmlSerializer
    ''' needs to create instances. A constructor that takes parameters must keep a parameterless one
    ''' beside it. Every field starts at its language default: Nothing for strings and arrays, and
    ''' False for Booleans.
    ''' </summary>
    Private actorField() As String
    
    Private addressField As Address
    
    ''' <summary>
    ''' The minimum and maximum age fields are stored independently, and no member here compares
    ''' them, so a reader cannot rely on the minimum being the smaller value.
    ''' </summary>
    Private amazonMaximumAgeField As DecimalWithUnits
    
    Private amazonMinimumAgeField As DecimalWithUnits
    
    ''' <summary>
    ''' Plural in name but a single String, unlike the String() fields such as actorField. Any
    ''' number of modes arrives as the text of one element, not as separate elements.
    ''' </summary>
    Private apertureModesField As String
    
    Private artistField() As String
    
    Private aspectRatioField As String
    
    Private assemblyInstructionsField As String
    
    ''' <summary>
    ''' Typed String although its name reads like a yes/no flag. With no Specified partner, an
    ''' absent element leaves Nothing and a present one keeps its text exactly as read.
    ''' </summary>
    Private assemblyRequiredField As String
    
    Private audienceRatingField As String
    
    Private audioFormatField() As String
    
    Private authorField() As String
    
    Private backFindingField As String
    
    Private bandMaterialTypeField As String
    
    Private batteriesIncludedField As String
    
    Private batteriesRequiredField As String
    
    ''' <summary>
    ''' Kept as NonNegativeIntegerWithUnits, while the battery fields around it are plain strings.
    ''' Code that reads battery data must handle two different shapes: this value through that
    ''' type's own members, and the neighbors as text.
    ''' </summary>
    Private batteriesField As NonNegativeIntegerWithUnits
    
    Private batteryDescriptionField As String
    
    Private batteryTypeField As String
    
    Private bezelMaterialTypeField As String
    
    Private bindingField As String
    
    Private brandField As String
    
    Private calendarTypeField As String
    
    Private cameraManualFeaturesField() As String
    
    Private caseDiameterField As DecimalWithUnits
    
    Private caseMaterialTypeField As String
    
    Private caseThicknessField As DecimalWithUnits
    
    Private caseTypeField As String
    
    Private catalogNumberField As String
    
    ''' <summary>
    ''' Like every backing field, this one is the property name with its first letter lowered. The
    ''' XML element name comes from the public property, not from this field, so renaming the field
    ''' alone changes nothing in the XML.
    ''' </summary>
    Private cDRWDescriptionField As String
    
    Private chainTypeField As String
    
    Private claspTypeField As String
    
    Private clothingSizeField As String
    
    Private colorField As String
    
    Private compatibilityField As String
    
    Private computerHardwareTypeField As String
    
    Private computerPlatformField As String
    
    Private connectivityField As String
    
    Private continuousShootingSpeedField As DecimalWithUnits
    
    Private countryField As String
    
    Private countryOfOriginField As String
    
    Private cPUManufacturerField As String
    
    Private cPUSpeedField As DecimalWithUnits
    
    Private cPUTypeField As String
    
    ''' <summary>
    ''' Holds MerchantItemAttributesCreator objects rather than strings, one per Creator element
    ''' read, in document order.
    ''' </summary>
    Private creatorField() As MerchantItemAttributesCreator
    
    Private cuisineField As String
    
    Private customizableField As String
    
    Private delayBetweenShotsField As DecimalWithUnits
    
    Private deliveryOptionField As String
    
    Private departmentField As String
    
    Private descriptionField As String
    
    Private deweyDecimalNumberField As String
    
    Private dialColorField As String
    
    Private dialWindowMaterialTypeField As String
    
    Private digitalZoomField As DecimalWithUnits
    
    Private directorField() As String
    
    Private displaySizeField As DecimalWithUnits
    
    ''' <summary>
    ''' A count stored as String. Its property's DataType names the schema type nonNegativeInteger,
    ''' but this field accepts any text, so a value such as "abc" assigned through the setter is
    ''' stored without complaint.
    ''' </summary>
    Private drumSetPieceQuantityField As String
    
    Private dVDLayersField As String
    
    Private dVDRWDescriptionField As String
    
    Private dVDSidesField As String
    
    Private dPCIField As String
    
    ''' <summary>
    ''' Identifiers such as EAN, ISBN, UPC, MPN and SKU are kept as String. Text keeps leading zeros
    ''' that a numeric type would drop, so "0123" stays four characters instead of becoming 123.
    ''' </summary>
    Private eANField As String
    
    Private editionField As String
    
    Private eSRBAgeRatingField As String
    
    Private externalDisplaySupportDescriptionField As String
    
    Private fabricTypeField As String
    
    Private faxNumberField As String
    
    Private featureField() As String
    
    ''' <summary>
    ''' Uses StringWithUnits, unlike the NonNegativeIntegerWithUnits and DecimalWithUnits members
    ''' elsewhere, so code written for those types cannot be reused on this value as is.
    ''' </summary>
    Private firstIssueLeadTimeField As StringWithUnits
    
    Private floppyDiskDriveDescriptionField As String
    
    Private formatField() As String
    
    ''' <summary>
    ''' One of two Price-typed members, the other being listPriceField. Each holds its own instance,
    ''' so assigning one leaves the other as it was.
    ''' </summary>
    Private fixedShippingChargeField As Price
    
    Private gemTypeField As String
    
    Private graphicsCardInterfaceField As String
    
    Private graphicsDescriptionField As String
    
    Private graphicsMemorySizeField As DecimalWithUnits
    
    Private guitarAttributeField As String
    
    Private guitarBridgeSystemField As String
    
    Private guitarPickThicknessField As String
    
    Private guitarPickupConfigurationField As String
    
    ''' <summary>
    ''' The disk count is text, while the size beside it is a NonNegativeIntegerWithUnits. Code that
    ''' works out total capacity must first parse this string, for example "2" to 2, before
    ''' multiplying by the size value.
    ''' </summary>
    Private hardDiskCountField As String
    
    Private hardDiskSizeField As NonNegativeIntegerWithUnits
    
    ''' <summary>
    ''' Backing value for HasAutoFocus. On its own it never causes the element to be written,
    ''' because the serializer first checks the companion flag in hasAutoFocusFieldSpecified.
    ''' </summary>
    Private hasAutoFocusField As Boolean
    
    ''' <summary>
    ''' Defaults to False, so a new instance writes no HasAutoFocus element at all. The pair lets
    ''' "absent" be told apart from an explicit false.
    ''' </summary>
    Private hasAutoFocusFieldSpecified As Boolean
    
    Private hasBurstModeField As Boolean
    
    Private hasBurstModeFieldSpecified As Boolean
    
    Private hasInCameraEditingField As Boolean
    
    Private hasInCameraEditingFieldSpecified As Boolean
    
    Private hasRedEyeReductionField As Boolean
    
    Private hasRedEyeReductionFieldSpecified As Boolean
    
    Private hasSelfTimerField As Boolean
    
    Private hasSelfTimerFieldSpecified As Boolean
    
    Private hasTripodMountField As Boolean
    
    Private hasTripodMountFieldSpecified As Boolean
    
    Private hasVideoOutField As Boolean
    
    Private hasVideoOutFieldSpecified As Boolean
    
    Private hasViewfinderField As Boolean
    
    Private hasViewfinderFieldSpecified As Boolean
    
    Private hazardousMaterialTypeField As String
    
    Private hoursOfOperationField As String
    
    Private includedSoftwareField As String
    
    ''' <summary>
    ''' Same value-plus-Specified layout as the Has... flags, even though the name does not start
    ''' with Has.
    ''' </summary>
    Private includesMp3PlayerField As Boolean
    
    Private includesMp3PlayerFieldSpecified As Boolean
    
    Private indicationsField As String
    
    Private ingredientsField As String
    
    Private instrumentKeyField As String
    
    Private isAutographedField As Boolean
    
    Private isAutographedFieldSpecified As Boolean
    
    Private iSBNField As String
    
    Private isEmailNotifyAvailableField As Boolean
    
    Private isEmailNotifyAvailableFieldSpecified As Boolean
    
    Private isFragileField As Boolean
    
    Private isFragileFieldSpecified As Boolean
    
    Private isLabCreatedField As Boolean
    
    Private isLabCreatedFieldSpecified As Boolean
    
    Private isMemorabiliaField As Boolean
    
    Private isMemorabiliaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as NonNegativeIntegerWithUnits; like the other nested members, this class only stores
    ''' whatever instance a setter or the deserializer supplies and never builds one itself.
    ''' </summary>
    Private iSOEquivalentField As NonNegativeIntegerWithUnits
    
    Private issuesPerYearField As String
    
    ''' <summary>
    ''' The item's own dimensions, kept separate from packageDimensionsField. The two are
    ''' independent objects, and neither is derived from the other.
    ''' </summary>
    Private itemDimensionsField As MerchantItemAttributesItemDimensions
    
    Private keyboardDescriptionField As String
    
    Private labelField As String
    
    ''' <summary>
    ''' Unlike the flat String() fields, this array is serialized inside a wrapper element; see the
    ''' Languages property for how items and the wrapper are written.
    ''' </summary>
    Private languagesField() As MerchantItemAttributesLanguage
    
    Private legalDisclaimerField As String
    
    Private lineVoltageField As String
    
    Private listPriceField As Price
    
    Private macroFocusRangeField As String
    
    Private magazineTypeField As String
    
    Private malletHardnessField As String
    
    Private manufacturerField As String
    
    Private manufacturerLaborWarrantyDescriptionField As String
    
    Private manufacturerMaximumAgeField As DecimalWithUnits
    
    Private manufacturerMinimumAgeField As DecimalWithUnits
    
    Private manufacturerPartsWarrantyDescriptionField As String
    
    Private materialTypeField As String
    
    Private maximumApertureField As DecimalWithUnits
    
    Private maximumColorDepthField As String
    
    Private maximumFocalLengthField As DecimalWithUnits
    
    ''' <summary>
    ''' The counterpart maximumLowResolutionImagesField below is a plain String while this is a
    ''' NonNegativeIntegerWithUnits. Code reading both image limits must handle the two types
    ''' differently.
    ''' </summary>
    Private maximumHighResolutionImagesField As NonNegativeIntegerWithUnits
    
    Private maximumHorizontalResolutionField As NonNegativeIntegerWithUnits
    
    Private maximumLowResolutionImagesField As String
    
    Private maximumResolutionField As DecimalWithUnits
    
    Private maximumShutterSpeedField As DecimalWithUnits
    
    Private maximumVerticalResolutionField As NonNegativeIntegerWithUnits
    
    Private maximumWeightRecommendationField As DecimalWithUnits
    
    Private memorySlotsAvailableField As String
    
    Private metalStampField As String
    
    Private metalTypeField As String
    
    Private miniMovieDescriptionField As String
    
    Private minimumFocalLengthField As DecimalWithUnits
    
    Private minimumShutterSpeedField As DecimalWithUnits
    
    Private modelField As String
    
    Private modelYearField As String
    
    Private modemDescriptionField As String
    
    Private monitorSizeField As DecimalWithUnits
    
    Private monitorViewableDiagonalSizeField As DecimalWithUnits
    
    Private mouseDescriptionField As String
    
    Private mPNField As String
    
    Private musicalStyleField As String
    
    Private nativeResolutionField As String
    
    Private neighborhoodField As String
    
    Private networkInterfaceDescriptionField As String
    
    Private notebookDisplayTechnologyField As String
    
    Private notebookPointingDeviceDescriptionField As String
    
    ''' <summary>
    ''' Starts a run of numberOf... counts, all stored as String. Compare them only after parsing:
    ''' as text, "10" sorts before "9" because the first characters '1' and '9' are compared.
    ''' </summary>
    Private numberOfDiscsField As String
    
    Private numberOfIssuesField As String
    
    Private numberOfItemsField As String
    
    Private numberOfKeysField As String
    
    Private numberOfPagesField As String
    
    Private numberOfPearlsField As String
    
    Private numberOfRapidFireShotsField As String
    
    Private numberOfStonesField As String
    
    Private numberOfStringsField As String
    
    Private numberOfTracksField As String
    
    Private opticalZoomField As DecimalWithUnits
    
    ''' <summary>
    ''' Every date in this class, including publication, release and theatrical release dates, is a
    ''' plain String. Nothing here parses them, so their format is whatever the XML carried.
    ''' </summary>
    Private originalReleaseDateField As String
    
    Private outputWattageField As String
    
    Private packageDimensionsField As MerchantItemAttributesPackageDimensions
    
    Private pearlLustreField As String
    
    Private pearlMinimumColorField As String
    
    Private pearlShapeField As String
    
    Private pearlStringingMethodField As String
    
    Private pearlSurfaceBlemishesField As String
    
    Private pearlTypeField As String
    
    Private pearlUniformityField As String
    
    Private phoneNumberField As String
    
    Private photoFlashTypeField() As String
    
    Private pictureFormatField() As String
    
    Private platformField() As String
    
    Private priceRatingField As String
    
    Private processorCountField As String
    
    Private productGroupField As String
    
    Private promotionalTagField As String
    
    Private pOBoxShippingExcludedField As String
    
    Private publicationDateField As String
    
    Private publisherField As String
    
    Private purchasingChannelField() As String
    
    Private readingLevelField As String
    
    Private recorderTrackCountField As String
    
    Private regionCodeField As String
    
    Private regionOfOriginField As String
    
    Private releaseDateField As String
    
    ''' <summary>
    ''' Declared before removableMemoryField, out of alphabetical order; the matching property sits
    ''' in the same spot, which matters for element order.
    ''' </summary>
    Private returnMethodField() As String
    
    Private removableMemoryField As String
    
    Private resolutionModesField As String
    
    Private returnPolicyField As String
    
    Private ringSizeField As String
    
    Private safetyWarningField As String
    
    Private salesRestrictionField As String
    
    Private secondaryCacheSizeField As NonNegativeIntegerWithUnits
    
    Private settingTypeField As String
    
    Private sizeField As String
    
    Private sKUField As String
    
    Private soldInStoresField As String
    
    Private sizePerPearlField As String
    
    Private skillLevelField As String
    
    Private soundCardDescriptionField As String
    
    Private speakerCountField As String
    
    Private speakerDescriptionField As String
    
    Private specialFeaturesField() As String
    
    Private stoneClarityField As String
    
    Private stoneColorField As String
    
    Private stoneCutField As String
    
    Private stoneShapeField As String
    
    Private stoneWeightField As DecimalWithUnits
    
    Private studioField As String
    
    Private subscriptionLengthField As NonNegativeIntegerWithUnits
    
    Private supportedImageTypeField() As String
    
    ''' <summary>
    ''' The maximum memory size and the installed memory size below are independent DecimalWithUnits
    ''' values. Nothing keeps the installed size within the maximum.
    ''' </summary>
    Private systemBusSpeedField As DecimalWithUnits
    
    Private systemMemorySizeMaxField As DecimalWithUnits
    
    Private systemMemorySizeField As DecimalWithUnits
    
    Private systemMemoryTypeField As String
    
    Private tellingPageIndicatorField As String
    
    Private theatricalReleaseDateField As String
    
    Private titleField As String
    
    Private totalDiamondWeightField As DecimalWithUnits
    
    Private totalExternalBaysFreeField As String
    
    Private totalFirewirePortsField As String
    
    Private totalGemWeightField As DecimalWithUnits
    
    Private totalInternalBaysFreeField As String
    
    Private totalMetalWeightField As DecimalWithUnits
    
    Private totalNTSCPALPortsField As String
    
    Private totalParallelPortsField As String
    
    Private totalPCCardSlotsField As String
    
    Private totalPCISlotsFreeField As String
    
    Private totalSerialPortsField As String
    
    Private totalSVideoOutPortsField As String
    
    Private totalUSB2PortsField As String
    
    Private totalUSBPortsField As String
    
    Private totalVGAOutPortsField As String
    
    Private uPCField As String
    
    Private variationDenominationField As String
    
    Private variationDescriptionField As String
    
    ''' <summary>
    ''' A nested object serialized as its own child element. The rebate's inner details belong to
    ''' MerchantItemAttributesVendorRebate, not to this class.
    ''' </summary>
    Private vendorRebateField As MerchantItemAttributesVendorRebate
    
    Private warrantyField As String
    
    Private watchMovementTypeField As String
    
    Private websiteBuyabilityField As String
    
    Private waterResistanceDepthField As DecimalWithUnits
    
    ''' <summary>
    ''' A frequency held as String, whose property is tagged nonNegativeInteger. Only whole-number
    ''' text fits that schema type; a reading such as "863.5" can be stored here yet does not match
    ''' it.
    ''' </summary>
    Private wirelessMicrophoneFrequencyField As String
    
    ''' <summary>
    ''' XmlElementAttribute on an array makes the list flat. Actor = {"A", "B"} writes two sibling
    ''' Actor elements in array order with no wrapper, and reading them back gives a two-item array
    ''' in document order. Without the attribute, the serializer would nest the items under one
    ''' outer Actor element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Actor")>  _
    Public Property Actor() As String()
        Get
            ' Returns the stored array itself, not a copy. A caller that changes an item through
            ' this getter changes this instance's data.
            Return Me.actorField
        End Get
        Set
            ' Stores the caller's array reference, so later changes the caller makes to that array
            ' are seen here too. Nothing and an empty array both produce no Actor elements when
            ' written.
            Me.actorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no XmlElementAttribute, the element name is the property name. Renaming Address, or any
    ''' untagged property, changes which XML element it reads and writes, and breaks matching
    ''' against the schema namespace on the class.
    ''' </summary>
    Public Property Address() As Address
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The AmazonMaximumAge and AmazonMinimumAge pair is kept separate from ManufacturerMaximumAge
    ''' and ManufacturerMinimumAge, and no member reconciles the two ranges.
    ''' </summary>
    Public Property AmazonMaximumAge() As DecimalWithUnits
        Get
            Return Me.amazonMaximumAgeField
        End Get
        Set
            Me.amazonMaximumAgeField = value
        End Set
    End Property
    
    Public Property AmazonMinimumAge() As DecimalWithUnits
        Get
            Return Me.amazonMinimumAgeField
        End Get
        Set
            Me.amazonMinimumAgeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One String element, however many modes its text lists. Splitting it into parts is left to
    ''' the caller, since this class has no delimiter rule.
    ''' </summary>
    Public Property ApertureModes() As String
        Get
            Return Me.apertureModesField
        End Get
        Set
            Me.apertureModesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Artist")>  _
    Public Property Artist() As String()
        Get
            Return Me.artistField
        End Get
        Set
            Me.artistField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text: a ratio such as "16:9" is kept exactly as written, because nothing parses it into
    ''' two numbers.
    ''' </summary>
    Public Property AspectRatio() As String
        Get
            Return Me.aspectRatioField
        End Get
        Set
            Me.aspectRatioField = value
        End Set
    End Property
    
    Public Property AssemblyInstructions() As String
        Get
            Return Me.assemblyInstructionsField
        End Get
        Set
            Me.assemblyInstructionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Testing this needs a string comparison, and a Nothing value must be checked first, since
    ''' calling a string method on Nothing throws NullReferenceException.
    ''' </summary>
    Public Property AssemblyRequired() As String
        Get
            Return Me.assemblyRequiredField
        End Get
        Set
            Me.assemblyRequiredField = value
        End Set
    End Property
    
    Public Property AudienceRating() As String
        Get
            Return Me.audienceRatingField
        End Get
        Set
            Me.audienceRatingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another flat String array. Several AudioFormat elements become several items, and duplicate
    ''' entries are kept, since nothing removes repeats.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AudioFormat")>  _
    Public Property AudioFormat() As String()
        Get
            Return Me.audioFormatField
        End Get
        Set
            Me.audioFormatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Multiple authors keep their document order, so index 0 holds whichever Author element came
    ''' first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Author")>  _
    Public Property Author() As String()
        Get
            Return Me.authorField
        End Get
        Set
            Me.authorField = value
        End Set
    End Property
    
    Public Property BackFinding() As String
        Get
            Return Me.backFindingField
        End Get
        Set
            Me.backFindingField = value
        End Set
    End Property
    
    Public Property BandMaterialType() As String
        Get
            Return Me.bandMaterialTypeField
        End Get
        Set
            Me.bandMaterialTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Compare with HasAutoFocus: this flag-like value is a String with no Specified partner. An
    ''' unset value is Nothing rather than a False paired with a flag.
    ''' </summary>
    Public Property BatteriesIncluded() As String
        Get
            Return Me.batteriesIncludedField
        End Get
        Set
            Me.batteriesIncludedField = value
        End Set
    End Property
    
    Public Property BatteriesRequired() As String
        Get
            Return Me.batteriesRequiredField
        End Get
        Set
            Me.batteriesRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here checks this count against BatteriesRequired or BatteriesIncluded; the three
    ''' battery members are stored and written independently.
    ''' </summary>
    Public Property Batteries() As NonNegativeIntegerWithUnits
        Get
            Return Me.batteriesField
        End Get
        Set
            Me.batteriesField = value
        End Set
    End Property
    
    Public Property BatteryDescription() As String
        Get
            Return Me.batteryDescriptionField
        End Get
        Set
            Me.batteryDescriptionField = value
        End Set
    End Property
    
    Public Property BatteryType() As String
        Get
            Return Me.batteryTypeField
        End Get
        Set
            Me.batteryTypeField = value
        End Set
    End Property
    
    Public Property BezelMaterialType() As String
        Get
            Return Me.bezelMaterialTypeField
        End Get
        Set
            Me.bezelMaterialTypeField = value
        End Set
    End Property
    
    Public Property Binding() As String
        Get
            Return Me.bindingField
        End Get
        Set
            Me.bindingField = value
        End Set
    End Property
    
    Public Property Brand() As String
        Get
            Return Me.brandField
        End Get
        Set
            Me.brandField = value
        End Set
    End Property
    
    Public Property CalendarType() As String
        Get
            Return Me.calendarTypeField
        End Get
        Set
            Me.calendarTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array like Actor. Assigning a new array replaces the whole list rather than adding to
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CameraManualFeatures")>  _
    Public Property CameraManualFeatures() As String()
        Get
            Return Me.cameraManualFeaturesField
        End Get
        Set
            Me.cameraManualFeaturesField = value
        End Set
    End Property
    
    Public Property CaseDiameter() As DecimalWithUnits
        Get
            Return Me.caseDiameterField
        End Get
        Set
            Me.caseDiameterField = value
        End Set
    End Property
    
    Public Property CaseMaterialType() As String
        Get
            Return Me.caseMaterialTypeField
        End Get
        Set
            Me.caseMaterialTypeField = value
        End Set
    End Property
    
    Public Property CaseThickness() As DecimalWithUnits
        Get
            Return Me.caseThicknessField
        End Get
        Set
            Me.caseThicknessField = value
        End Set
    End Property
    
    Public Property CaseType() As String
        Get
            Return Me.caseTypeField
        End Get
        Set
            Me.caseTypeField = value
        End Set
    End Property
    
    Public Property CatalogNumber() As String
        Get
            Return Me.catalogNumberField
        End Get
        Set
            Me.catalogNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is CDRWDescription, spelled exactly as the property. XML names are
    ''' case-sensitive, so the backing field's lower-case c never reaches the output.
    ''' </summary>
    Public Property CDRWDescription() As String
        Get
            Return Me.cDRWDescriptionField
        End Get
        Set
            Me.cDRWDescriptionField = value
        End Set
    End Property
    
    Public Property ChainType() As String
        Get
            Return Me.chainTypeField
        End Get
        Set
            Me.chainTypeField = value
        End Set
    End Property
    
    Public Property ClaspType() As String
        Get
            Return Me.claspTypeField
        End Get
        Set
            Me.claspTypeField = value
        End Set
    End Property
    
    Public Property ClothingSize() As String
        Get
            Return Me.clothingSizeField
        End Get
        Set
            Me.clothingSizeField = value
        End Set
    End Property
    
    Public Property Color() As String
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    Public Property Compatibility() As String
        Get
            Return Me.compatibilityField
        End Get
        Set
            Me.compatibilityField = value
        End Set
    End Property
    
    Public Property ComputerHardwareType() As String
        Get
            Return Me.computerHardwareTypeField
        End Get
        Set
            Me.computerHardwareTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A single String, while the Platform property further down is a String array. Both can be
    ''' filled for one item and are read separately.
    ''' </summary>
    Public Property ComputerPlatform() As String
        Get
            Return Me.computerPlatformField
        End Get
        Set
            Me.computerPlatformField = value
        End Set
    End Property
    
    Public Property Connectivity() As String
        Get
            Return Me.connectivityField
        End Get
        Set
            Me.connectivityField = value
        End Set
    End Property
    
    Public Property ContinuousShootingSpeed() As DecimalWithUnits
        Get
            Return Me.continuousShootingSpeedField
        End Get
        Set
            Me.continuousShootingSpeedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Country and CountryOfOrigin are separate elements. This class never copies one into the
    ''' other, so each is Nothing unless its own element was present.
    ''' </summary>
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    Public Property CountryOfOrigin() As String
        Get
            Return Me.countryOfOriginField
        End Get
        Set
            Me.countryOfOriginField = value
        End Set
    End Property
    
    Public Property CPUManufacturer() As String
        Get
            Return Me.cPUManufacturerField
        End Get
        Set
            Me.cPUManufacturerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CPUSpeed keeps a DecimalWithUnits while CPUType and CPUManufacturer next to it are plain
    ''' text, so reading processor details mixes object and string handling.
    ''' </summary>
    Public Property CPUSpeed() As DecimalWithUnits
        Get
            Return Me.cPUSpeedField
        End Get
        Set
            Me.cPUSpeedField = value
        End Set
    End Property
    
    Public Property CPUType() As String
        Get
            Return Me.cPUTypeField
        End Get
        Set
            Me.cPUTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each Creator element becomes one MerchantItemAttributesCreator, in array order. Unlike Actor
    ''' or Director, the items are objects, so their inner content follows that type's own mapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Creator")>  _
    Public Property Creator() As MerchantItemAttributesCreator()
        Get
            Return Me.creatorField
        End Get
        Set
            Me.creatorField = value
        End Set
    End Property
    
    Public Property Cuisine() As String
        Get
            Return Me.cuisineField
        End Get
        Set
            Me.cuisineField = value
        End Set
    End Property
    
    Public Property Customizable() As String
        Get
            Return Me.customizableField
        End Get
        Set
            Me.customizableField = value
        End Set
    End Property
    
    Public Property DelayBetweenShots() As DecimalWithUnits
        Get
            Return Me.delayBetweenShotsField
        End Get
        Set
            Me.delayBetweenShotsField = value
        End Set
    End Property
    
    Public Property DeliveryOption() As String
        Get
            Return Me.deliveryOptionField
        End Get
        Set
            Me.deliveryOptionField = value
        End Set
    End Property
    
    Public Property Department() As String
        Get
            Return Me.departmentField
        End Get
        Set
            Me.departmentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty string set here is written as an empty Description element, while Nothing writes no
    ''' element. The two stay distinguishable after a round trip.
    ''' </summary>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as text, so a class number such as "005.133" keeps its exact digits and trailing zeros,
    ''' which a numeric type could alter.
    ''' </summary>
    Public Property DeweyDecimalNumber() As String
        Get
            Return Me.deweyDecimalNumberField
        End Get
        Set
            Me.deweyDecimalNumberField = value
        End Set
    End Property
    
    Public Property DialColor() As String
        Get
            Return Me.dialColorField
        End Get
        Set
            Me.dialColorField = value
        End Set
    End Property
    
    Public Property DialWindowMaterialType() As String
        Get
            Return Me.dialWindowMaterialTypeField
        End Get
        Set
            Me.dialWindowMaterialTypeField = value
        End Set
    End Property
    
    Public Property DigitalZoom() As DecimalWithUnits
        Get
            Return Me.digitalZoomField
        End Get
        Set
            Me.digitalZoomField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array; a caller wanting one display string must join the items itself, for example
    ''' String.Join(", ", Director) once Director is known not to be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Director")>  _
    Public Property Director() As String()
        Get
            Return Me.directorField
        End Get
        Set
            Me.directorField = value
        End Set
    End Property
    
    Public Property DisplaySize() As DecimalWithUnits
        Get
            Return Me.displaySizeField
        End Get
        Set
            Me.displaySizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="nonNegativeInteger" names the schema type for this element, while the property
    ''' stays String, so the value reaches callers as text. Parse it before any arithmetic:
    ''' Integer.Parse("12") gives 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property DrumSetPieceQuantity() As String
        Get
            Return Me.drumSetPieceQuantityField
        End Get
        Set
            Me.drumSetPieceQuantityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Option Strict Off allows arithmetic on these string counts without a cast. With DVDLayers =
    ''' "2", DVDLayers + 1 gives the Double 3, while DVDLayers &amp; 1 gives the text "21".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property DVDLayers() As String
        Get
            Return Me.dVDLayersField
        End Get
        Set
            Me.dVDLayersField = value
        End Set
    End Property
    
    Public Property DVDRWDescription() As String
        Get
            Return Me.dVDRWDescriptionField
        End Get
        Set
            Me.dVDRWDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text that does not parse, such as "", makes Integer.Parse throw FormatException.
    ''' Integer.TryParse gives callers a way to read a count like this one without an exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property DVDSides() As String
        Get
            Return Me.dVDSidesField
        End Get
        Set
            Me.dVDSidesField = value
        End Set
    End Property
    
    Public Property DPCI() As String
        Get
            Return Me.dPCIField
        End Get
        Set
            Me.dPCIField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As text, this barcode keeps leading zeros; converting it to a number and back would shorten
    ''' a value that starts with "0".
    ''' </summary>
    Public Property EAN() As String
        Get
            Return Me.eANField
        End Get
        Set
            Me.eANField = value
        End Set
    End Property
    
    Public Property Edition() As String
        Get
            Return Me.editionField
        End Get
        Set
            Me.editionField = value
        End Set
    End Property
    
    Public Property ESRBAgeRating() As String
        Get
            Return Me.eSRBAgeRatingField
        End Get
        Set
            Me.eSRBAgeRatingField = value
        End Set
    End Property
    
    Public Property ExternalDisplaySupportDescription() As String
        Get
            Return Me.externalDisplaySupportDescriptionField
        End Get
        Set
            Me.externalDisplaySupportDescriptionField = value
        End Set
    End Property
    
    Public Property FabricType() As String
        Get
            Return Me.fabricTypeField
        End Get
        Set
            Me.fabricTypeField = value
        End Set
    End Property
    
    Public Property FaxNumber() As String
        Get
            Return Me.faxNumberField
        End Get
        Set
            Me.faxNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Feature and SpecialFeatures are separate arrays under separate element names. Neither is
    ''' merged into the other here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Feature")>  _
    Public Property Feature() As String()
        Get
            Return Me.featureField
        End Get
        Set
            Me.featureField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only StringWithUnits member. A change to that type affects this property alone.
    ''' </summary>
    Public Property FirstIssueLeadTime() As StringWithUnits
        Get
            Return Me.firstIssueLeadTimeField
        End Get
        Set
            Me.firstIssueLeadTimeField = value
        End Set
    End Property
    
    Public Property FloppyDiskDriveDescription() As String
        Get
            Return Me.floppyDiskDriveDescriptionField
        End Get
        Set
            Me.floppyDiskDriveDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Inside this class, the bare name Format refers to this property. Calling the VB runtime's
    ''' Format function from here needs the Strings qualifier.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Format")>  _
    Public Property Format() As String()
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared between Format and GemType, out of alphabetical order. XmlSerializer emits elements
    ''' in the order reflection reports the properties, normally their order here, so moving this
    ''' block moves the FixedShippingCharge element in the output.
    ''' </summary>
    Public Property FixedShippingCharge() As Price
        Get
            Return Me.fixedShippingChargeField
        End Get
        Set
            Me.fixedShippingChargeField = value
        End Set
    End Property
    
    Public Property GemType() As String
        Get
            Return Me.gemTypeField
        End Get
        Set
            Me.gemTypeField = value
        End Set
    End Property
    
    Public Property GraphicsCardInterface() As String
        Get
            Return Me.graphicsCardInterfaceField
        End Get
        Set
            Me.graphicsCardInterfaceField = value
        End Set
    End Property
    
    Public Property GraphicsDescription() As String
        Get
            Return Me.graphicsDescriptionField
        End Get
        Set
            Me.graphicsDescriptionField = value
        End Set
    End Property
    
    Public Property GraphicsMemorySize() As DecimalWithUnits
        Get
            Return Me.graphicsMemorySizeField
        End Get
        Set
            Me.graphicsMemorySizeField = value
        End Set
    End Property
    
    Public Property GuitarAttribute() As String
        Get
            Return Me.guitarAttributeField
        End Get
        Set
            Me.guitarAttributeField = value
        End Set
    End Property
    
    Public Property GuitarBridgeSystem() As String
        Get
            Return Me.guitarBridgeSystemField
        End Get
        Set
            Me.guitarBridgeSystemField = value
        End Set
    End Property
    
    Public Property GuitarPickThickness() As String
        Get
            Return Me.guitarPickThicknessField
        End Get
        Set
            Me.guitarPickThicknessField = value
        End Set
    End Property
    
    Public Property GuitarPickupConfiguration() As String
        Get
            Return Me.guitarPickupConfigurationField
        End Get
        Set
            Me.guitarPickupConfigurationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as nonNegativeInteger text. "0" is a valid value distinct from Nothing: the first
    ''' writes a HardDiskCount element containing 0, the second writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property HardDiskCount() As String
        Get
            Return Me.hardDiskCountField
        End Get
        Set
            Me.hardDiskCountField = value
        End Set
    End Property
    
    Public Property HardDiskSize() As NonNegativeIntegerWithUnits
        Get
            Return Me.hardDiskSizeField
        End Get
        Set
            Me.hardDiskSizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer pairs this with HasAutoFocusSpecified. With HasAutoFocus = True and
    ''' HasAutoFocusSpecified = False, no element is written. With both True, the output is
    ''' &lt;HasAutoFocus&gt;true&lt;/HasAutoFocus&gt;. Reading that element sets both properties to
    ''' True.
    ''' </summary>
    Public Property HasAutoFocus() As Boolean
        Get
            Return Me.hasAutoFocusField
        End Get
        Set
            ' This setter does not touch HasAutoFocusSpecified, so assigning a value here alone
            ' leaves the element out of the next write.
            Me.hasAutoFocusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag out of the XML. The serializer finds it by the name
    ''' HasAutoFocus plus Specified, so renaming either property silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasAutoFocusSpecified() As Boolean
        Get
            ' False means absent. After reading XML with no HasAutoFocus element, this returns
            ' False and HasAutoFocus also returns False, and this flag is how callers tell a
            ' missing value from an explicit false.
            Return Me.hasAutoFocusFieldSpecified
        End Get
        Set
            Me.hasAutoFocusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as HasAutoFocus. Reading &lt;HasBurstMode&gt;false&lt;/HasBurstMode&gt; leaves
    ''' HasBurstMode False and HasBurstModeSpecified True.
    ''' </summary>
    Public Property HasBurstMode() As Boolean
        Get
            Return Me.hasBurstModeField
        End Get
        Set
            Me.hasBurstModeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to False after a read drops HasBurstMode from the next write, even though the
    ''' Boolean keeps the value it had.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasBurstModeSpecified() As Boolean
        Get
            Return Me.hasBurstModeFieldSpecified
        End Get
        Set
            Me.hasBurstModeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Check HasInCameraEditingSpecified before trusting this value. When that flag is False, the
    ''' False returned here is only the field default.
    ''' </summary>
    Public Property HasInCameraEditing() As Boolean
        Get
            Return Me.hasInCameraEditingField
        End Get
        Set
            Me.hasInCameraEditingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasInCameraEditingSpecified() As Boolean
        Get
            Return Me.hasInCameraEditingFieldSpecified
        End Get
        Set
            Me.hasInCameraEditingFieldSpecified = value
        End Set
    End Property
    
    Public Property HasRedEyeReduction() As Boolean
        Get
            Return Me.hasRedEyeReductionField
        End Get
        Set
            Me.hasRedEyeReductionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasRedEyeReductionSpecified() As Boolean
        Get
            Return Me.hasRedEyeReductionFieldSpecified
        End Get
        Set
            Me.hasRedEyeReductionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying attributes from one instance to another must copy both HasSelfTimer and
    ''' HasSelfTimerSpecified. Copying only the Boolean loses the element on the next write.
    ''' </summary>
    Public Property HasSelfTimer() As Boolean
        Get
            Return Me.hasSelfTimerField
        End Get
        Set
            Me.hasSelfTimerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasSelfTimerSpecified() As Boolean
        Get
            Return Me.hasSelfTimerFieldSpecified
        End Get
        Set
            Me.hasSelfTimerFieldSpecified = value
        End Set
    End Property
    
    Public Property HasTripodMount() As Boolean
        Get
            Return Me.hasTripodMountField
        End Get
        Set
            Me.hasTripodMountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasTripodMountSpecified() As Boolean
        Get
            Return Me.hasTripodMountFieldSpecified
        End Get
        Set
            Me.hasTripodMountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Eight Has... flags, from HasAutoFocus to HasViewfinder, share this value-plus-Specified
    ''' layout. A new flag of the same kind needs both properties, with XmlIgnoreAttribute on the
    ''' Specified one.
    ''' </summary>
    Public Property HasVideoOut() As Boolean
        Get
            Return Me.hasVideoOutField
        End Get
        Set
            Me.hasVideoOutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasVideoOutSpecified() As Boolean
        Get
            Return Me.hasVideoOutFieldSpecified
        End Get
        Set
            Me.hasVideoOutFieldSpecified = value
        End Set
    End Property
    
    Public Property HasViewfinder() As Boolean
        Get
            Return Me.hasViewfinderField
        End Get
        Set
            Me.hasViewfinderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasViewfinderSpecified() As Boolean
        Get
            Return Me.hasViewfinderFieldSpecified
        End Get
        Set
            Me.hasViewfinderFieldSpecified = value
        End Set
    End Property
    
    Public Property HazardousMaterialType() As String
        Get
            Return Me.hazardousMaterialTypeField
        End Get
        Set
            Me.hazardousMaterialTypeField = value
        End Set
    End Property
    
    Public Property HoursOfOperation() As String
        Get
            Return Me.hoursOfOperationField
        End Get
        Set
            Me.hoursOfOperationField = value
        End Set
    End Property
    
    Public Property IncludedSoftware() As String
        Get
            Return Me.includedSoftwareField
        End Get
        Set
            Me.includedSoftwareField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not part of the Has... group, but paired the same way with IncludesMp3PlayerSpecified.
    ''' </summary>
    Public Property IncludesMp3Player() As Boolean
        Get
            Return Me.includesMp3PlayerField
        End Get
        Set
            Me.includesMp3PlayerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludesMp3PlayerSpecified() As Boolean
        Get
            Return Me.includesMp3PlayerFieldSpecified
        End Get
        Set
            Me.includesMp3PlayerFieldSpecified = value
        End Set
    End Property
    
    Public Property Indications() As String
        Get
            Return Me.indicationsField
        End Get
        Set
            Me.indicationsField = value
        End Set
    End Property
    
    Public Property Ingredients() As String
        Get
            Return Me.ingredientsField
        End Get
        Set
            Me.ingredientsField = value
        End Set
    End Property
    
    Public Property InstrumentKey() As String
        Get
            Return Me.instrumentKeyField
        End Get
        Set
            Me.instrumentKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Is... flags (IsAutographed, IsEmailNotifyAvailable, IsFragile, IsLabCreated,
    ''' IsMemorabilia) follow the same Specified convention. Each Specified partner is independent,
    ''' so one flag can be written while the others are left out.
    ''' </summary>
    Public Property IsAutographed() As Boolean
        Get
            Return Me.isAutographedField
        End Get
        Set
            Me.isAutographedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every Specified flag here, this one is not serialized itself; it only decides whether
    ''' IsAutographed appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAutographedSpecified() As Boolean
        Get
            Return Me.isAutographedFieldSpecified
        End Get
        Set
            Me.isAutographedFieldSpecified = value
        End Set
    End Property
    
    Public Property ISBN() As String
        Get
            Return Me.iSBNField
        End Get
        Set
            Me.iSBNField = value
        End Set
    End Property
    
    Public Property IsEmailNotifyAvailable() As Boolean
        Get
            Return Me.isEmailNotifyAvailableField
        End Get
        Set
            Me.isEmailNotifyAvailableField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsEmailNotifyAvailableSpecified() As Boolean
        Get
            Return Me.isEmailNotifyAvailableFieldSpecified
        End Get
        Set
            Me.isEmailNotifyAvailableFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value of True written for IsFragile still needs IsFragileSpecified = True; the two setters
    ''' know nothing of each other.
    ''' </summary>
    Public Property IsFragile() As Boolean
        Get
            Return Me.isFragileField
        End Get
        Set
            Me.isFragileField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsFragileSpecified() As Boolean
        Get
            Return Me.isFragileFieldSpecified
        End Get
        Set
            Me.isFragileFieldSpecified = value
        End Set
    End Property
    
    Public Property IsLabCreated() As Boolean
        Get
            Return Me.isLabCreatedField
        End Get
        Set
            Me.isLabCreatedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsLabCreatedSpecified() As Boolean
        Get
            Return Me.isLabCreatedFieldSpecified
        End Get
        Set
            Me.isLabCreatedFieldSpecified = value
        End Set
    End Property
    
    Public Property IsMemorabilia() As Boolean
        Get
            Return Me.isMemorabiliaField
        End Get
        Set
            Me.isMemorabiliaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsMemorabiliaSpecified() As Boolean
        Get
            Return Me.isMemorabiliaFieldSpecified
        End Get
        Set
            Me.isMemorabiliaFieldSpecified = value
        End Set
    End Property
    
    Public Property ISOEquivalent() As NonNegativeIntegerWithUnits
        Get
            Return Me.iSOEquivalentField
        End Get
        Set
            Me.iSOEquivalentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text with no DataType, unlike NumberOfIssues, which carries nonNegativeInteger. The two
    ''' relate only by name, and nothing derives one from the other.
    ''' </summary>
    Public Property IssuesPerYear() As String
        Get
            Return Me.issuesPerYearField
        End Get
        Set
            Me.issuesPerYearField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an ItemDimensions child element holding that type's own members. The whole
    ''' element is skipped while this property is Nothing.
    ''' </summary>
    Public Property ItemDimensions() As MerchantItemAttributesItemDimensions
        Get
            Return Me.itemDimensionsField
        End Get
        Set
            Me.itemDimensionsField = value
        End Set
    End Property
    
    Public Property KeyboardDescription() As String
        Get
            Return Me.keyboardDescriptionField
        End Get
        Set
            Me.keyboardDescriptionField = value
        End Set
    End Property
    
    Public Property Label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItemAttribute without XmlArray makes a wrapped list: two items are written as one
    ''' Languages element holding two Language children. IsNullable:=false means a Nothing item
    ''' inside the array is skipped instead of being written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Language", IsNullable:=false)>  _
    Public Property Languages() As MerchantItemAttributesLanguage()
        Get
            ' Returns Nothing until a value is set or a Languages element is read, so callers that
            ' loop over the result must check for Nothing first.
            Return Me.languagesField
        End Get
        Set
            ' An empty array writes an empty Languages wrapper, while Nothing writes no wrapper at
            ' all. The flat arrays such as Actor make no such distinction.
            Me.languagesField = value
        End Set
    End Property
    
    Public Property LegalDisclaimer() As String
        Get
            Return Me.legalDisclaimerField
        End Get
        Set
            Me.legalDisclaimerField = value
        End Set
    End Property
    
    Public Property LineVoltage() As String
        Get
            Return Me.lineVoltageField
        End Get
        Set
            Me.lineVoltageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ListPrice and FixedShippingCharge are separate Price objects. This class offers no combined
    ''' figure, so any total must be built from Price's own members.
    ''' </summary>
    Public Property ListPrice() As Price
        Get
            Return Me.listPriceField
        End Get
        Set
            Me.listPriceField = value
        End Set
    End Property
    
    Public Property MacroFocusRange() As String
        Get
            Return Me.macroFocusRangeField
        End Get
        Set
            Me.macroFocusRangeField = value
        End Set
    End Property
    
    Public Property MagazineType() As String
        Get
            Return Me.magazineTypeField
        End Get
        Set
            Me.magazineTypeField = value
        End Set
    End Property
    
    Public Property MalletHardness() As String
        Get
            Return Me.malletHardnessField
        End Get
        Set
            Me.malletHardnessField = value
        End Set
    End Property
    
    Public Property Manufacturer() As String
        Get
            Return Me.manufacturerField
        End Get
        Set
            Me.manufacturerField = value
        End Set
    End Property
    
    Public Property ManufacturerLaborWarrantyDescription() As String
        Get
            Return Me.manufacturerLaborWarrantyDescriptionField
        End Get
        Set
            Me.manufacturerLaborWarrantyDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The second age range, separate from AmazonMaximumAge and AmazonMinimumAge. Nothing keeps the
    ''' two ranges in agreement.
    ''' </summary>
    Public Property ManufacturerMaximumAge() As DecimalWithUnits
        Get
            Return Me.manufacturerMaximumAgeField
        End Get
        Set
            Me.manufacturerMaximumAgeField = value
        End Set
    End Property
    
    Public Property ManufacturerMinimumAge() As DecimalWithUnits
        Get
            Return Me.manufacturerMinimumAgeField
        End Get
        Set
            Me.manufacturerMinimumAgeField = value
        End Set
    End Property
    
    Public Property ManufacturerPartsWarrantyDescription() As String
        Get
            Return Me.manufacturerPartsWarrantyDescriptionField
        End Get
        Set
            Me.manufacturerPartsWarrantyDescriptionField = value
        End Set
    End Property
    
    Public Property MaterialType() As String
        Get
            Return Me.materialTypeField
        End Get
        Set
            Me.materialTypeField = value
        End Set
    End Property
    
    Public Property MaximumAperture() As DecimalWithUnits
        Get
            Return Me.maximumApertureField
        End Get
        Set
            Me.maximumApertureField = value
        End Set
    End Property
    
    Public Property MaximumColorDepth() As String
        Get
            Return Me.maximumColorDepthField
        End Get
        Set
            Me.maximumColorDepthField = value
        End Set
    End Property
    
    Public Property MaximumFocalLength() As DecimalWithUnits
        Get
            Return Me.maximumFocalLengthField
        End Get
        Set
            Me.maximumFocalLengthField = value
        End Set
    End Property
    
    Public Property MaximumHighResolutionImages() As NonNegativeIntegerWithUnits
        Get
            Return Me.maximumHighResolutionImagesField
        End Get
        Set
            Me.maximumHighResolutionImagesField = value
        End Set
    End Property
    
    Public Property MaximumHorizontalResolution() As NonNegativeIntegerWithUnits
        Get
            Return Me.maximumHorizontalResolutionField
        End Get
        Set
            Me.maximumHorizontalResolutionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A String while MaximumHighResolutionImages is a NonNegativeIntegerWithUnits, so the same
    ''' kind of limit needs parsing here but not there.
    ''' </summary>
    Public Property MaximumLowResolutionImages() As String
        Get
            Return Me.maximumLowResolutionImagesField
        End Get
        Set
            Me.maximumLowResolutionImagesField = value
        End Set
    End Property
    
    Public Property MaximumResolution() As DecimalWithUnits
        Get
            Return Me.maximumResolutionField
        End Get
        Set
            Me.maximumResolutionField = value
        End Set
    End Property
    
    Public Property MaximumShutterSpeed() As DecimalWithUnits
        Get
            Return Me.maximumShutterSpeedField
        End Get
        Set
            Me.maximumShutterSpeedField = value
        End Set
    End Property
    
    Public Property MaximumVerticalResolution() As NonNegativeIntegerWithUnits
        Get
            Return Me.maximumVerticalResolutionField
        End Get
        Set
            Me.maximumVerticalResolutionField = value
        End Set
    End Property
    
    Public Property MaximumWeightRecommendation() As DecimalWithUnits
        Get
            Return Me.maximumWeightRecommendationField
        End Get
        Set
            Me.maximumWeightRecommendationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A count of slots as text; Integer.Parse("4") gives 4. A value with a unit attached, such as
    ''' "4 slots", fails to parse and also does not match the nonNegativeInteger schema type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property MemorySlotsAvailable() As String
        Get
            Return Me.memorySlotsAvailableField
        End Get
        Set
            Me.memorySlotsAvailableField = value
        End Set
    End Property
    
    Public Property MetalStamp() As String
        Get
            Return Me.metalStampField
        End Get
        Set
            Me.metalStampField = value
        End Set
    End Property
    
    Public Property MetalType() As String
        Get
            Return Me.metalTypeField
        End Get
        Set
            Me.metalTypeField = value
        End Set
    End Property
    
    Public Property MiniMovieDescription() As String
        Get
            Return Me.miniMovieDescriptionField
        End Get
        Set
            Me.miniMovieDescriptionField = value
        End Set
    End Property
    
    Public Property MinimumFocalLength() As DecimalWithUnits
        Get
            Return Me.minimumFocalLengthField
        End Get
        Set
            Me.minimumFocalLengthField = value
        End Set
    End Property
    
    Public Property MinimumShutterSpeed() As DecimalWithUnits
        Get
            Return Me.minimumShutterSpeedField
        End Get
        Set
            Me.minimumShutterSpeedField = value
        End Set
    End Property
    
    Public Property Model() As String
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A year held as nonNegativeInteger text. Integer.Parse is needed before comparing years
    ''' numerically, because comparing them as strings orders by characters.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property ModelYear() As String
        Get
            Return Me.modelYearField
        End Get
        Set
            Me.modelYearField = value
        End Set
    End Property
    
    Public Property ModemDescription() As String
        Get
            Return Me.modemDescriptionField
        End Get
        Set
            Me.modemDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MonitorSize and MonitorViewableDiagonalSize are stored separately. Nothing checks that the
    ''' viewable size is no larger than the full size.
    ''' </summary>
    Public Property MonitorSize() As DecimalWithUnits
        Get
            Return Me.monitorSizeField
        End Get
        Set
            Me.monitorSizeField = value
        End Set
    End Property
    
    Public Property MonitorViewableDiagonalSize() As DecimalWithUnits
        Get
            Return Me.monitorViewableDiagonalSizeField
        End Get
        Set
            Me.monitorViewableDiagonalSizeField = value
        End Set
    End Property
    
    Public Property MouseDescription() As String
        Get
            Return Me.mouseDescriptionField
        End Get
        Set
            Me.mouseDescriptionField = value
        End Set
    End Property
    
    Public Property MPN() As String
        Get
            Return Me.mPNField
        End Get
        Set
            Me.mPNField = value
        End Set
    End Property
    
    Public Property MusicalStyle() As String
        Get
            Return Me.musicalStyleField
        End Get
        Set
            Me.musicalStyleField = value
        End Set
    End Property
    
    Public Property NativeResolution() As String
        Get
            Return Me.nativeResolutionField
        End Get
        Set
            Me.nativeResolutionField = value
        End Set
    End Property
    
    Public Property Neighborhood() As String
        Get
            Return Me.neighborhoodField
        End Get
        Set
            Me.neighborhoodField = value
        End Set
    End Property
    
    Public Property NetworkInterfaceDescription() As String
        Get
            Return Me.networkInterfaceDescriptionField
        End Get
        Set
            Me.networkInterfaceDescriptionField = value
        End Set
    End Property
    
    Public Property NotebookDisplayTechnology() As String
        Get
            Return Me.notebookDisplayTechnologyField
        End Get
        Set
            Me.notebookDisplayTechnologyField = value
        End Set
    End Property
    
    Public Property NotebookPointingDeviceDescription() As String
        Get
            Return Me.notebookPointingDeviceDescriptionField
        End Get
        Set
            Me.notebookPointingDeviceDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every numberOf... count here, this is text, so sort parsed values rather than strings:
    ''' as strings, "10" sorts before "9".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfDiscs() As String
        Get
            Return Me.numberOfDiscsField
        End Get
        Set
            Me.numberOfDiscsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfIssues() As String
        Get
            Return Me.numberOfIssuesField
        End Get
        Set
            Me.numberOfIssuesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfItems() As String
        Get
            Return Me.numberOfItemsField
        End Get
        Set
            Me.numberOfItemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfKeys() As String
        Get
            Return Me.numberOfKeysField
        End Get
        Set
            Me.numberOfKeysField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A padded value such as "0300" is kept as is; parsing gives 300. Compare parsed numbers,
    ''' since "0300" and "300" differ as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfPages() As String
        Get
            Return Me.numberOfPagesField
        End Get
        Set
            Me.numberOfPagesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfPearls() As String
        Get
            Return Me.numberOfPearlsField
        End Get
        Set
            Me.numberOfPearlsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfRapidFireShots() As String
        Get
            Return Me.numberOfRapidFireShotsField
        End Get
        Set
            Me.numberOfRapidFireShotsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfStones() As String
        Get
            Return Me.numberOfStonesField
        End Get
        Set
            Me.numberOfStonesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfStrings() As String
        Get
            Return Me.numberOfStringsField
        End Get
        Set
            Me.numberOfStringsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property NumberOfTracks() As String
        Get
            Return Me.numberOfTracksField
        End Get
        Set
            Me.numberOfTracksField = value
        End Set
    End Property
    
    Public Property OpticalZoom() As DecimalWithUnits
        Get
            Return Me.opticalZoomField
        End Get
        Set
            Me.opticalZoomField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A date as plain text. Two of these strings compare in date order only when both use the same
    ''' fixed-width format.
    ''' </summary>
    Public Property OriginalReleaseDate() As String
        Get
            Return Me.originalReleaseDateField
        End Get
        Set
            Me.originalReleaseDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The DataType allows only whole non-negative numbers. A value such as "7.5" can be assigned
    ''' but does not fit that schema type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property OutputWattage() As String
        Get
            Return Me.outputWattageField
        End Get
        Set
            Me.outputWattageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from ItemDimensions. Each is its own object, so setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Public Property PackageDimensions() As MerchantItemAttributesPackageDimensions
        Get
            Return Me.packageDimensionsField
        End Get
        Set
            Me.packageDimensionsField = value
        End Set
    End Property
    
    Public Property PearlLustre() As String
        Get
            Return Me.pearlLustreField
        End Get
        Set
            Me.pearlLustreField = value
        End Set
    End Property
    
    Public Property PearlMinimumColor() As String
        Get
            Return Me.pearlMinimumColorField
        End Get
        Set
            Me.pearlMinimumColorField = value
        End Set
    End Property
    
    Public Property PearlShape() As String
        Get
            Return Me.pearlShapeField
        End Get
        Set
            Me.pearlShapeField = value
        End Set
    End Property
    
    Public Property PearlStringingMethod() As String
        Get
            Return Me.pearlStringingMethodField
        End Get
        Set
            Me.pearlStringingMethodField = value
        End Set
    End Property
    
    Public Property PearlSurfaceBlemishes() As String
        Get
            Return Me.pearlSurfaceBlemishesField
        End Get
        Set
            Me.pearlSurfaceBlemishesField = value
        End Set
    End Property
    
    Public Property PearlType() As String
        Get
            Return Me.pearlTypeField
        End Get
        Set
            Me.pearlTypeField = value
        End Set
    End Property
    
    Public Property PearlUniformity() As String
        Get
            Return Me.pearlUniformityField
        End Get
        Set
            Me.pearlUniformityField = value
        End Set
    End Property
    
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array. An item set to Nothing inside it is not written, so a list of three with one
    ''' Nothing item comes back from a round trip with two items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PhotoFlashType")>  _
    Public Property PhotoFlashType() As String()
        Get
            Return Me.photoFlashTypeField
        End Get
        Set
            Me.photoFlashTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PictureFormat")>  _
    Public Property PictureFormat() As String()
        Get
            Return Me.pictureFormatField
        End Get
        Set
            Me.pictureFormatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds several Platform elements, while ComputerPlatform keeps one string. Callers wanting
    ''' every platform value must read both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Platform")>  _
    Public Property Platform() As String()
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Despite its name, a count-typed string rather than a Price object; reading it needs parsing,
    ''' not Price handling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property PriceRating() As String
        Get
            Return Me.priceRatingField
        End Get
        Set
            Me.priceRatingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property ProcessorCount() As String
        Get
            Return Me.processorCountField
        End Get
        Set
            Me.processorCountField = value
        End Set
    End Property
    
    Public Property ProductGroup() As String
        Get
            Return Me.productGroupField
        End Get
        Set
            Me.productGroupField = value
        End Set
    End Property
    
    Public Property PromotionalTag() As String
        Get
            Return Me.promotionalTagField
        End Get
        Set
            Me.promotionalTagField = value
        End Set
    End Property
    
    Public Property POBoxShippingExcluded() As String
        Get
            Return Me.pOBoxShippingExcludedField
        End Get
        Set
            Me.pOBoxShippingExcludedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as text like OriginalReleaseDate and ReleaseDate. Nothing here checks that one date
    ''' precedes another.
    ''' </summary>
    Public Property PublicationDate() As String
        Get
            Return Me.publicationDateField
        End Get
        Set
            Me.publicationDateField = value
        End Set
    End Property
    
    Public Property Publisher() As String
        Get
            Return Me.publisherField
        End Get
        Set
            Me.publisherField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PurchasingChannel")>  _
    Public Property PurchasingChannel() As String()
        Get
            Return Me.purchasingChannelField
        End Get
        Set
            Me.purchasingChannelField = value
        End Set
    End Property
    
    Public Property ReadingLevel() As String
        Get
            Return Me.readingLevelField
        End Get
        Set
            Me.readingLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property RecorderTrackCount() As String
        Get
            Return Me.recorderTrackCountField
        End Get
        Set
            Me.recorderTrackCountField = value
        End Set
    End Property
    
    Public Property RegionCode() As String
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
        End Set
    End Property
    
    Public Property RegionOfOrigin() As String
        Get
            Return Me.regionOfOriginField
        End Get
        Set
            Me.regionOfOriginField = value
        End Set
    End Property
    
    Public Property ReleaseDate() As String
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared before RemovableMemory, out of alphabetical order. Since elements follow the
    ''' properties' order, moving this block changes where the ReturnMethod elements appear in the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ReturnMethod")>  _
    Public Property ReturnMethod() As String()
        Get
            Return Me.returnMethodField
        End Get
        Set
            Me.returnMethodField = value
        End Set
    End Property
    
    Public Property RemovableMemory() As String
        Get
            Return Me.removableMemoryField
        End Get
        Set
            Me.removableMemoryField = value
        End Set
    End Property
    
    Public Property ResolutionModes() As String
        Get
            Return Me.resolutionModesField
        End Get
        Set
            Me.resolutionModesField = value
        End Set
    End Property
    
    Public Property ReturnPolicy() As String
        Get
            Return Me.returnPolicyField
        End Get
        Set
            Me.returnPolicyField = value
        End Set
    End Property
    
    Public Property RingSize() As String
        Get
            Return Me.ringSizeField
        End Get
        Set
            Me.ringSizeField = value
        End Set
    End Property
    
    Public Property SafetyWarning() As String
        Get
            Return Me.safetyWarningField
        End Get
        Set
            Me.safetyWarningField = value
        End Set
    End Property
    
    Public Property SalesRestriction() As String
        Get
            Return Me.salesRestrictionField
        End Get
        Set
            Me.salesRestrictionField = value
        End Set
    End Property
    
    Public Property SecondaryCacheSize() As NonNegativeIntegerWithUnits
        Get
            Return Me.secondaryCacheSizeField
        End Get
        Set
            Me.secondaryCacheSizeField = value
        End Set
    End Property
    
    Public Property SettingType() As String
        Get
            Return Me.settingTypeField
        End Get
        Set
            Me.settingTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A free-text size, separate from ClothingSize and RingSize; this class never fills one from
    ''' another.
    ''' </summary>
    Public Property Size() As String
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property
    
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared between SKU and SizePerPearl; as with other out-of-order members, its position here
    ''' sets its element's position in the output.
    ''' </summary>
    Public Property SoldInStores() As String
        Get
            Return Me.soldInStoresField
        End Get
        Set
            Me.soldInStoresField = value
        End Set
    End Property
    
    Public Property SizePerPearl() As String
        Get
            Return Me.sizePerPearlField
        End Get
        Set
            Me.sizePerPearlField = value
        End Set
    End Property
    
    Public Property SkillLevel() As String
        Get
            Return Me.skillLevelField
        End Get
        Set
            Me.skillLevelField = value
        End Set
    End Property
    
    Public Property SoundCardDescription() As String
        Get
            Return Me.soundCardDescriptionField
        End Get
        Set
            Me.soundCardDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property SpeakerCount() As String
        Get
            Return Me.speakerCountField
        End Get
        Set
            Me.speakerCountField = value
        End Set
    End Property
    
    Public Property SpeakerDescription() As String
        Get
            Return Me.speakerDescriptionField
        End Get
        Set
            Me.speakerDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A flat list distinct from Feature. Assigning one never changes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SpecialFeatures")>  _
    Public Property SpecialFeatures() As String()
        Get
            Return Me.specialFeaturesField
        End Get
        Set
            Me.specialFeaturesField = value
        End Set
    End Property
    
    Public Property StoneClarity() As String
        Get
            Return Me.stoneClarityField
        End Get
        Set
            Me.stoneClarityField = value
        End Set
    End Property
    
    Public Property StoneColor() As String
        Get
            Return Me.stoneColorField
        End Get
        Set
            Me.stoneColorField = value
        End Set
    End Property
    
    Public Property StoneCut() As String
        Get
            Return Me.stoneCutField
        End Get
        Set
            Me.stoneCutField = value
        End Set
    End Property
    
    Public Property StoneShape() As String
        Get
            Return Me.stoneShapeField
        End Get
        Set
            Me.stoneShapeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Totals such as TotalDiamondWeight and TotalGemWeight are stored as given. This class never
    ''' sums StoneWeight or any other weight to produce them.
    ''' </summary>
    Public Property StoneWeight() As DecimalWithUnits
        Get
            Return Me.stoneWeightField
        End Get
        Set
            Me.stoneWeightField = value
        End Set
    End Property
    
    Public Property Studio() As String
        Get
            Return Me.studioField
        End Get
        Set
            Me.studioField = value
        End Set
    End Property
    
    Public Property SubscriptionLength() As NonNegativeIntegerWithUnits
        Get
            Return Me.subscriptionLengthField
        End Get
        Set
            Me.subscriptionLengthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SupportedImageType")>  _
    Public Property SupportedImageType() As String()
        Get
            Return Me.supportedImageTypeField
        End Get
        Set
            Me.supportedImageTypeField = value
        End Set
    End Property
    
    Public Property SystemBusSpeed() As DecimalWithUnits
        Get
            Return Me.systemBusSpeedField
        End Get
        Set
            Me.systemBusSpeedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of SystemMemorySize. Nothing checks that the installed size stays within this
    ''' maximum.
    ''' </summary>
    Public Property SystemMemorySizeMax() As DecimalWithUnits
        Get
            Return Me.systemMemorySizeMaxField
        End Get
        Set
            Me.systemMemorySizeMaxField = value
        End Set
    End Property
    
    Public Property SystemMemorySize() As DecimalWithUnits
        Get
            Return Me.systemMemorySizeField
        End Get
        Set
            Me.systemMemorySizeField = value
        End Set
    End Property
    
    Public Property SystemMemoryType() As String
        Get
            Return Me.systemMemoryTypeField
        End Get
        Set
            Me.systemMemoryTypeField = value
        End Set
    End Property
    
    Public Property TellingPageIndicator() As String
        Get
            Return Me.tellingPageIndicatorField
        End Get
        Set
            Me.tellingPageIndicatorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A third date string besides ReleaseDate and OriginalReleaseDate. Each is read from its own
    ''' element, and no fallback fills one from another.
    ''' </summary>
    Public Property TheatricalReleaseDate() As String
        Get
            Return Me.theatricalReleaseDateField
        End Get
        Set
            Me.theatricalReleaseDateField = value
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
    
    Public Property TotalDiamondWeight() As DecimalWithUnits
        Get
            Return Me.totalDiamondWeightField
        End Get
        Set
            Me.totalDiamondWeightField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Total... port and slot counts from TotalExternalBaysFree to TotalVGAOutPorts are
    ''' nonNegativeInteger strings, except TotalGemWeight and TotalMetalWeight, which are
    ''' DecimalWithUnits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalExternalBaysFree() As String
        Get
            Return Me.totalExternalBaysFreeField
        End Get
        Set
            Me.totalExternalBaysFreeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalFirewirePorts() As String
        Get
            Return Me.totalFirewirePortsField
        End Get
        Set
            Me.totalFirewirePortsField = value
        End Set
    End Property
    
    Public Property TotalGemWeight() As DecimalWithUnits
        Get
            Return Me.totalGemWeightField
        End Get
        Set
            Me.totalGemWeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalInternalBaysFree() As String
        Get
            Return Me.totalInternalBaysFreeField
        End Get
        Set
            Me.totalInternalBaysFreeField = value
        End Set
    End Property
    
    Public Property TotalMetalWeight() As DecimalWithUnits
        Get
            Return Me.totalMetalWeightField
        End Get
        Set
            Me.totalMetalWeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalNTSCPALPorts() As String
        Get
            Return Me.totalNTSCPALPortsField
        End Get
        Set
            Me.totalNTSCPALPortsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalParallelPorts() As String
        Get
            Return Me.totalParallelPortsField
        End Get
        Set
            Me.totalParallelPortsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPCCardSlots() As String
        Get
            Return Me.totalPCCardSlotsField
        End Get
        Set
            Me.totalPCCardSlotsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPCISlotsFree() As String
        Get
            Return Me.totalPCISlotsFreeField
        End Get
        Set
            Me.totalPCISlotsFreeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalSerialPorts() As String
        Get
            Return Me.totalSerialPortsField
        End Get
        Set
            Me.totalSerialPortsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalSVideoOutPorts() As String
        Get
            Return Me.totalSVideoOutPortsField
        End Get
        Set
            Me.totalSVideoOutPortsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held separately from TotalUSBPorts. Nothing here relates the two counts, so adding them may
    ''' count the same ports twice.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalUSB2Ports() As String
        Get
            Return Me.totalUSB2PortsField
        End Get
        Set
            Me.totalUSB2PortsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalUSBPorts() As String
        Get
            Return Me.totalUSBPortsField
        End Get
        Set
            Me.totalUSBPortsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalVGAOutPorts() As String
        Get
            Return Me.totalVGAOutPortsField
        End Get
        Set
            Me.totalVGAOutPortsField = value
        End Set
    End Property
    
    Public Property UPC() As String
        Get
            Return Me.uPCField
        End Get
        Set
            Me.uPCField = value
        End Set
    End Property
    
    Public Property VariationDenomination() As String
        Get
            Return Me.variationDenominationField
        End Get
        Set
            Me.variationDenominationField = value
        End Set
    End Property
    
    Public Property VariationDescription() As String
        Get
            Return Me.variationDescriptionField
        End Get
        Set
            Me.variationDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A nested object whose element is written only while the property is set. Assigning Nothing
    ''' removes the rebate from the next write.
    ''' </summary>
    Public Property VendorRebate() As MerchantItemAttributesVendorRebate
        Get
            Return Me.vendorRebateField
        End Get
        Set
            Me.vendorRebateField = value
        End Set
    End Property
    
    Public Property Warranty() As String
        Get
            Return Me.warrantyField
        End Get
        Set
            Me.warrantyField = value
        End Set
    End Property
    
    Public Property WatchMovementType() As String
        Get
            Return Me.watchMovementTypeField
        End Get
        Set
            Me.watchMovementTypeField = value
        End Set
    End Property
    
    Public Property WebsiteBuyability() As String
        Get
            Return Me.websiteBuyabilityField
        End Get
        Set
            Me.websiteBuyabilityField = value
        End Set
    End Property
    
    Public Property WaterResistanceDepth() As DecimalWithUnits
        Get
            Return Me.waterResistanceDepthField
        End Get
        Set
            Me.waterResistanceDepthField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text tagged as nonNegativeInteger. A decimal frequency can be assigned but does not fit that
    ''' schema type, and parsing it with Integer.Parse throws FormatException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property WirelessMicrophoneFrequency() As String
        Get
            Return Me.wirelessMicrophoneFrequencyField
        End Get
        Set
            Me.wirelessMicrophoneFrequencyField = value
        End Set
    End Property
End Class

End Namespace
