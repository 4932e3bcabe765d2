' Declares plain data classes that XmlSerializer maps to and from elements in the
' AWSECommerceService schema namespace. They cover request bodies for help, tag, seller, listing,
' transaction and cart operations, plus shared shapes such as cart lines, promotion details,
' images and numbers with units. No class has logic: every property only reads or writes its
' backing field, so all behaviour comes from the serialization attributes. Request classes nest
' item classes and reuse the Price type bound by the import alias, so a whole request object graph
' serializes in one pass. Optional value-type members are paired with an XmlIgnore'd Specified
' flag that decides whether their element is written.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.Amazon02
Imports XXHighEnd.AmazonECS2009

Namespace Amazon90
    
    ''' <summary>
    ''' Envelope for a help request. AnonymousType means the schema declares this type inline inside
    ''' its element, not as a named type. Serializable allows runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") opens the class in code view rather than a designer. The five
    ''' account-style string fields each become a child element when not Nothing and are left out
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Help
        
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' Held as plain text and written as its own child element whenever it is not Nothing.
        ''' Nothing here masks it, checks it or derives it from other fields.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' A String rather than a Boolean, so whatever text is assigned is sent verbatim, and
        ''' Nothing omits the element.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' A single HelpRequest, serialized as one Shared element beside the repeated Request
        ''' elements. Unlike Request, it is not an array.
        ''' </summary>
        Private sharedField As HelpRequest
        
        ''' <summary>
        ''' Backing array for Request. It may be Nothing, and its entries are exposed by reference,
        ''' not copied.
        ''' </summary>
        Private requestField() As HelpRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape Shared, which is a VB keyword. The XML element name is still Shared.
        ''' </summary>
        Public Property [Shared]() As HelpRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each HelpRequest becomes its own Request element
        ''' directly under Help, with no wrapper. A Nothing array writes no Request element, and two
        ''' entries write two in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As HelpRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One help query: About names the subject as text, HelpType is an enum value, and
    ''' ResponseGroup lists the requested groups. The same type serves as Help.Shared and as each
    ''' Help.Request entry, so changes affect both places.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class HelpRequest
        
        Private aboutField As String
        
        ''' <summary>
        ''' An enum is a value type and cannot be Nothing. On its own this field cannot express
        ''' "absent", so it relies on the flag below.
        ''' </summary>
        Private helpTypeField As HelpRequestHelpType
        
        ''' <summary>
        ''' Companion flag for HelpType. XmlSerializer writes HelpType only when this is True, and
        ''' on reading it sets this True when the element is present. Assigning HelpType without
        ''' setting this flag leaves the element out of the XML.
        ''' </summary>
        Private helpTypeFieldSpecified As Boolean
        
        Private responseGroupField() As String
        
        Public Property About() As String
            Get
                Return Me.aboutField
            End Get
            Set
                Me.aboutField = value
            End Set
        End Property
        
        Public Property HelpType() As HelpRequestHelpType
            Get
                Return Me.helpTypeField
            End Get
            Set
                Me.helpTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to HelpType by
        ''' the name pattern member plus Specified, so renaming either side breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HelpTypeSpecified() As Boolean
            Get
                Return Me.helpTypeFieldSpecified
            End Get
            Set
                Me.helpTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each string becomes a repeated ResponseGroup element in array order. For example, two
        ''' entries give two sibling ResponseGroup elements, and Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One cart line as carried in cart data: identifiers, seller details, title and grouping text,
    ''' a textual Quantity, key/value metadata, and two Price amounts. Every identifier and Quantity
    ''' are Strings, so no numeric or format check happens when they are set or read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartItem
        
        ''' <summary>
        ''' Text identifier of the line within its cart. Cart modify items refer to a line through a
        ''' CartItemId string of the same kind.
        ''' </summary>
        Private cartItemIdField As String
        
        Private aSINField As String
        
        Private exchangeIdField As String
        
        Private merchantIdField As String
        
        Private sellerIdField As String
        
        Private sellerNicknameField As String
        
        ''' <summary>
        ''' Unlike the request item classes, this Quantity declares no schema DataType, so the text
        ''' goes out as an ordinary string element with no numeric typing.
        ''' </summary>
        Private quantityField As String
        
        Private titleField As String
        
        Private productGroupField As String
        
        Private listOwnerField As String
        
        Private listTypeField As String
        
        ''' <summary>
        ''' Array of CartItemKeyValuePair entries, serialized through the wrapped layout declared on
        ''' MetaData below.
        ''' </summary>
        Private metaDataField() As CartItemKeyValuePair
        
        ''' <summary>
        ''' Price resolves through the import alias to the Amazon01 type, so Price and ItemTotal
        ''' share that shape. Both are references, and they stay Nothing unless assigned or present
        ''' in the XML being read.
        ''' </summary>
        Private priceField As Price
        
        Private itemTotalField As Price
        
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set
                Me.cartItemIdField = value
            End Set
        End Property
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property SellerNickname() As String
            Get
                Return Me.sellerNicknameField
            End Get
            Set
                Me.sellerNicknameField = value
            End Set
        End Property
        
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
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
        
        Public Property ProductGroup() As String
            Get
                Return Me.productGroupField
            End Get
            Set
                Me.productGroupField = value
            End Set
        End Property
        
        Public Property ListOwner() As String
            Get
                Return Me.listOwnerField
            End Get
            Set
                Me.listOwnerField = value
            End Set
        End Property
        
        Public Property ListType() As String
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlArrayItem and no XmlElement, the array is wrapped: one MetaData element holds a
        ''' KeyValuePair child per entry. IsNullable:=false means entries are not written as nil
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("KeyValuePair", IsNullable:=false)>  _
        Public Property MetaData() As CartItemKeyValuePair()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
        
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from Price. Nothing here computes it from Price and Quantity, so it holds
        ''' exactly what was set or read.
        ''' </summary>
        Public Property ItemTotal() As Price
            Get
                Return Me.itemTotalField
            End Get
            Set
                Me.itemTotalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Records one tag application: the tag Name, the tagged EntityId, the UserId and a Time. All
    ''' four are Strings, and Time gets no date parsing or format check, so its text passes through
    ''' unchanged in both directions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Tagging
        
        Private nameField As String
        
        Private entityIdField As String
        
        Private userIdField As String
        
        Private timeField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property EntityId() As String
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property Time() As String
            Get
                Return Me.timeField
            End Get
            Set
                Me.timeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-ASIN flags for a promotion. Neither Boolean has a Specified companion, so both are
    ''' always serialized, as false when never set. After reading, an absent element and an explicit
    ''' false look the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionItemApplicability
        
        Private aSINField As String
        
        ''' <summary>
        ''' Tells whether the ASIN is in the promotion's benefit set. It is independent of the
        ''' eligibility flag below; both, either or neither may be True.
        ''' </summary>
        Private isInBenefitSetField As Boolean
        
        Private isInEligibilityRequirementSetField As Boolean
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property IsInBenefitSet() As Boolean
            Get
                Return Me.isInBenefitSetField
            End Get
            Set
                Me.isInBenefitSetField = value
            End Set
        End Property
        
        Public Property IsInEligibilityRequirementSet() As Boolean
            Get
                Return Me.isInEligibilityRequirementSetField
            End Get
            Set
                Me.isInEligibilityRequirementSetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one promotion benefit: two type strings, an optional Quantity and PercentOff, and
    ''' two Price amounts. The numeric members are value types, so each needs a Specified flag to be
    ''' optional. The Price members are references and are simply omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionBenefit
        
        Private benefitTypeField As String
        
        Private componentTypeField As String
        
        ''' <summary>
        ''' An Integer that defaults to 0. Whether it appears in the XML is governed by the
        ''' QuantitySpecified flag that follows.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Setting Quantity = 3 alone writes nothing. QuantitySpecified must also be True for a
        ''' Quantity element with text 3 to appear. When reading, the flag tells a missing Quantity
        ''' apart from an explicit 0.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Double defaulting to 0. A value such as 15 is emitted only together with
        ''' PercentOffSpecified = True.
        ''' </summary>
        Private percentOffField As Double
        
        ''' <summary>
        ''' Follows the same rule as the Quantity flag. An absent PercentOff after reading leaves
        ''' the value 0 and this flag False, which distinguishes it from an explicit PercentOff of
        ''' 0.
        ''' </summary>
        Private percentOffFieldSpecified As Boolean
        
        ''' <summary>
        ''' FixedAmount and Ceiling both hold Price values. No code here relates them to each other
        ''' or to PercentOff, so any combination can be set or received.
        ''' </summary>
        Private fixedAmountField As Price
        
        Private ceilingField As Price
        
        Public Property BenefitType() As String
            Get
                Return Me.benefitTypeField
            End Get
            Set
                Me.benefitTypeField = value
            End Set
        End Property
        
        Public Property ComponentType() As String
            Get
                Return Me.componentTypeField
            End Get
            Set
                Me.componentTypeField = value
            End Set
        End Property
        
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, while the serializer still consults it by name
        ''' before writing Quantity.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        Public Property PercentOff() As Double
            Get
                Return Me.percentOffField
            End Get
            Set
                Me.percentOffField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with PercentOff by the member-plus-Specified naming pattern. Renaming either
        ''' property silently detaches the flag, and PercentOff then always serializes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentOffSpecified() As Boolean
            Get
                Return Me.percentOffFieldSpecified
            End Get
            Set
                Me.percentOffFieldSpecified = value
            End Set
        End Property
        
        Public Property FixedAmount() As Price
            Get
                Return Me.fixedAmountField
            End Get
            Set
                Me.fixedAmountField = value
            End Set
        End Property
        
        Public Property Ceiling() As Price
            Get
                Return Me.ceilingField
            End Get
            Set
                Me.ceilingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A condition for a promotion: a type string, an optional Quantity and a CurrencyAmount Price.
    ''' It follows PromotionBenefit's pattern: Quantity depends on QuantitySpecified, and
    ''' CurrencyAmount is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionEligibilityRequirement
        
        Private eligibilityRequirementTypeField As String
        
        Private quantityField As Integer
        
        ''' <summary>
        ''' If this stays False, Quantity is dropped even when assigned. For example, Quantity = 2
        ''' with the flag False produces no Quantity element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Price reference. When it is Nothing no CurrencyAmount element is written, and no
        ''' Specified flag is involved.
        ''' </summary>
        Private currencyAmountField As Price
        
        Public Property EligibilityRequirementType() As String
            Get
                Return Me.eligibilityRequirementTypeField
            End Get
            Set
                Me.eligibilityRequirementTypeField = value
            End Set
        End Property
        
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        Public Property CurrencyAmount() As Price
            Get
                Return Me.currencyAmountField
            End Get
            Set
                Me.currencyAmountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A text value with a unit label. Units becomes an XML attribute and Value becomes the
    ''' element's text. For example, Units "inches" with Value "12" serializes as one element
    ''' carrying a Units attribute of inches and the text 12. The element name comes from whichever
    ''' property holds the instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class StringWithUnits
        
        Private unitsField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' XmlAttribute places Units on the element itself, not as a child. When it is Nothing the
        ''' attribute is simply absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText maps Value to the element's character content. XmlSerializer allows only one
        ''' text member per class, so adding another text-mapped property would make this type fail
        ''' to serialize.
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
    ''' Uses the same attribute-plus-text layout as StringWithUnits, but the text is tagged with the
    ''' nonNegativeInteger schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class NonNegativeIntegerWithUnits
        
        Private unitsField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value stays a String even with the nonNegativeInteger DataType, so the compiler accepts
        ''' any text. Callers must supply whole numbers such as "0" or "250" in their text form.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="nonNegativeInteger")>  _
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
    ''' An image reference: the URL as text, Height and Width as DecimalWithUnits, and IsVerified as
    ''' text. Height and Width are references, so an image without size data leaves them Nothing,
    ''' and their elements are not written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Image
        
        ''' <summary>
        ''' The address is kept as an ordinary String. It is not parsed or validated here, so
        ''' malformed text passes through.
        ''' </summary>
        Private uRLField As String
        
        Private heightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' A String rather than a Boolean, so its text is kept exactly as received instead of being
        ''' coerced to true or false.
        ''' </summary>
        Private isVerifiedField As String
        
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
        
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property IsVerified() As String
            Get
                Return Me.isVerifiedField
            End Get
            Set
                Me.isVerifiedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a tag lookup: one or more tag names, an optional CustomerId, paging and count
    ''' numbers as text, a sort key and response groups. Every member is a reference type, so any
    ''' left Nothing is simply omitted from the request element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TagLookupRequest
        
        ''' <summary>
        ''' Mapped by XmlElement below, so several names become repeated TagName elements directly
        ''' under the request, with no wrapper.
        ''' </summary>
        Private tagNameField() As String
        
        Private customerIdField As String
        
        ''' <summary>
        ''' TagPage and Count are Strings tagged positiveInteger and hold text such as "1". Nothing
        ''' leaves the element out, so no default page or count is sent from this class.
        ''' </summary>
        Private tagPageField As String
        
        Private countField As String
        
        Private tagSortField As String
        
        Private responseGroupField() As String
        
        <System.Xml.Serialization.XmlElementAttribute("TagName")>  _
        Public Property TagName() As String()
            Get
                Return Me.tagNameField
            End Get
            Set
                Me.tagNameField = value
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
        ''' The positiveInteger DataType does not change the CLR type. Assigning "0" or non-numeric
        ''' text compiles fine, even though the schema type excludes those values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagPage() As String
            Get
                Return Me.tagPageField
            End Get
            Set
                Me.tagPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Looks up one or more sellers. SellerId is an array flattened into repeated SellerId
    ''' elements, sent alongside ResponseGroup and a FeedbackPage number held as positiveInteger
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerLookupRequest
        
        Private responseGroupField() As String
        
        Private sellerIdField() As String
        
        ''' <summary>
        ''' FeedbackPage is a page number in text form, for example "2". Nothing omits it.
        ''' </summary>
        Private feedbackPageField As String
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SellerId")>  _
        Public Property SellerId() As String()
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FeedbackPage() As String
            Get
                Return Me.feedbackPageField
            End Get
            Set
                Me.feedbackPageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Looks up a listing by Id, where IdType says how Id is to be read. Here SellerId is a single
    ''' String, unlike the SellerId array on SellerLookupRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingLookupRequest
        
        Private idField As String
        
        Private sellerIdField As String
        
        ''' <summary>
        ''' No IdTypeSpecified exists, so IdType is always serialized. If it is never assigned, it
        ''' carries the enum's zero value instead of being left out.
        ''' </summary>
        Private idTypeField As SellerListingLookupRequestIdType
        
        Private responseGroupField() As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property IdType() As SellerListingLookupRequestIdType
            Get
                Return Me.idTypeField
            End Get
            Set
                Me.idTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Search parameters for a seller's listings. Keywords, SellerId, Sort and Title are free text,
    ''' ListingPage is positiveInteger text, and OfferStatus is an optional enum. XmlSerializer
    ''' normally emits elements in declaration order, which here is alphabetical, so reordering the
    ''' properties can change the element order in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingSearchRequest
        
        Private keywordsField As String
        
        Private listingPageField As String
        
        ''' <summary>
        ''' An enum value that cannot be Nothing. Its presence is governed by the flag that follows.
        ''' </summary>
        Private offerStatusField As SellerListingSearchRequestOfferStatus
        
        ''' <summary>
        ''' Unlike IdType on SellerListingLookupRequest, OfferStatus has this companion. It is
        ''' written only when the flag is True, so an unset status is omitted instead of being sent
        ''' as the zero value.
        ''' </summary>
        Private offerStatusFieldSpecified As Boolean
        
        Private responseGroupField() As String
        
        Private sellerIdField As String
        
        Private sortField As String
        
        Private titleField As String
        
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Page number as positiveInteger text, such as "3". There is no numeric type here, so no
        ''' arithmetic or range check is possible without parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListingPage() As String
            Get
                Return Me.listingPageField
            End Get
            Set
                Me.listingPageField = value
            End Set
        End Property
        
        Public Property OfferStatus() As SellerListingSearchRequestOfferStatus
            Get
                Return Me.offerStatusField
            End Get
            Set
                Me.offerStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML by XmlIgnore. On reading, it becomes True only when an OfferStatus
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfferStatusSpecified() As Boolean
            Get
                Return Me.offerStatusFieldSpecified
            End Get
            Set
                Me.offerStatusFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set
                Me.sortField = value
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
    ''' Holds only two string arrays, each flattened into repeated elements. Three transaction ids
    ''' give three TransactionId elements, and when both arrays are Nothing the request element is
    ''' written with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionLookupRequest
        
        Private responseGroupField() As String
        
        Private transactionIdField() As String
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TransactionId")>  _
        Public Property TransactionId() As String()
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Names a cart by CartId and HMAC, both plain strings passed through unchanged, and carries no
    ''' items. MergeCart is text rather than a Boolean, so its exact spelling is sent as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartClearRequest
        
        Private cartIdField As String
        
        ''' <summary>
        ''' Stored and sent as given. Nothing in this class computes or checks it against CartId.
        ''' </summary>
        Private hMACField As String
        
        Private mergeCartField As String
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same cart-addressing fields as CartClearRequest, plus an Items list of
    ''' CartModifyRequestItem entries describing the changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartModifyRequest
        
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Array of per-line changes. Its wrapped Item layout is set by the attribute on Items
        ''' below.
        ''' </summary>
        Private itemsField() As CartModifyRequestItem
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array: an Items element holds one Item child per entry. A Nothing array writes
        ''' no Items element, while an empty array writes an empty Items element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartModifyRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One change to an existing cart line: an optional Action enum, the target CartItemId and a
    ''' Quantity. AnonymousType means its schema type is declared inline under the Item element, not
    ''' as a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartModifyRequestItem
        
        ''' <summary>
        ''' Enum field. It is serialized only when the Specified flag below is True.
        ''' </summary>
        Private actionField As CartModifyRequestItemAction
        
        ''' <summary>
        ''' Without ActionSpecified = True the Action element is dropped. A change that sets only
        ''' Quantity therefore sends no Action.
        ''' </summary>
        Private actionFieldSpecified As Boolean
        
        Private cartItemIdField As String
        
        Private quantityField As String
        
        Public Property Action() As CartModifyRequestItemAction
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActionSpecified() As Boolean
            Get
                Return Me.actionFieldSpecified
            End Get
            Set
                Me.actionFieldSpecified = value
            End Set
        End Property
        
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set
                Me.cartItemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger admits "0", unlike the positiveInteger Quantity on
        ''' CartCreateRequestItem. The value is still a String, so the compiler accepts any text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a new cart. It has no CartId or HMAC fields, only MergeCart, the Items list
    ''' and ResponseGroup. Items uses the same wrapped Item layout as CartModifyRequest, with
    ''' CartCreateRequestItem entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartCreateRequest
        
        Private mergeCartField As String
        
        Private itemsField() As CartCreateRequestItem
        
        Private responseGroupField() As String
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One Item child per CartCreateRequestItem inside a single Items wrapper.
        ''' IsNullable:=false means entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartCreateRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An item to place in a new cart, identified by ASIN or OfferListingId, with a Quantity, an
    ''' AssociateTag, a ListItemId and metadata. ASIN and OfferListingId are independent strings,
    ''' and nothing here requires either one to be set or prevents both being set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartCreateRequestItem
        
        Private aSINField As String
        
        Private offerListingIdField As String
        
        Private quantityField As String
        
        Private associateTagField As String
        
        Private listItemIdField As String
        
        ''' <summary>
        ''' Array of CartCreateRequestItemMetaData entries, mapped by the XmlElement attribute on
        ''' MetaData below.
        ''' </summary>
        Private metaDataField() As CartCreateRequestItemMetaData
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The positiveInteger schema type excludes "0", while CartModifyRequestItem's Quantity
        ''' uses nonNegativeInteger. Both hold Strings, so the difference lies only in the declared
        ''' schema type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike CartItem.MetaData, this uses XmlElement, so entries are flattened into repeated
        ''' MetaData elements with no wrapper and no KeyValuePair child name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MetaData")>  _
        Public Property MetaData() As CartCreateRequestItemMetaData()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds items to an existing cart. It has the same CartId, HMAC and MergeCart fields as
    ''' CartModifyRequest, with Items holding CartAddRequestItem entries and ResponseGroup flattened
    ''' into repeated elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartAddRequest
        
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Array of CartAddRequestItem entries. Their wrapping follows the XmlArrayItem attribute
        ''' on Items below.
        ''' </summary>
        Private itemsField() As CartAddRequestItem
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped layout as the other cart requests: one Items element with an Item child per
        ''' entry. A Nothing array omits Items entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartAddRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
End Namespace
