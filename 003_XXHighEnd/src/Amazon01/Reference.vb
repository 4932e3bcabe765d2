' Defines XML-serializable data classes for requests sent to, and data read from, a web service
' whose XML namespace is fixed in each type's XmlTypeAttribute. Each class is a sealed holder of
' private fields behind plain get/set properties, with no logic of its own. All behaviour comes
' from the System.Xml.Serialization attributes: they choose element, attribute or text, wrap or
' flatten arrays, and give string members an XML schema integer type. Classes nest by reference;
' for example, CartItem and PromotionBenefit hold Price objects, and Image holds DecimalWithUnits.
' Value-type members paired with a Specified flag are written only when that flag is True, so
' callers must set both.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports CartAddRequestItem = XXHighEnd.Amazon90.CartAddRequestItem
Imports SellerListingSearchRequestOfferStatus = XXHighEnd.Amazon90.SellerListingSearchRequestOfferStatus
Imports XXHighEnd.AmazonECS2009

Namespace Amazon01
    
    ''' <summary>
    ''' Serializable allows runtime serialization of instances, DebuggerStepThrough makes the
    ''' debugger step over the trivial accessors, and DesignerCategory("code") makes the IDE open
    ''' the file in the code editor. AnonymousType:=True maps this class to a complex type declared
    ''' inline in its element rather than a named schema type. The Namespace argument puts its child
    ''' elements in the service namespace, so on reading, elements in any other namespace are not
    ''' matched and the members stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Help
        
        ''' <summary>
        ''' These String fields are request parameters passed through as text, and nothing here
        ''' trims, validates or parses them. A field left as Nothing produces no element, because
        ''' XmlSerializer omits null reference members that are not marked nullable.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' validateField is a String rather than a Boolean, so the text is emitted exactly as
        ''' assigned, and the caller has to supply the XML Boolean spelling.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' sharedField and requestField both hold HelpRequest: Shared is a single element, while
        ''' Request may repeat any number of times. The property is written [Shared] because Shared
        ''' is a Visual Basic keyword; the brackets only escape the identifier, and the element is
        ''' still named Shared.
        ''' </summary>
        Private sharedField As HelpRequest
        
        Private requestField() As HelpRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As HelpRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As HelpRequest()
            Get
                ' XmlElementAttribute on an array drops the wrapper element. An array of two
                ' HelpRequest objects becomes two sibling Request elements directly under Help,
                ' and both Nothing and an empty array produce no Request element. On reading,
                ' repeated Request elements are collected back into this array.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class HelpRequest
        
        ''' <summary>
        ''' Help references HelpRequest both as Shared and through each entry of Request. About is
        ''' plain text; when it is Nothing, no About element is written.
        ''' </summary>
        Private aboutField As String
        
        ''' <summary>
        ''' helpTypeField starts at the enum member with value zero. Because a Boolean named
        ''' HelpTypeSpecified exists, XmlSerializer writes HelpType only when that flag is True.
        ''' Assigning HelpType alone and leaving the flag False sends no HelpType element, while
        ''' setting the flag True sends even the zero value.
        ''' </summary>
        Private helpTypeField As HelpRequestHelpType
        
        Private helpTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each ResponseGroup string becomes its own sibling ResponseGroup element, so {"x", "y"}
        ''' yields two elements in that order with no enclosing element.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property About() As String
            Get
                Return Me.aboutField
            End Get
            Set
                Me.aboutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HelpType() As HelpRequestHelpType
            Get
                Return Me.helpTypeField
            End Get
            Set
                Me.helpTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HelpTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. When reading, the serializer
                ' sets it True if a HelpType element was present, which lets callers tell an
                ' absent element from one carrying the zero value.
                Return Me.helpTypeFieldSpecified
            End Get
            Set
                Me.helpTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartItem
        
        ''' <summary>
        ''' CartItem groups identifiers, seller and list details and two Price values for one item.
        ''' Every scalar member is a String, so the text read from the XML is kept unchanged.
        ''' Callers must convert it themselves and handle Nothing when an element was absent.
        ''' </summary>
        Private cartItemIdField As String
        
        Private aSINField As String
        
        Private exchangeIdField As String
        
        Private merchantIdField As String
        
        Private sellerIdField As String
        
        Private sellerNicknameField As String
        
        ''' <summary>
        ''' Unlike CartModifyRequestItem.Quantity and CartCreateRequestItem.Quantity, this Quantity
        ''' has no schema integer type, so it is written and read as ordinary string content with no
        ''' range implied.
        ''' </summary>
        Private quantityField As String
        
        Private titleField As String
        
        Private productGroupField As String
        
        Private listOwnerField As String
        
        Private listTypeField As String
        
        ''' <summary>
        ''' XmlArrayItemAttribute keeps a MetaData wrapper element and names each child
        ''' KeyValuePair, so three entries give one MetaData element containing three KeyValuePair
        ''' elements. IsNullable:=False means Nothing entries are not written as xsi:nil elements.
        ''' Nothing for the whole array omits MetaData, while an empty array writes an empty
        ''' MetaData element.
        ''' </summary>
        Private metaDataField() As CartItemKeyValuePair
        
        ''' <summary>
        ''' priceField and itemTotalField share the Price type, and the setters store references as
        ''' given. Assigning one Price object to both therefore makes later edits to it appear in
        ''' both properties. No code here relates ItemTotal to Price or Quantity; any arithmetic
        ''' between them is left to the caller.
        ''' </summary>
        Private priceField As Price
        
        Private itemTotalField As Price
        
        '''<remarks/>
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set
                Me.cartItemIdField = value
            End Set
        End Property
        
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
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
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
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerNickname() As String
            Get
                Return Me.sellerNicknameField
            End Get
            Set
                Me.sellerNicknameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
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
        
        '''<remarks/>
        Public Property ProductGroup() As String
            Get
                Return Me.productGroupField
            End Get
            Set
                Me.productGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListOwner() As String
            Get
                Return Me.listOwnerField
            End Get
            Set
                Me.listOwnerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListType() As String
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("KeyValuePair", IsNullable:=false)>  _
        Public Property MetaData() As CartItemKeyValuePair()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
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
        Public Property ItemTotal() As Price
            Get
                Return Me.itemTotalField
            End Get
            Set
                Me.itemTotalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Price
        
        ''' <summary>
        ''' Amount is a String tagged DataType:="integer", so the schema treats it as xs:integer
        ''' while .NET keeps the digits as text. No Integer or Long range applies here; conversion
        ''' and overflow handling happen wherever the caller parses it.
        ''' </summary>
        Private amountField As String
        
        ''' <summary>
        ''' CurrencyCode and FormattedPrice are stored independently of Amount, and nothing here
        ''' keeps the three consistent. Updating Amount leaves FormattedPrice showing the old text
        ''' until it is set as well.
        ''' </summary>
        Private currencyCodeField As String
        
        Private formattedPriceField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FormattedPrice() As String
            Get
                Return Me.formattedPriceField
            End Get
            Set
                Me.formattedPriceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Tagging
        
        ''' <summary>
        ''' Tagging holds four strings. Time is a String, not a DateTime, so serialization does no
        ''' date parsing or time-zone conversion, and the text round-trips exactly as received.
        ''' </summary>
        Private nameField As String
        
        Private entityIdField As String
        
        Private userIdField As String
        
        Private timeField As String
        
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
        Public Property EntityId() As String
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Time() As String
            Get
                Return Me.timeField
            End Get
            Set
                Me.timeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionItemApplicability
        
        ''' <summary>
        ''' Both Boolean fields lack a Specified companion, so XmlSerializer always writes them,
        ''' False included. A freshly created instance therefore serializes both flags as false
        ''' rather than omitting them.
        ''' </summary>
        Private aSINField As String
        
        Private isInBenefitSetField As Boolean
        
        Private isInEligibilityRequirementSetField As Boolean
        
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
        Public Property IsInBenefitSet() As Boolean
            Get
                Return Me.isInBenefitSetField
            End Get
            Set
                Me.isInBenefitSetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsInEligibilityRequirementSet() As Boolean
            Get
                Return Me.isInEligibilityRequirementSetField
            End Get
            Set
                Me.isInEligibilityRequirementSetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionBenefit
        
        ''' <summary>
        ''' Quantity and PercentOff are value types that cannot be Nothing, so each is paired with a
        ''' Specified flag. For example, Quantity = 0 with QuantitySpecified False writes no
        ''' Quantity element, while the same value with the flag True writes a Quantity element of
        ''' 0. BenefitType and ComponentType are free text.
        ''' </summary>
        Private benefitTypeField As String
        
        Private componentTypeField As String
        
        Private quantityField As Integer
        
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' PercentOff is a Double. When PercentOffSpecified is True it is written with XML's
        ''' culture-invariant number format, so 12.5 appears as 12.5 even under a culture that uses
        ''' a decimal comma.
        ''' </summary>
        Private percentOffField As Double
        
        Private percentOffFieldSpecified As Boolean
        
        ''' <summary>
        ''' fixedAmountField and ceilingField are Price references, and a Nothing value omits the
        ''' element. Neither has a Specified flag, because a null reference already signals absence.
        ''' </summary>
        Private fixedAmountField As Price
        
        Private ceilingField As Price
        
        '''<remarks/>
        Public Property BenefitType() As String
            Get
                Return Me.benefitTypeField
            End Get
            Set
                Me.benefitTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ComponentType() As String
            Get
                Return Me.componentTypeField
            End Get
            Set
                Me.componentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentOff() As Double
            Get
                Return Me.percentOffField
            End Get
            Set
                Me.percentOffField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentOffSpecified() As Boolean
            Get
                Return Me.percentOffFieldSpecified
            End Get
            Set
                Me.percentOffFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FixedAmount() As Price
            Get
                Return Me.fixedAmountField
            End Get
            Set
                Me.fixedAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ceiling() As Price
            Get
                Return Me.ceilingField
            End Get
            Set
                Me.ceilingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class PromotionEligibilityRequirement
        
        ''' <summary>
        ''' PromotionEligibilityRequirement follows the same rule as PromotionBenefit: Quantity is
        ''' sent only when QuantitySpecified is True, while CurrencyAmount is sent whenever it is
        ''' not Nothing. Both can be set together; nothing here makes them exclusive.
        ''' </summary>
        Private eligibilityRequirementTypeField As String
        
        Private quantityField As Integer
        
        Private quantityFieldSpecified As Boolean
        
        Private currencyAmountField As Price
        
        '''<remarks/>
        Public Property EligibilityRequirementType() As String
            Get
                Return Me.eligibilityRequirementTypeField
            End Get
            Set
                Me.eligibilityRequirementTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyAmount() As Price
            Get
                Return Me.currencyAmountField
            End Get
            Set
                Me.currencyAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class NonNegativeIntegerWithUnits
        
        ''' <summary>
        ''' Units is marked XmlAttribute and Value is marked XmlText. An instance under element N
        ''' therefore serializes as N carrying a Units attribute, with Value as the element's text;
        ''' for example, Value "5" gives the text 5. Holding only an attribute and text, the type
        ''' has simple content and cannot carry child elements.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' Value is typed nonNegativeInteger in the schema but stored as a String, so "0" is in
        ''' range while "-1" is not. The property itself accepts either, so keeping within range is
        ''' the caller's concern.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Image
        
        ''' <summary>
        ''' Image keeps URL and IsVerified as text. Height and Width are DecimalWithUnits objects,
        ''' each serialized as its own element, and either is omitted when Nothing.
        ''' </summary>
        Private uRLField As String
        
        Private heightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        Private isVerifiedField As String
        
        '''<remarks/>
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsVerified() As String
            Get
                Return Me.isVerifiedField
            End Get
            Set
                Me.isVerifiedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TagLookupRequest
        
        ''' <summary>
        ''' TagName is flattened like ResponseGroup, so each name becomes a sibling TagName element.
        ''' TagPage and Count are positiveInteger strings, which makes "1" the smallest value the
        ''' schema allows and leaves "0" outside it. The String properties do not enforce this.
        ''' </summary>
        Private tagNameField() As String
        
        Private customerIdField As String
        
        Private tagPageField As String
        
        Private countField As String
        
        Private tagSortField As String
        
        Private responseGroupField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TagName")>  _
        Public Property TagName() As String()
            Get
                Return Me.tagNameField
            End Get
            Set
                Me.tagNameField = value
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagPage() As String
            Get
                Return Me.tagPageField
            End Get
            Set
                Me.tagPageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerLookupRequest
        
        ''' <summary>
        ''' SellerLookupRequest accepts several seller ids at once: each SellerId entry becomes a
        ''' separate sibling element with no wrapper. FeedbackPage follows the same positiveInteger
        ''' rule as TagLookupRequest.TagPage.
        ''' </summary>
        Private responseGroupField() As String
        
        Private sellerIdField() As String
        
        Private feedbackPageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SellerId")>  _
        Public Property SellerId() As String()
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingLookupRequest
        
        Private idField As String
        
        Private sellerIdField As String
        
        ''' <summary>
        ''' idTypeField has no Specified companion, so IdType is always written. An instance where
        ''' it was never assigned sends the enum member with value zero rather than leaving the
        ''' element out.
        ''' </summary>
        Private idTypeField As SellerListingLookupRequestIdType
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdType() As SellerListingLookupRequestIdType
            Get
                Return Me.idTypeField
            End Get
            Set
                Me.idTypeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingSearchRequest
        
        Private keywordsField As String
        
        ''' <summary>
        ''' ListingPage is a positiveInteger string, so "1" is the smallest value the schema allows
        ''' and "0" is outside its range.
        ''' </summary>
        Private listingPageField As String
        
        ''' <summary>
        ''' The OfferStatus type is bound through the Amazon90 alias in the Imports, whatever the
        ''' other imported namespaces contain. Because the property has OfferStatusSpecified, it is
        ''' written only when that flag is True, unlike SellerListingLookupRequest.IdType.
        ''' </summary>
        Private offerStatusField As SellerListingSearchRequestOfferStatus
        
        Private offerStatusFieldSpecified As Boolean
        
        Private responseGroupField() As String
        
        Private sellerIdField As String
        
        Private sortField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListingPage() As String
            Get
                Return Me.listingPageField
            End Get
            Set
                Me.listingPageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferStatus() As SellerListingSearchRequestOfferStatus
            Get
                Return Me.offerStatusField
            End Get
            Set
                Me.offerStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfferStatusSpecified() As Boolean
            Get
                Return Me.offerStatusFieldSpecified
            End Get
            Set
                Me.offerStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set
                Me.sortField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionLookupRequest
        
        ''' <summary>
        ''' TransactionLookupRequest carries two flattened String arrays. Each TransactionId entry
        ''' becomes its own sibling element, and Nothing or an empty array sends none.
        ''' </summary>
        Private responseGroupField() As String
        
        Private transactionIdField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartModifyRequest
        
        ''' <summary>
        ''' CartModifyRequest identifies an existing cart through CartId and HMAC, both passed
        ''' through unchanged as text; CartCreateRequest has neither field. MergeCart is free text
        ''' as well.
        ''' </summary>
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Items are wrapped, so two CartModifyRequestItem objects give one Items element with two
        ''' Item children. Nothing omits Items entirely, and an empty array writes an empty Items
        ''' element. Nothing entries inside the array are not written as nil elements.
        ''' </summary>
        Private itemsField() As CartModifyRequestItem
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartModifyRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartModifyRequestItem
        
        ''' <summary>
        ''' AnonymousType:=True means this class's schema type is declared inline under the Item
        ''' element. Action is an enum paired with ActionSpecified: if the flag is left False, no
        ''' Action element is written, even when Action was assigned.
        ''' </summary>
        Private actionField As CartModifyRequestItemAction
        
        Private actionFieldSpecified As Boolean
        
        Private cartItemIdField As String
        
        ''' <summary>
        ''' Quantity is nonNegativeInteger, so the schema allows "0" here.
        ''' CartCreateRequestItem.Quantity is positiveInteger and excludes it.
        ''' </summary>
        Private quantityField As String
        
        '''<remarks/>
        Public Property Action() As CartModifyRequestItemAction
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActionSpecified() As Boolean
            Get
                Return Me.actionFieldSpecified
            End Get
            Set
                Me.actionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set
                Me.cartItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartCreateRequest
        
        ''' <summary>
        ''' CartCreateRequest has no CartId or HMAC, only MergeCart, the wrapped Items list and
        ''' flattened ResponseGroup values. Its Items follow the same wrapper rules as
        ''' CartModifyRequest.Items.
        ''' </summary>
        Private mergeCartField As String
        
        Private itemsField() As CartCreateRequestItem
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartCreateRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartCreateRequestItem
        
        Private aSINField As String
        
        Private offerListingIdField As String
        
        ''' <summary>
        ''' Quantity is positiveInteger here, so "1" is the smallest value the schema allows, though
        ''' the String property accepts any text.
        ''' </summary>
        Private quantityField As String
        
        Private associateTagField As String
        
        Private listItemIdField As String
        
        ''' <summary>
        ''' MetaData here uses XmlElementAttribute, so entries are flattened into sibling MetaData
        ''' elements directly under the item. CartItem.MetaData, by contrast, keeps a wrapper with
        ''' KeyValuePair children.
        ''' </summary>
        Private metaDataField() As CartCreateRequestItemMetaData
        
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
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartAddRequest
        
        ''' <summary>
        ''' CartAddRequest has the same members as CartModifyRequest. Its Items array, however,
        ''' holds the CartAddRequestItem type bound by the Amazon90 alias in the Imports, so items
        ''' of any other type with that name cannot be assigned.
        ''' </summary>
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Each CartAddRequestItem becomes an Item child inside one Items wrapper. Nothing omits
        ''' the wrapper, and an empty array writes it empty.
        ''' </summary>
        Private itemsField() As CartAddRequestItem
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartAddRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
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
