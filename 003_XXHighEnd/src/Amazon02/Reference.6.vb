' Declares plain data classes that System.Xml.Serialization.XmlSerializer maps to and from
' elements of the service's XML. They cover offer listings, promotions, variations, customer and
' editorial reviews, disc track lists and browse-node trees. Each class only stores private fields
' behind public get/set properties, so every value comes from deserialization or from a caller's
' assignment, and no call order is needed. Classes nest through property types: OfferListing holds
' availability, quantity-restriction and shipping-charge objects, PromotionDetails holds
' requirement and benefit arrays, and BrowseNode holds arrays of further BrowseNodes. Option
' Strict Off allows implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price


Namespace Amazon02
    
    ''' <summary>
    ''' These attributes repeat on every class below. XmlType with AnonymousType=True makes
    ''' XmlSerializer treat the class as an inline element type with no named schema type, placed in
    ''' the given namespace. Child elements must carry that namespace to bind; elements in any other
    ''' namespace are skipped and their members stay at their defaults. Serializable also allows
    ''' runtime serialization of the fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") opens the file in the code editor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class OfferListing
        
        Inherits Object
        
        ''' <summary>
        ''' Every reference-typed field stays Nothing until its child element is read or a caller
        ''' assigns it. XmlSerializer skips Nothing members on output, so a missing element and an
        ''' empty one stay distinguishable. An empty &lt;OfferListingId/&gt; reads back as an empty
        ''' string, not Nothing.
        ''' </summary>
        Private offerListingIdField As String
        
        Private exchangeIdField As String
        
        ''' <summary>
        ''' Price resolves through this file's Imports alias to XXHighEnd.Amazon01.Price. This
        ''' field, SalePrice, AmountSaved and every other Price member in this namespace therefore
        ''' share that one type with the other namespace, and their values can be passed between the
        ''' two without conversion.
        ''' </summary>
        Private priceField As Price
        
        Private salePriceField As Price
        
        ''' <summary>
        ''' AmountSaved is stored exactly as received. No member here derives it from Price and
        ''' SalePrice or checks it against them, so the three can disagree if the source disagrees.
        ''' </summary>
        Private amountSavedField As Price
        
        ''' <summary>
        ''' Kept as text even though the schema type is a non-negative integer. Code that needs a
        ''' number must parse it and handle Nothing when the element was absent. For example, "15"
        ''' parses to 15, while Nothing must be tested before parsing.
        ''' </summary>
        Private percentageSavedField As String
        
        ''' <summary>
        ''' Free text as sent. Nothing here interprets it; the structured details live in
        ''' AvailabilityAttributes.
        ''' </summary>
        Private availabilityField As String
        
        ''' <summary>
        ''' A nested object read from the AvailabilityAttributes child element. It stays Nothing
        ''' when that element is missing, so callers must check it before reading IsPreorder or the
        ''' hour range.
        ''' </summary>
        Private availabilityAttributesField As OfferListingAvailabilityAttributes
        
        ''' <summary>
        ''' The schema's integer type has no bound, which is why XmlSerializer maps it to String
        ''' rather than Integer or Long. Text such as "-3" or a value larger than Long.MaxValue can
        ''' therefore arrive without an overflow during reading.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' Nothing unless a QuantityRestriction element was present. The limit itself is kept as
        ''' integer text inside that object.
        ''' </summary>
        Private quantityRestrictionField As OfferListingQuantityRestriction
        
        Private iSPUStoreAddressField As Address
        
        Private iSPUStoreHoursField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so presence is tracked by the companion flag on the next
        ''' field. On read, XmlSerializer sets the flag to True when the element exists. On write,
        ''' it emits the element only while the flag is True.
        ''' </summary>
        Private isEligibleForSuperSaverShippingField As Boolean
        
        ''' <summary>
        ''' Presence flag for the field above. If the flag is False, the value is not written at
        ''' all, even when it is True.
        ''' </summary>
        Private isEligibleForSuperSaverShippingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as above. False with the flag False means the element was missing, while
        ''' False with the flag True means the service sent false explicitly.
        ''' </summary>
        Private isEligibleForPrimeField As Boolean
        
        Private isEligibleForPrimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-and-flag pairing. Read IsMapViolatedSpecified before trusting a False here.
        ''' </summary>
        Private isMapViolatedField As Boolean
        
        Private isMapViolatedFieldSpecified As Boolean
        
        Private salesRestrictionField As String
        
        ''' <summary>
        ''' Backing array for the repeated ShippingCharge elements. It holds one entry per element,
        ''' in document order, and stays Nothing when none appear.
        ''' </summary>
        Private shippingChargeField() As OfferListingShippingCharge
        
        '''<remarks/>
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalePrice() As Price
            Get
                Return Me.salePriceField
            End Get
            Set
                Me.salePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AmountSaved() As Price
            Get
                Return Me.amountSavedField
            End Get
            Set
                Me.amountSavedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PercentageSaved() As String
            Get
                ' DataType "nonNegativeInteger" only labels the schema type. The property still
                ' holds a String, and this class never converts or range-checks it.
                Return Me.percentageSavedField
            End Get
            Set
                Me.percentageSavedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Availability() As String
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvailabilityAttributes() As OfferListingAvailabilityAttributes
            Get
                Return Me.availabilityAttributesField
            End Get
            Set
                Me.availabilityAttributesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Quantity() As String
            Get
                ' DataType "integer" keeps the schema type on output. The value is returned
                ' exactly as stored, so any parsing and sign handling belong to the caller.
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityRestriction() As OfferListingQuantityRestriction
            Get
                Return Me.quantityRestrictionField
            End Get
            Set
                Me.quantityRestrictionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ISPUStoreAddress() As Address
            Get
                Return Me.iSPUStoreAddressField
            End Get
            Set
                Me.iSPUStoreAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ISPUStoreHours() As String
            Get
                Return Me.iSPUStoreHoursField
            End Get
            Set
                Me.iSPUStoreHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsEligibleForSuperSaverShipping() As Boolean
            Get
                Return Me.isEligibleForSuperSaverShippingField
            End Get
            Set
                ' Assigning here does not touch IsEligibleForSuperSaverShippingSpecified. A caller
                ' building XML must also set that flag to True, or this value is dropped when
                ' serializing.
                Me.isEligibleForSuperSaverShippingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEligibleForSuperSaverShippingSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML. XmlSerializer links it to
                ' IsEligibleForSuperSaverShipping purely by the name plus the "Specified" suffix,
                ' so renaming either property silently breaks the pairing.
                Return Me.isEligibleForSuperSaverShippingFieldSpecified
            End Get
            Set
                Me.isEligibleForSuperSaverShippingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsEligibleForPrime() As Boolean
            Get
                Return Me.isEligibleForPrimeField
            End Get
            Set
                ' As with the other flagged Booleans, set IsEligibleForPrimeSpecified as well when
                ' building output, or this value is omitted.
                Me.isEligibleForPrimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEligibleForPrimeSpecified() As Boolean
            Get
                Return Me.isEligibleForPrimeFieldSpecified
            End Get
            Set
                Me.isEligibleForPrimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMapViolated() As Boolean
            Get
                Return Me.isMapViolatedField
            End Get
            Set
                Me.isMapViolatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsMapViolatedSpecified() As Boolean
            Get
                ' Ignored in the XML itself. It only controls whether IsMapViolated is written and
                ' reports whether it was read.
                Return Me.isMapViolatedFieldSpecified
            End Get
            Set
                Me.isMapViolatedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalesRestriction() As String
            Get
                Return Me.salesRestrictionField
            End Get
            Set
                Me.salesRestrictionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingCharge")>  _
        Public Property ShippingCharge() As OfferListingShippingCharge()
            Get
                ' Returns the stored array reference itself, so a caller that changes an element
                ' or an entry changes this listing too. The result is Nothing when the XML had no
                ' ShippingCharge element.
                Return Me.shippingChargeField
            End Get
            Set
                ' XmlElement("ShippingCharge") on an array flattens it. Each entry becomes a
                ' ShippingCharge element directly under the listing, with no wrapper element. Two
                ' charges produce two sibling elements.
                Me.shippingChargeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class OfferListingAvailabilityAttributes
        
        Inherits Object
        
        ''' <summary>
        ''' Holds availability detail read from the AvailabilityAttributes element nested in an
        ''' OfferListing. AvailabilityType is free text that nothing here interprets.
        ''' </summary>
        Private availabilityTypeField As String
        
        Private isPreorderField As Boolean
        
        ''' <summary>
        ''' Presence flag for isPreorderField. It follows the same read/write rule as the
        ''' OfferListing Booleans, so False here means IsPreorder was absent rather than false.
        ''' </summary>
        Private isPreorderFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer text, like the maximum below. Nothing here keeps minimum ≤ maximum, so "48" and
        ''' "24" are stored as given, and a caller that computes a range must check the order
        ''' itself.
        ''' </summary>
        Private minimumHoursField As String
        
        Private maximumHoursField As String
        
        '''<remarks/>
        Public Property AvailabilityType() As String
            Get
                Return Me.availabilityTypeField
            End Get
            Set
                Me.availabilityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsPreorder() As Boolean
            Get
                Return Me.isPreorderField
            End Get
            Set
                Me.isPreorderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPreorderSpecified() As Boolean
            Get
                Return Me.isPreorderFieldSpecified
            End Get
            Set
                Me.isPreorderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property MinimumHours() As String
            Get
                ' Schema integer mapped to String. Parse before comparing, because string
                ' comparison puts "100" before "24".
                Return Me.minimumHoursField
            End Get
            Set
                Me.minimumHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property MaximumHours() As String
            Get
                ' Returned as stored. An empty string, Nothing and "0" are three different states
                ' that callers must tell apart.
                Return Me.maximumHoursField
            End Get
            Set
                Me.maximumHoursField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class OfferListingQuantityRestriction
        
        Inherits Object
        
        ''' <summary>
        ''' The only member of QuantityRestriction. It is integer text with no bound in the schema,
        ''' so it may exceed Integer range, and the caller decides how to parse it.
        ''' </summary>
        Private quantityLimitField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property QuantityLimit() As String
            Get
                Return Me.quantityLimitField
            End Get
            Set
                Me.quantityLimitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class OfferListingShippingCharge
        
        Inherits Object
        
        ''' <summary>
        ''' ShippingType is free text. One OfferListingShippingCharge exists per ShippingCharge
        ''' element of a listing.
        ''' </summary>
        Private shippingTypeField As String
        
        ''' <summary>
        ''' This Boolean has no Specified companion. XmlSerializer therefore always writes it, with
        ''' False as the default. On read, a missing element also gives False, so absence cannot be
        ''' detected here.
        ''' </summary>
        Private isRateTaxInclusiveField As Boolean
        
        ''' <summary>
        ''' Uses the aliased Price type. It is Nothing when no ShippingPrice element was present.
        ''' </summary>
        Private shippingPriceField As Price
        
        '''<remarks/>
        Public Property ShippingType() As String
            Get
                Return Me.shippingTypeField
            End Get
            Set
                Me.shippingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsRateTaxInclusive() As Boolean
            Get
                Return Me.isRateTaxInclusiveField
            End Get
            Set
                Me.isRateTaxInclusiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingPrice() As Price
            Get
                ' Returns the stored Price reference directly, with no copy.
                Return Me.shippingPriceField
            End Get
            Set
                Me.shippingPriceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class LoyaltyPoints
        
        Inherits Object
        
        ''' <summary>
        ''' The points count is non-negative-integer text. TypicalRedemptionValue is a separate
        ''' Price, and nothing here links the two by computation.
        ''' </summary>
        Private pointsField As String
        
        Private typicalRedemptionValueField As Price
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Points() As String
            Get
                Return Me.pointsField
            End Get
            Set
                ' No validation on assignment. A negative string would be stored and written back
                ' out unchanged.
                Me.pointsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TypicalRedemptionValue() As Price
            Get
                Return Me.typicalRedemptionValueField
            End Get
            Set
                Me.typicalRedemptionValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Promotion
        
        Inherits Object
        
        ''' <summary>
        ''' Groups a PromotionSummary and a PromotionDetails read from sibling child elements.
        ''' Either one, both or neither may be Nothing, depending on which elements the response
        ''' carried.
        ''' </summary>
        Private summaryField As PromotionSummary
        
        Private detailsField As PromotionDetails
        
        '''<remarks/>
        Public Property Summary() As PromotionSummary
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Details() As PromotionDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class PromotionSummary
        
        Inherits Object
        
        Private promotionIdField As String
        
        Private categoryField As String
        
        ''' <summary>
        ''' Start and end dates are plain strings with no schema date type, so the serializer
        ''' neither parses nor checks them. To compare them chronologically, a caller must parse
        ''' them first, because ordinal string comparison only works for a fixed-width year-first
        ''' format.
        ''' </summary>
        Private startDateField As String
        
        Private endDateField As String
        
        Private eligibilityRequirementDescriptionField As String
        
        Private benefitDescriptionField As String
        
        ''' <summary>
        ''' Free text copied as received. PromotionSummary never reads it or any other field; all of
        ''' them are passive storage.
        ''' </summary>
        Private termsAndConditionsField As String
        
        '''<remarks/>
        Public Property PromotionId() As String
            Get
                Return Me.promotionIdField
            End Get
            Set
                Me.promotionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EligibilityRequirementDescription() As String
            Get
                Return Me.eligibilityRequirementDescriptionField
            End Get
            Set
                Me.eligibilityRequirementDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BenefitDescription() As String
            Get
                Return Me.benefitDescriptionField
            End Get
            Set
                Me.benefitDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsAndConditions() As String
            Get
                Return Me.termsAndConditionsField
            End Get
            Set
                Me.termsAndConditionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class PromotionDetails
        
        Inherits Object
        
        ''' <summary>
        ''' Holds the fuller promotion record. Several members share names with PromotionSummary,
        ''' but the two objects are filled independently from separate elements.
        ''' </summary>
        Private merchantIdField As String
        
        Private owningMerchantIdField As String
        
        ''' <summary>
        ''' Also present on PromotionSummary. Nothing here ties the two values together, so a caller
        ''' matching summary to details must compare them itself.
        ''' </summary>
        Private promotionIdField As String
        
        Private promotionCategoryField As String
        
        Private merchantPromotionIdField As String
        
        ''' <summary>
        ''' Stored and returned as received, with no formatting or checks.
        ''' </summary>
        Private groupClaimCodeField As String
        
        Private couponCombinationTypeField As String
        
        ''' <summary>
        ''' Plain string, like the summary's dates. It is not parsed and not checked against
        ''' EndDate.
        ''' </summary>
        Private startDateField As String
        
        Private endDateField As String
        
        Private termsAndConditionsField As String
        
        ''' <summary>
        ''' Backing array for a wrapped list. See the XmlArrayItem on EligibilityRequirements for
        ''' the element layout.
        ''' </summary>
        Private eligibilityRequirementsField() As PromotionEligibilityRequirement
        
        Private benefitsField() As PromotionBenefit
        
        Private itemApplicabilityField As PromotionItemApplicability
        
        Private merchandisingMessageField As String
        
        Private iconMediaIdField As String
        
        ''' <summary>
        ''' Presence flag for isIconMediaIdCustomField, following the same Specified convention as
        ''' the other optional Booleans.
        ''' </summary>
        Private isIconMediaIdCustomField As Boolean
        
        Private isIconMediaIdCustomFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OwningMerchantId() As String
            Get
                Return Me.owningMerchantIdField
            End Get
            Set
                Me.owningMerchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PromotionId() As String
            Get
                Return Me.promotionIdField
            End Get
            Set
                Me.promotionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PromotionCategory() As String
            Get
                Return Me.promotionCategoryField
            End Get
            Set
                Me.promotionCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MerchantPromotionId() As String
            Get
                Return Me.merchantPromotionIdField
            End Get
            Set
                Me.merchantPromotionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupClaimCode() As String
            Get
                Return Me.groupClaimCodeField
            End Get
            Set
                Me.groupClaimCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CouponCombinationType() As String
            Get
                Return Me.couponCombinationTypeField
            End Get
            Set
                Me.couponCombinationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsAndConditions() As String
            Get
                Return Me.termsAndConditionsField
            End Get
            Set
                Me.termsAndConditionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("EligibilityRequirement", IsNullable:=false)>  _
        Public Property EligibilityRequirements() As PromotionEligibilityRequirement()
            Get
                ' XmlArrayItem makes EligibilityRequirements a wrapper element holding one
                ' EligibilityRequirement child per entry. IsNullable=False means Nothing entries
                ' are left out rather than written as nil elements. For example, three entries
                ' with one Nothing write two children.
                Return Me.eligibilityRequirementsField
            End Get
            Set
                Me.eligibilityRequirementsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Benefit", IsNullable:=false)>  _
        Public Property Benefits() As PromotionBenefit()
            Get
                ' Same wrapped layout, with a Benefits element containing Benefit children. The
                ' getter hands out the live array, not a copy.
                Return Me.benefitsField
            End Get
            Set
                Me.benefitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemApplicability() As PromotionItemApplicability
            Get
                ' Single nested object, Nothing when the ItemApplicability element is absent.
                Return Me.itemApplicabilityField
            End Get
            Set
                Me.itemApplicabilityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MerchandisingMessage() As String
            Get
                Return Me.merchandisingMessageField
            End Get
            Set
                Me.merchandisingMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IconMediaId() As String
            Get
                Return Me.iconMediaIdField
            End Get
            Set
                Me.iconMediaIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsIconMediaIdCustom() As Boolean
            Get
                Return Me.isIconMediaIdCustomField
            End Get
            Set
                Me.isIconMediaIdCustomField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsIconMediaIdCustomSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. It only governs whether
                ' IsIconMediaIdCustom is emitted and reports whether it was read.
                Return Me.isIconMediaIdCustomFieldSpecified
            End Get
            Set
                Me.isIconMediaIdCustomFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VariationSummary
        
        Inherits Object
        
        ''' <summary>
        ''' Holds four independent Price values. Nothing checks that lowest ≤ highest or that sale
        ''' prices fall within that range; each is whatever its element contained, or Nothing.
        ''' </summary>
        Private lowestPriceField As Price
        
        Private highestPriceField As Price
        
        Private lowestSalePriceField As Price
        
        Private highestSalePriceField As Price
        
        ''' <summary>
        ''' Plain text, Nothing when absent. It is not used by the Price members.
        ''' </summary>
        Private singleMerchantIdField As String
        
        '''<remarks/>
        Public Property LowestPrice() As Price
            Get
                Return Me.lowestPriceField
            End Get
            Set
                Me.lowestPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HighestPrice() As Price
            Get
                Return Me.highestPriceField
            End Get
            Set
                Me.highestPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LowestSalePrice() As Price
            Get
                Return Me.lowestSalePriceField
            End Get
            Set
                Me.lowestSalePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HighestSalePrice() As Price
            Get
                Return Me.highestSalePriceField
            End Get
            Set
                Me.highestSalePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SingleMerchantId() As String
            Get
                Return Me.singleMerchantIdField
            End Get
            Set
                Me.singleMerchantIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Variations
        
        Inherits Object
        
        ''' <summary>
        ''' The totals are non-negative-integer text. They are not computed from the Item array, so
        ''' TotalVariations can be larger than the number of items actually held.
        ''' </summary>
        Private totalVariationsField As String
        
        Private totalVariationPagesField As String
        
        ''' <summary>
        ''' Backing array for the wrapped VariationDimensions list of strings.
        ''' </summary>
        Private variationDimensionsField() As String
        
        ''' <summary>
        ''' Backing array for the flattened Item elements.
        ''' </summary>
        Private itemField() As Item
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariations() As String
            Get
                Return Me.totalVariationsField
            End Get
            Set
                Me.totalVariationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariationPages() As String
            Get
                Return Me.totalVariationPagesField
            End Get
            Set
                Me.totalVariationPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("VariationDimension", IsNullable:=false)>  _
        Public Property VariationDimensions() As String()
            Get
                ' XmlArrayItem gives a VariationDimensions wrapper containing VariationDimension
                ' string children. IsNullable=False drops Nothing entries on output.
                Return Me.variationDimensionsField
            End Get
            Set
                Me.variationDimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                ' XmlElement("Item") flattens the array into repeated Item elements directly under
                ' Variations, with no wrapper. The getter returns the live array, and it is
                ' Nothing when no Item element exists.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CustomerReviews
        
        Inherits Object
        
        ''' <summary>
        ''' Decimal is a value type, so AverageRating defaults to 0 and cannot show absence on its
        ''' own. The flag field that follows records whether the AverageRating element was present.
        ''' </summary>
        Private averageRatingField As Decimal
        
        ''' <summary>
        ''' When this is False, an AverageRating of 0 only means "not supplied". When it is True, 0
        ''' was actually sent. Writers must set it for the rating to be emitted.
        ''' </summary>
        Private averageRatingFieldSpecified As Boolean
        
        ''' <summary>
        ''' The count totals are non-negative-integer text and are independent of the Review array's
        ''' length.
        ''' </summary>
        Private totalReviewsField As String
        
        Private totalReviewPagesField As String
        
        ''' <summary>
        ''' Backing array for flattened Review elements, kept in document order.
        ''' </summary>
        Private reviewField() As Review
        
        '''<remarks/>
        Public Property AverageRating() As Decimal
            Get
                Return Me.averageRatingField
            End Get
            Set
                Me.averageRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageRatingSpecified() As Boolean
            Get
                Return Me.averageRatingFieldSpecified
            End Get
            Set
                Me.averageRatingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviews() As String
            Get
                Return Me.totalReviewsField
            End Get
            Set
                Me.totalReviewsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviewPages() As String
            Get
                Return Me.totalReviewPagesField
            End Get
            Set
                Me.totalReviewPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Review")>  _
        Public Property Review() As Review()
            Get
                ' XmlElement("Review") flattens the array, so each Review sits directly inside
                ' CustomerReviews. A caller paging through reviews gets only the entries in this
                ' response.
                Return Me.reviewField
            End Get
            Set
                Me.reviewField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Review
        
        Inherits Object
        
        ''' <summary>
        ''' One customer review. Rating uses the same Decimal plus Specified pairing as
        ''' CustomerReviews.AverageRating.
        ''' </summary>
        Private aSINField As String
        
        Private ratingField As Decimal
        
        ''' <summary>
        ''' Presence flag for ratingField. The serializer sets it when a Rating element is read and
        ''' checks it before writing.
        ''' </summary>
        Private ratingFieldSpecified As Boolean
        
        Private helpfulVotesField As String
        
        ''' <summary>
        ''' CustomerId is stored here and also on the nested Reviewer. The two are filled from
        ''' different elements, and nothing keeps them equal.
        ''' </summary>
        Private customerIdField As String
        
        Private reviewerField As Reviewer
        
        Private totalVotesField As String
        
        ''' <summary>
        ''' Backs the [Date] property. It is an unparsed string with no schema date type.
        ''' </summary>
        Private dateField As String
        
        Private summaryField As String
        
        Private contentField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rating() As Decimal
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatingSpecified() As Boolean
            Get
                Return Me.ratingFieldSpecified
            End Get
            Set
                Me.ratingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property HelpfulVotes() As String
            Get
                Return Me.helpfulVotesField
            End Get
            Set
                Me.helpfulVotesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Reviewer() As Reviewer
            Get
                Return Me.reviewerField
            End Get
            Set
                Me.reviewerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Date]() As String
            Get
                ' Brackets are needed because Date is a Visual Basic keyword. The element name
                ' stays "Date" because XmlSerializer uses the member name without the brackets.
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Reviewer
        
        Inherits Object
        
        ''' <summary>
        ''' Four independent strings, each Nothing when its element is missing.
        ''' </summary>
        Private customerIdField As String
        
        Private nameField As String
        
        Private nicknameField As String
        
        Private locationField As String
        
        '''<remarks/>
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set
                Me.nicknameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class EditorialReview
        
        Inherits Object
        
        ''' <summary>
        ''' Source and Content are text stored as received. IsLinkSuppressed uses the Specified
        ''' convention below.
        ''' </summary>
        Private sourceField As String
        
        Private contentField As String
        
        ''' <summary>
        ''' Boolean with a presence flag. Without IsLinkSuppressedSpecified = True, a value set here
        ''' is not written out.
        ''' </summary>
        Private isLinkSuppressedField As Boolean
        
        Private isLinkSuppressedFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsLinkSuppressed() As Boolean
            Get
                Return Me.isLinkSuppressedField
            End Get
            Set
                Me.isLinkSuppressedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class SimilarProductsSimilarProduct
        
        Inherits Object
        
        ''' <summary>
        ''' Two strings, the same shape as AccessoriesAccessory, TopSellersTopSeller and
        ''' NewReleasesNewRelease. Each remains a separate anonymous type bound to its own element,
        ''' so instances are not interchangeable between those lists.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class AccessoriesAccessory
        
        Inherits Object
        
        ''' <summary>
        ''' Holds an ASIN and a Title. The class is kept distinct from the other ASIN-and-title
        ''' classes so its element binds to its own anonymous type.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class TracksDisc
        
        Inherits Object
        
        ''' <summary>
        ''' Backing array for the flattened Track elements of one disc.
        ''' </summary>
        Private trackField() As TracksDiscTrack
        
        ''' <summary>
        ''' Disc number. It is serialized as an XML attribute rather than a child element; see the
        ''' XmlAttribute on Number.
        ''' </summary>
        Private numberField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Track")>  _
        Public Property Track() As TracksDiscTrack()
            Get
                ' XmlElement("Track") flattens the array, so tracks appear as repeated Track
                ' children of the disc element, in document order.
                Return Me.trackField
            End Get
            Set
                Me.trackField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property Number() As String
            Get
                ' XmlAttribute with DataType "positiveInteger" writes this as Number="…" on the
                ' disc element. It is still a String, so neither this class nor the setter keeps
                ' it above zero.
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class TracksDiscTrack
        
        Inherits Object
        
        ''' <summary>
        ''' Each track pairs an attribute with element text. A track element such as one with
        ''' Number="3" and text content fills Number with "3" and Value with that text.
        ''' </summary>
        Private numberField As String
        
        ''' <summary>
        ''' Backs Value, which holds the element's text content instead of a child element.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                ' XmlText binds the element's inner text here. A class can have only one XmlText
                ' member, so adding another text-bound property would make the serializer reject
                ' the type.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class BrowseNodes
        
        Inherits Object
        
        ''' <summary>
        ''' Pairs a Request object with the returned BrowseNode elements. Both are Nothing when
        ''' their elements are absent.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Backing array for the flattened BrowseNode elements.
        ''' </summary>
        Private browseNodeField() As BrowseNode
        
        '''<remarks/>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNode")>  _
        Public Property BrowseNode() As BrowseNode()
            Get
                ' XmlElement("BrowseNode") flattens the list into repeated BrowseNode children
                ' with no wrapper.
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class BrowseNode
        
        Inherits Object
        
        ''' <summary>
        ''' BrowseNode is self-referential: Children and Ancestors are arrays of BrowseNode, so one
        ''' response can hold a tree of any depth.
        ''' </summary>
        Private browseNodeIdField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' Boolean with a presence flag on the next field. The flag must be True for the value to
        ''' be written.
        ''' </summary>
        Private isCategoryRootField As Boolean
        
        Private isCategoryRootFieldSpecified As Boolean
        
        ''' <summary>
        ''' [Property] is bracketed because Property is a Visual Basic keyword. The element name is
        ''' still "Property".
        ''' </summary>
        Private propertiesField() As [Property]
        
        ''' <summary>
        ''' Children and Ancestors are separate arrays of new BrowseNode instances created during
        ''' reading. Nothing links a child back to its parent object. If a caller places a node
        ''' inside its own Children, serialization fails on the circular reference.
        ''' </summary>
        Private childrenField() As BrowseNode
        
        Private ancestorsField() As BrowseNode
        
        ''' <summary>
        ''' The top-seller and new-release arrays use the wrapped list layout described on their
        ''' properties.
        ''' </summary>
        Private topSellersField() As TopSellersTopSeller
        
        Private newReleasesField() As NewReleasesNewRelease
        
        ''' <summary>
        ''' Backing array for flattened TopItemSet elements. Unlike the wrapped lists above, these
        ''' have no container element.
        ''' </summary>
        Private topItemSetField() As TopItemSet
        
        '''<remarks/>
        Public Property BrowseNodeId() As String
            Get
                Return Me.browseNodeIdField
            End Get
            Set
                Me.browseNodeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCategoryRoot() As Boolean
            Get
                Return Me.isCategoryRootField
            End Get
            Set
                Me.isCategoryRootField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsCategoryRootSpecified() As Boolean
            Get
                Return Me.isCategoryRootFieldSpecified
            End Get
            Set
                Me.isCategoryRootFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Property", IsNullable:=false)>  _
        Public Property Properties() As [Property]()
            Get
                ' Wrapped layout: a Properties element containing Property children, with Nothing
                ' entries skipped on output.
                Return Me.propertiesField
            End Get
            Set
                Me.propertiesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BrowseNode", IsNullable:=false)>  _
        Public Property Children() As BrowseNode()
            Get
                ' A Children wrapper containing BrowseNode elements. Each child may carry its own
                ' Children, so walking the tree needs recursion or an explicit stack, and a
                ' Nothing array marks a leaf as seen in this response.
                Return Me.childrenField
            End Get
            Set
                Me.childrenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BrowseNode", IsNullable:=false)>  _
        Public Property Ancestors() As BrowseNode()
            Get
                ' An Ancestors wrapper with BrowseNode children. These are separate objects from
                ' any in Children, even when they describe the same node identifier.
                Return Me.ancestorsField
            End Get
            Set
                Me.ancestorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("TopSeller", IsNullable:=false)>  _
        Public Property TopSellers() As TopSellersTopSeller()
            Get
                ' A TopSellers wrapper containing TopSeller elements, each holding only an ASIN
                ' and a title.
                Return Me.topSellersField
            End Get
            Set
                Me.topSellersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("NewRelease", IsNullable:=false)>  _
        Public Property NewReleases() As NewReleasesNewRelease()
            Get
                Return Me.newReleasesField
            End Get
            Set
                Me.newReleasesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TopItemSet")>  _
        Public Property TopItemSet() As TopItemSet()
            Get
                ' XmlElement("TopItemSet") flattens the array, so repeated TopItemSet elements sit
                ' directly under BrowseNode.
                Return Me.topItemSetField
            End Get
            Set
                Me.topItemSetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class TopSellersTopSeller
        
        Inherits Object
        
        ''' <summary>
        ''' Holds the same two strings as NewReleasesNewRelease. It is bound only to TopSeller
        ''' elements inside a TopSellers wrapper.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class NewReleasesNewRelease
        
        Inherits Object
        
        ''' <summary>
        ''' Two strings bound only to NewRelease elements inside a NewReleases wrapper, each Nothing
        ''' when its element is missing.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                ' As in every class here, the setter stores the value without trimming, validation
                ' or change notification.
                Me.titleField = value
            End Set
        End Property
    End Class
End Namespace
