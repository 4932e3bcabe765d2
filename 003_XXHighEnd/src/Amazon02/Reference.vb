' Plain data classes that XmlSerializer maps to and from elements of the web service's XML
' namespace. Some are request bodies: help, vehicle, vehicle-part, tag, seller and seller-listing
' lookups. Others are response fragments: cart items, tagging entries, promotion terms, images and
' measurements with units. Each class only stores values in private fields behind get/set
' properties, and the serializer drives everything through the attributes on them. For a
' value-type member with a matching "Specified" property, the caller must set that flag to True or
' the element is left out. Every money value uses the Price type aliased from the Amazon01
' namespace.
Option Strict On
Option Explicit On
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.AmazonECS2009


Namespace Amazon02
    
    ''' <summary>
    ''' Help is the body of a help request. AnonymousType:=true maps it to a schema type declared
    ''' inline in its element, so the serializer gives it no type name of its own.
    ''' DebuggerStepThrough makes the debugger step over its property bodies. Serializable allows
    ''' binary and remoting serialization alongside XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Help
        
        ''' <summary>
        ''' All string members default to Nothing, and XmlSerializer writes no element for a Nothing
        ''' reference, so any property the caller never sets is simply absent from the request.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' Kept as a plain string and written verbatim as element text. Nothing in this class
        ''' checks its format or length.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        ''' <summary>
        ''' Kept as its own element next to the access key, with no link between the two enforced
        ''' here.
        ''' </summary>
        Private subscriptionIdField As String
        
        ''' <summary>
        ''' Written as its own element and, like the other strings, left out entirely when Nothing.
        ''' </summary>
        Private associateTagField As String
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so whatever text is assigned goes out unchanged,
        ''' and an unset value means no element at all, not "false".
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' One HelpRequest written under the element name "Shared". It has the same type as each
        ''' Request entry, so both carry the same fields.
        ''' </summary>
        Private sharedField As HelpRequest
        
        ''' <summary>
        ''' Array of requests. Through the XmlElement("Request") attribute on its property, each
        ''' entry becomes a sibling Request element with no wrapper element around the group.
        ''' </summary>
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
                ' Returns the stored array reference itself, so a caller that changes its elements
                ' changes this object's contents too.
                Return Me.requestField
            End Get
            Set
                ' Stores the caller's array reference as is. Assigning Nothing makes the
                ' serializer write no Request elements.
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class HelpRequest
        
        ''' <summary>
        ''' Free-text subject of the help query, written verbatim, with no element when Nothing.
        ''' </summary>
        Private aboutField As String
        
        ''' <summary>
        ''' Enum-valued element. Because an enum is a value type it can never be Nothing, and the
        ''' flag in the next field decides whether it is written at all.
        ''' </summary>
        Private helpTypeField As HelpRequestHelpType
        
        ''' <summary>
        ''' XmlSerializer uses this flag by name: HelpType is written only when it is True, and on
        ''' reading the flag is set to True when the element is present. For example, setting
        ''' HelpType but leaving the flag False sends no HelpType element.
        ''' </summary>
        Private helpTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry becomes its own ResponseGroup element. A Nothing array writes none, and an
        ''' empty array also writes none.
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
                ' The XmlIgnore attribute on this property keeps the flag itself out of the XML.
                ' It exists only to steer the serializer's handling of HelpType.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartItem
        
        ''' <summary>
        ''' CartItem is one line of a cart as the service describes it. Every field is a reference
        ''' type, so any field left unset produces no element.
        ''' </summary>
        Private cartItemIdField As String
        
        ''' <summary>
        ''' Identifier of the product on this line, held as text and never parsed here.
        ''' </summary>
        Private aSINField As String
        
        Private exchangeIdField As String
        
        ''' <summary>
        ''' Merchant and seller identifiers come in separate fields. This class does not check that
        ''' they are consistent with each other.
        ''' </summary>
        Private merchantIdField As String
        
        Private sellerIdField As String
        
        Private sellerNicknameField As String
        
        ''' <summary>
        ''' The quantity stays a String, as read from the XML, so the caller must parse it before
        ''' doing arithmetic. For example, the text "2" is kept as "2", not as the number 2.
        ''' </summary>
        Private quantityField As String
        
        Private titleField As String
        
        Private productGroupField As String
        
        ''' <summary>
        ''' List owner and list type are plain strings that are only stored and handed back.
        ''' </summary>
        Private listOwnerField As String
        
        Private listTypeField As String
        
        ''' <summary>
        ''' Holds the metadata entries. The attributes on the MetaData property set how they appear
        ''' in the XML.
        ''' </summary>
        Private metaDataField() As CartItemKeyValuePair
        
        ''' <summary>
        ''' Price here is the type aliased from the Amazon01 namespace through the Imports line, not
        ''' a type in this namespace. Unit price and item total therefore share that one type.
        ''' </summary>
        Private priceField As Price
        
        ''' <summary>
        ''' Line total is kept separately from the unit price. No code here computes one from the
        ''' other or checks that they agree.
        ''' </summary>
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
                ' Under XmlArrayItem("KeyValuePair", IsNullable:=false) the array becomes one
                ' MetaData wrapper element holding a KeyValuePair child per entry. Entries that
                ' are Nothing are not written as nil elements. A Nothing array leaves out the
                ' wrapper entirely.
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Price() As Price
            Get
                ' Returns the shared Price instance itself, so changes made through it show up in
                ' this cart item.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartItemKeyValuePair
        
        ''' <summary>
        ''' Anonymous type for one MetaData entry. It has two string members, each written as a
        ''' child element and left out when Nothing.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' Paired with the key above. No lookup or uniqueness of keys is enforced, so duplicates
        ''' simply appear as separate entries.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Tagging
        
        ''' <summary>
        ''' Tagging is a single tagging record. Every field is a string, so identifiers and the
        ''' timestamp are all kept as received.
        ''' </summary>
        Private nameField As String
        
        Private entityIdField As String
        
        Private userIdField As String
        
        ''' <summary>
        ''' The time is a String and is never converted to a date here, so its format is whatever
        ''' the XML text held.
        ''' </summary>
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
                ' Returns the entity identifier text unchanged. Callers compare or parse it
                ' themselves.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class PromotionItemApplicability
        
        ''' <summary>
        ''' PromotionItemApplicability records whether an item counts toward a promotion's benefit
        ''' and eligibility sets.
        ''' </summary>
        Private aSINField As String
        
        ''' <summary>
        ''' Boolean with no matching Specified flag, so it is always written and defaults to False
        ''' when unset. A reader therefore cannot tell "not set" apart from "false".
        ''' </summary>
        Private isInBenefitSetField As Boolean
        
        ''' <summary>
        ''' Same always-written Boolean behavior as the benefit-set flag above.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class PromotionBenefit
        
        ''' <summary>
        ''' PromotionBenefit holds the terms of one benefit: kind strings, an optional quantity and
        ''' percentage, and Price amounts.
        ''' </summary>
        Private benefitTypeField As String
        
        Private componentTypeField As String
        
        ''' <summary>
        ''' Integer value type. It goes out only when QuantitySpecified is True, since zero is
        ''' otherwise indistinguishable from "absent".
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Must be set to True alongside Quantity for the element to be written. The serializer
        ''' sets it itself when it reads a Quantity element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: PercentOff = 15.0 with PercentOffSpecified left False sends no PercentOff
        ''' element, and the 15.0 is silently dropped.
        ''' </summary>
        Private percentOffField As Double
        
        ''' <summary>
        ''' Companion flag for PercentOff. The XmlIgnore attribute on its property keeps the flag
        ''' out of the XML.
        ''' </summary>
        Private percentOffFieldSpecified As Boolean
        
        ''' <summary>
        ''' A fixed discount amount as an Amount01 Price. Being a reference, it is omitted when
        ''' Nothing, with no flag needed.
        ''' </summary>
        Private fixedAmountField As Price
        
        ''' <summary>
        ''' Upper bound as a Price. No code here compares it with FixedAmount or PercentOff.
        ''' </summary>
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
                ' Reports whether Quantity will be written. Clearing this after reading hides the
                ' quantity on any later re-serialization.
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentOff() As Double
            Get
                ' Returns the raw Double even when PercentOffSpecified is False, in which case it
                ' is just the default 0.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class PromotionEligibilityRequirement
        
        ''' <summary>
        ''' PromotionEligibilityRequirement is one condition a promotion places on a purchase: a
        ''' type string with an optional count or money amount.
        ''' </summary>
        Private eligibilityRequirementTypeField As String
        
        ''' <summary>
        ''' Value-type quantity gated by the flag that follows. It defaults to 0 when the element
        ''' was absent.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Set to True to have Quantity written. After deserialization it tells a present 0 apart
        ''' from a missing element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Money threshold as the aliased Price type, omitted when Nothing.
        ''' </summary>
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
                ' Getter for the gating flag. Because of the XmlIgnore attribute on this property,
                ' the serializer reads it but never writes it as an element.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class NonNegativeIntegerWithUnits
        
        ''' <summary>
        ''' NonNegativeIntegerWithUnits carries a count plus its unit. Units goes out as an XML
        ''' attribute and Value as the element's text, for example &lt;X
        ''' Units="pages"&gt;12&lt;/X&gt;.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' Kept as a String because XmlSerializer maps the XSD nonNegativeInteger type to String.
        ''' The number is therefore never converted here.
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
                ' Returns the text content exactly as read, so callers parse it themselves if they
                ' need a number.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class DecimalWithUnits
        
        ''' <summary>
        ''' DecimalWithUnits pairs a decimal measurement with its unit. Units is an attribute and
        ''' Value is the text content.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' Decimal with no Specified flag, so the text is always written and is "0" when never
        ''' assigned. For example, Units "pixels" with Value 75 serializes as an element with a
        ''' Units attribute and the text 75.
        ''' </summary>
        Private valueField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                ' Stores the unit string. A Nothing unit leaves out the Units attribute while the
                ' Value text is still written.
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                ' Returns the measured amount. A value of 0 may mean either an explicit zero or a
                ' missing value.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Image
        
        ''' <summary>
        ''' Image describes one picture: its address as a string, with height and width each
        ''' carrying its own units.
        ''' </summary>
        Private uRLField As String
        
        ''' <summary>
        ''' Using DecimalWithUnits lets height and width state their units independently. No code
        ''' here checks that they match.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' Verification status is kept as text, not a Boolean, so any value from the XML survives
        ''' unchanged.
        ''' </summary>
        Private isVerifiedField As String
        
        '''<remarks/>
        Public Property URL() As String
            Get
                ' Returns the stored address string without any checking or normalizing.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartLookupRequest
        
        ''' <summary>
        ''' VehiclePartLookupRequest describes one part lookup narrowed by vehicle attributes. Each
        ''' attribute is optional and is left out when Nothing.
        ''' </summary>
        Private itemIdField As String
        
        ''' <summary>
        ''' Tells the service how to interpret ItemId. It is a free string here, with no enum to
        ''' restrict it.
        ''' </summary>
        Private idTypeField As String
        
        ''' <summary>
        ''' Year and the numeric identifiers below are Strings tagged
        ''' DataType:="nonNegativeInteger", which XmlSerializer maps to String. A Nothing value
        ''' omits the element, and numbers are passed along as text.
        ''' </summary>
        Private yearField As String
        
        Private makeIdField As String
        
        Private modelIdField As String
        
        Private trimIdField As String
        
        Private bedIdField As String
        
        Private bodyStyleIdField As String
        
        Private brakesIdField As String
        
        Private driveTypeIdField As String
        
        Private engineIdField As String
        
        Private mfrBodyCodeIdField As String
        
        Private springTypesIdField As String
        
        Private steeringIdField As String
        
        Private transmissionIdField As String
        
        Private wheelbaseIdField As String
        
        Private browseNodeIdField As String
        
        ''' <summary>
        ''' The fitment page and count follow the same nonNegativeInteger-as-String rule, so paging
        ''' values are not range-checked in this class.
        ''' </summary>
        Private fitmentPageField As String
        
        Private fitmentCountField As String
        
        ''' <summary>
        ''' Each response group name becomes its own ResponseGroup element, repeated with no
        ''' wrapper.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property ItemId() As String
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdType() As String
            Get
                Return Me.idTypeField
            End Get
            Set
                Me.idTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Year() As String
            Get
                ' Returns the year text as given, for example "2005", with no conversion to an
                ' integer.
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MakeId() As String
            Get
                Return Me.makeIdField
            End Get
            Set
                Me.makeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ModelId() As String
            Get
                Return Me.modelIdField
            End Get
            Set
                Me.modelIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TrimId() As String
            Get
                Return Me.trimIdField
            End Get
            Set
                Me.trimIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BedId() As String
            Get
                Return Me.bedIdField
            End Get
            Set
                Me.bedIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BodyStyleId() As String
            Get
                Return Me.bodyStyleIdField
            End Get
            Set
                Me.bodyStyleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrakesId() As String
            Get
                Return Me.brakesIdField
            End Get
            Set
                Me.brakesIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DriveTypeId() As String
            Get
                Return Me.driveTypeIdField
            End Get
            Set
                Me.driveTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property EngineId() As String
            Get
                Return Me.engineIdField
            End Get
            Set
                Me.engineIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MfrBodyCodeId() As String
            Get
                Return Me.mfrBodyCodeIdField
            End Get
            Set
                Me.mfrBodyCodeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SpringTypesId() As String
            Get
                Return Me.springTypesIdField
            End Get
            Set
                Me.springTypesIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SteeringId() As String
            Get
                Return Me.steeringIdField
            End Get
            Set
                Me.steeringIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TransmissionId() As String
            Get
                Return Me.transmissionIdField
            End Get
            Set
                Me.transmissionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property WheelbaseId() As String
            Get
                Return Me.wheelbaseIdField
            End Get
            Set
                Me.wheelbaseIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrowseNodeId() As String
            Get
                Return Me.browseNodeIdField
            End Get
            Set
                Me.browseNodeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property FitmentPage() As String
            Get
                ' Getter for the page number text. Its value is whatever the caller assigned.
                Return Me.fitmentPageField
            End Get
            Set
                Me.fitmentPageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property FitmentCount() As String
            Get
                Return Me.fitmentCountField
            End Get
            Set
                Me.fitmentCountField = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartSearchRequest
        
        ''' <summary>
        ''' VehiclePartSearchRequest searches parts by vehicle attributes and browse node, with
        ''' paging through Count, FromItemId and PartPageDirection.
        ''' </summary>
        Private yearField As String
        
        Private makeIdField As String
        
        Private modelIdField As String
        
        Private trimIdField As String
        
        Private bedIdField As String
        
        Private bodyStyleIdField As String
        
        Private brakesIdField As String
        
        Private driveTypeIdField As String
        
        Private engineIdField As String
        
        Private mfrBodyCodeIdField As String
        
        Private springTypesIdField As String
        
        Private steeringIdField As String
        
        Private transmissionIdField As String
        
        Private wheelbaseIdField As String
        
        Private browseNodeIdField As String
        
        ''' <summary>
        ''' Brand is an ordinary string element, unlike the numeric identifiers around it, which
        ''' carry the nonNegativeInteger data type.
        ''' </summary>
        Private brandField As String
        
        ''' <summary>
        ''' Count is another nonNegativeInteger held as String. Leaving it Nothing omits the element
        ''' entirely.
        ''' </summary>
        Private countField As String
        
        ''' <summary>
        ''' Starting item for paging, held as an opaque string.
        ''' </summary>
        Private fromItemIdField As String
        
        ''' <summary>
        ''' Paging direction as free text. No enum limits the values that may be sent.
        ''' </summary>
        Private partPageDirectionField As String
        
        ''' <summary>
        ''' Repeated ResponseGroup elements, one per array entry. A Nothing array writes none.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Year() As String
            Get
                ' Returns the year text unchanged. Setting it to Nothing removes the element from
                ' the request.
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MakeId() As String
            Get
                Return Me.makeIdField
            End Get
            Set
                Me.makeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ModelId() As String
            Get
                Return Me.modelIdField
            End Get
            Set
                Me.modelIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TrimId() As String
            Get
                Return Me.trimIdField
            End Get
            Set
                Me.trimIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BedId() As String
            Get
                Return Me.bedIdField
            End Get
            Set
                Me.bedIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BodyStyleId() As String
            Get
                Return Me.bodyStyleIdField
            End Get
            Set
                Me.bodyStyleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrakesId() As String
            Get
                Return Me.brakesIdField
            End Get
            Set
                Me.brakesIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DriveTypeId() As String
            Get
                Return Me.driveTypeIdField
            End Get
            Set
                Me.driveTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property EngineId() As String
            Get
                Return Me.engineIdField
            End Get
            Set
                Me.engineIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MfrBodyCodeId() As String
            Get
                Return Me.mfrBodyCodeIdField
            End Get
            Set
                Me.mfrBodyCodeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SpringTypesId() As String
            Get
                Return Me.springTypesIdField
            End Get
            Set
                Me.springTypesIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SteeringId() As String
            Get
                Return Me.steeringIdField
            End Get
            Set
                Me.steeringIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TransmissionId() As String
            Get
                Return Me.transmissionIdField
            End Get
            Set
                Me.transmissionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property WheelbaseId() As String
            Get
                Return Me.wheelbaseIdField
            End Get
            Set
                Me.wheelbaseIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrowseNodeId() As String
            Get
                Return Me.browseNodeIdField
            End Get
            Set
                Me.browseNodeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Brand() As String
            Get
                Return Me.brandField
            End Get
            Set
                Me.brandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FromItemId() As String
            Get
                Return Me.fromItemIdField
            End Get
            Set
                Me.fromItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartPageDirection() As String
            Get
                Return Me.partPageDirectionField
            End Get
            Set
                Me.partPageDirectionField = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleSearchRequest
        
        ''' <summary>
        ''' VehicleSearchRequest narrows vehicles by year, make, model and trim. All four are
        ''' nonNegativeInteger values carried as Strings.
        ''' </summary>
        Private yearField As String
        
        Private makeIdField As String
        
        Private modelIdField As String
        
        Private trimIdField As String
        
        ''' <summary>
        ''' Response groups for this search, written as repeated ResponseGroup elements.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MakeId() As String
            Get
                Return Me.makeIdField
            End Get
            Set
                Me.makeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ModelId() As String
            Get
                Return Me.modelIdField
            End Get
            Set
                Me.modelIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TrimId() As String
            Get
                Return Me.trimIdField
            End Get
            Set
                Me.trimIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                ' Returns the array reference itself, so changes made by the caller reach this
                ' request.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class TagLookupRequest
        
        ''' <summary>
        ''' TagLookupRequest looks up tags by name. Through XmlElement("TagName"), each array entry
        ''' becomes its own TagName element.
        ''' </summary>
        Private tagNameField() As String
        
        ''' <summary>
        ''' Customer identifier as a plain string, omitted when Nothing.
        ''' </summary>
        Private customerIdField As String
        
        ''' <summary>
        ''' TagPage and Count use DataType:="positiveInteger", which is also mapped to String. The
        ''' value is kept as text and never checked to be above zero.
        ''' </summary>
        Private tagPageField As String
        
        Private countField As String
        
        ''' <summary>
        ''' Sort order is free text passed through unchanged.
        ''' </summary>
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
                ' Returns the page text as assigned, for example "1", without parsing it.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class SellerLookupRequest
        
        ''' <summary>
        ''' SellerLookupRequest asks about one or more sellers. Each array entry becomes a separate
        ''' element, and reordering these properties can change the order of elements in the
        ''' serialized output.
        ''' </summary>
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Each seller identifier becomes its own SellerId element, so several sellers can go in
        ''' one request.
        ''' </summary>
        Private sellerIdField() As String
        
        ''' <summary>
        ''' Feedback page number as positiveInteger text, with no range check.
        ''' </summary>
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
                ' Returns the stored identifier array. A Nothing array sends no SellerId elements.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class SellerListingLookupRequest
        
        ''' <summary>
        ''' SellerListingLookupRequest looks up one listing by identifier. IdType is an enum with no
        ''' Specified companion, so it is always written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Seller identifier as a single string here, unlike the array in SellerLookupRequest.
        ''' </summary>
        Private sellerIdField As String
        
        ''' <summary>
        ''' Because there is no IdTypeSpecified flag, the serializer always writes this element,
        ''' even if it was never assigned. In that case it holds the enum's default value.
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
                ' Response groups for the listing lookup, returned as the stored array reference.
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
End Namespace
