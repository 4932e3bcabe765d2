' Defines the data shapes that System.Xml.Serialization.XmlSerializer fills from a product web
' service's XML response. The shapes cover item and package dimensions, related items, collections
' with their price summary and members, offer summaries, offer lists with merchant and seller
' details, seller feedback, and offer attributes. Each class is a passive container: private
' fields are reached only through plain get/set properties, and nothing here validates, converts
' or links values. Data forms a tree: Offers holds Offer entries, each Offer points to Merchant,
' Seller and OfferAttributes, and Seller holds its feedback arrays. Optional value-typed members
' are paired with a Specified flag that the serializer reads and sets, so callers must check or
' set that flag alongside the value.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price
Imports SellerLocation = XXHighEnd.Amazon90.SellerLocation

Namespace Amazon02
    
    ''' <summary>
    ''' The same attribute set sits on every class in this namespace. Serializable allows runtime
    ''' serialization of the private fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors. AnonymousType:=true marks each shape as inline schema content of its parent
    ''' element, with no standalone type name usable in xsi:type. Because the classes are
    ''' NotInheritable, the serializer only ever meets these exact types. The namespace URI in
    ''' XmlTypeAttribute must match the response's namespace exactly, or no elements bind and every
    ''' property stays at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class MerchantItemAttributesItemDimensions
        
        ''' <summary>
        ''' Each of the four dimensions is a separate DecimalWithUnits element; any one can be
        ''' missing from a response, so readers must check each one on its own rather than assuming
        ''' all four arrive together.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        '''<remarks/>
        Public Property Height() As DecimalWithUnits
            Get
                ' With no XmlElementAttribute, the element name comes from the property name.
                ' Renaming Height, Length, Weight or Width would change the element the serializer
                ' looks for, and that value would silently stay unset.
                Return Me.heightField
            End Get
            Set
                ' The setter accepts any value, including Nothing, with no range or unit check, so
                ' a negative or mismatched-unit dimension is stored exactly as given.
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class MerchantItemAttributesPackageDimensions
        
        ''' <summary>
        ''' Package dimensions repeat the four-member shape of the item dimensions above but are
        ''' their own class bound to their own element. Edits to one shape do not carry over to the
        ''' other, and the two cannot be assigned to each other.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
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
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class RelatedItems
        
        ''' <summary>
        ''' Relationship and RelationshipSpecified form a pair the serializer recognizes by the
        ''' Specified suffix. On reading, the flag becomes True only when a Relationship element was
        ''' present. On writing, Relationship is emitted only while the flag is True.
        ''' </summary>
        Private relationshipField As RelatedItemsRelationship
        
        ''' <summary>
        ''' The Specified property carries XmlIgnore, so the flag itself never appears in the XML.
        ''' Setting Relationship without also setting this flag to True means the value is left out
        ''' of any serialized output.
        ''' </summary>
        Private relationshipFieldSpecified As Boolean
        
        Private relationshipTypeField As String
        
        ''' <summary>
        ''' Counts and page numbers are Strings because the serializer maps the schema type
        ''' nonNegativeInteger to String. Callers must parse them, for example Integer.Parse on a
        ''' RelatedItemCount of "25" gives 25. They must also handle Nothing when the element is
        ''' absent.
        ''' </summary>
        Private relatedItemCountField As String
        
        Private relatedItemPageCountField As String
        
        ''' <summary>
        ''' The page count and the current page are independent strings; nothing here checks that
        ''' RelatedItemPage lies between 1 and RelatedItemPageCount, so code paging through results
        ''' must compare them itself after parsing.
        ''' </summary>
        Private relatedItemPageField As String
        
        ''' <summary>
        ''' Related items arrive as repeated RelatedItem elements directly under the parent, with no
        ''' wrapper element, because the property uses XmlElementAttribute rather than an array
        ''' attribute. Callers should treat a Nothing array and a zero-length array alike.
        ''' </summary>
        Private relatedItemField() As RelatedItem
        
        '''<remarks/>
        Public Property Relationship() As RelatedItemsRelationship
            Get
                Return Me.relationshipField
            End Get
            Set
                Me.relationshipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RelationshipSpecified() As Boolean
            Get
                ' Reading Relationship while this returns False gives only the type's default
                ' value, not data from the response, so check this flag before trusting
                ' Relationship.
                Return Me.relationshipFieldSpecified
            End Get
            Set
                Me.relationshipFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RelationshipType() As String
            Get
                Return Me.relationshipTypeField
            End Get
            Set
                Me.relationshipTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemCount() As String
            Get
                Return Me.relatedItemCountField
            End Get
            Set
                Me.relatedItemCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemPageCount() As String
            Get
                Return Me.relatedItemPageCountField
            End Get
            Set
                Me.relatedItemPageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RelatedItem")>  _
        Public Property RelatedItem() As RelatedItem()
            Get
                ' The getter returns the stored array itself. Changing an element of the returned
                ' array changes what a later serialization of this object writes.
                Return Me.relatedItemField
            End Get
            Set
                Me.relatedItemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class RelatedItem
        
        ''' <summary>
        ''' Each repeated RelatedItem element wraps exactly one Item subtree, so the related item's
        ''' details are reached through Item and must be null-checked when the element is empty.
        ''' </summary>
        Private itemField As Item
        
        '''<remarks/>
        Public Property Item() As Item
            Get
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CollectionsCollection
        
        ''' <summary>
        ''' A collection groups a price summary, an optional parent entry and a flat list of member
        ''' entries. Each of the three is Nothing when its element is missing from the response.
        ''' </summary>
        Private collectionSummaryField As CollectionsCollectionCollectionSummary
        
        Private collectionParentField As CollectionsCollectionCollectionParent
        
        ''' <summary>
        ''' CollectionItem is a flat repeated element, so each member appears as its own
        ''' CollectionItem element directly under the collection, not inside a wrapper.
        ''' </summary>
        Private collectionItemField() As CollectionsCollectionCollectionItem
        
        '''<remarks/>
        Public Property CollectionSummary() As CollectionsCollectionCollectionSummary
            Get
                Return Me.collectionSummaryField
            End Get
            Set
                Me.collectionSummaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CollectionParent() As CollectionsCollectionCollectionParent
            Get
                Return Me.collectionParentField
            End Get
            Set
                Me.collectionParentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CollectionItem")>  _
        Public Property CollectionItem() As CollectionsCollectionCollectionItem()
            Get
                Return Me.collectionItemField
            End Get
            Set
                Me.collectionItemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CollectionsCollectionCollectionSummary
        
        ''' <summary>
        ''' Price resolves through the alias imported at the top of the file, so these four bounds
        ''' share their type with prices used elsewhere in the program. Nothing ties lowest to
        ''' highest: a lowest value above a highest value is stored as received.
        ''' </summary>
        Private lowestListPriceField As Price
        
        Private highestListPriceField As Price
        
        Private lowestSalePriceField As Price
        
        Private highestSalePriceField As Price
        
        '''<remarks/>
        Public Property LowestListPrice() As Price
            Get
                Return Me.lowestListPriceField
            End Get
            Set
                Me.lowestListPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HighestListPrice() As Price
            Get
                Return Me.highestListPriceField
            End Get
            Set
                Me.highestListPriceField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CollectionsCollectionCollectionParent
        
        ''' <summary>
        ''' Parent and member entries have identical ASIN and Title members yet are distinct
        ''' classes. A parent cannot be placed into the CollectionItem array without copying its two
        ''' fields into a new CollectionsCollectionCollectionItem.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CollectionsCollectionCollectionItem
        
        ''' <summary>
        ''' ASIN and Title are free strings with no format or length check; two members may carry
        ''' the same ASIN, and no duplicate removal happens here.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class OfferSummary
        
        ''' <summary>
        ''' Four lowest prices sit beside four totals, one of each per condition. Each price is
        ''' Nothing when its element is absent, independently of the matching total.
        ''' </summary>
        Private lowestNewPriceField As Price
        
        Private lowestUsedPriceField As Price
        
        Private lowestCollectiblePriceField As Price
        
        Private lowestRefurbishedPriceField As Price
        
        ''' <summary>
        ''' Unlike the counts in Offers, Merchant and Seller, these totals carry no DataType, so the
        ''' serializer passes them through as plain text and does not constrain them to digits.
        ''' Parse them defensively, for example with Integer.TryParse, and treat Nothing as unknown
        ''' rather than zero.
        ''' </summary>
        Private totalNewField As String
        
        Private totalUsedField As String
        
        Private totalCollectibleField As String
        
        Private totalRefurbishedField As String
        
        '''<remarks/>
        Public Property LowestNewPrice() As Price
            Get
                ' The price object is returned by reference, not copied, so code that edits it
                ' edits the summary held here.
                Return Me.lowestNewPriceField
            End Get
            Set
                Me.lowestNewPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LowestUsedPrice() As Price
            Get
                Return Me.lowestUsedPriceField
            End Get
            Set
                Me.lowestUsedPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LowestCollectiblePrice() As Price
            Get
                Return Me.lowestCollectiblePriceField
            End Get
            Set
                Me.lowestCollectiblePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LowestRefurbishedPrice() As Price
            Get
                Return Me.lowestRefurbishedPriceField
            End Get
            Set
                Me.lowestRefurbishedPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNew() As String
            Get
                Return Me.totalNewField
            End Get
            Set
                Me.totalNewField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalUsed() As String
            Get
                Return Me.totalUsedField
            End Get
            Set
                Me.totalUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalCollectible() As String
            Get
                Return Me.totalCollectibleField
            End Get
            Set
                Me.totalCollectibleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRefurbished() As String
            Get
                Return Me.totalRefurbishedField
            End Get
            Set
                Me.totalRefurbishedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Offers
        
        ''' <summary>
        ''' TotalOffers and TotalOfferPages are nonNegativeInteger strings. Nothing here ties
        ''' TotalOffers to the length of the Offer array, so the two can differ, and callers should
        ''' not derive one from the other.
        ''' </summary>
        Private totalOffersField As String
        
        Private totalOfferPagesField As String
        
        ''' <summary>
        ''' Offers appear as repeated Offer elements directly under this element; if no Offer
        ''' element is present, the array is not filled, so guard for Nothing before taking Length.
        ''' </summary>
        Private offerField() As Offer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOffers() As String
            Get
                Return Me.totalOffersField
            End Get
            Set
                Me.totalOffersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOfferPages() As String
            Get
                Return Me.totalOfferPagesField
            End Get
            Set
                Me.totalOfferPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Offer")>  _
        Public Property Offer() As Offer()
            Get
                Return Me.offerField
            End Get
            Set
                Me.offerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Offer
        
        ''' <summary>
        ''' An offer links merchant, seller, attributes, listings, loyalty points and promotions,
        ''' each Nothing when absent. Merchant and Seller are independent members, so code reading
        ''' offers must handle either, both or neither being set.
        ''' </summary>
        Private merchantField As Merchant
        
        Private sellerField As Seller
        
        Private offerAttributesField As OfferAttributes
        
        ''' <summary>
        ''' OfferListing is a flat repeated element like Offer above, so several OfferListing
        ''' elements can follow one another inside a single Offer.
        ''' </summary>
        Private offerListingField() As OfferListing
        
        Private loyaltyPointsField As LoyaltyPoints
        
        ''' <summary>
        ''' Unlike OfferListing, promotions sit inside a Promotions wrapper element with one
        ''' Promotion child per entry, as XmlArrayItemAttribute sets. IsNullable:=false means a
        ''' Nothing entry in the array is written as no element, not as an xsi:nil placeholder.
        ''' </summary>
        Private promotionsField() As Promotion
        
        '''<remarks/>
        Public Property Merchant() As Merchant
            Get
                Return Me.merchantField
            End Get
            Set
                Me.merchantField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferAttributes() As OfferAttributes
            Get
                Return Me.offerAttributesField
            End Get
            Set
                Me.offerAttributesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OfferListing")>  _
        Public Property OfferListing() As OfferListing()
            Get
                Return Me.offerListingField
            End Get
            Set
                Me.offerListingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LoyaltyPoints() As LoyaltyPoints
            Get
                Return Me.loyaltyPointsField
            End Get
            Set
                Me.loyaltyPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Promotion", IsNullable:=false)>  _
        Public Property Promotions() As Promotion()
            Get
                ' The wrapper element name comes from this property's name and the child name from
                ' the attribute, so renaming either the property or the attribute argument changes
                ' what XML is matched.
                Return Me.promotionsField
            End Get
            Set
                Me.promotionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Merchant
        
        ''' <summary>
        ''' Merchant identifiers, name and page address are plain strings kept as received, with no
        ''' trimming or format check.
        ''' </summary>
        Private merchantIdField As String
        
        Private nameField As String
        
        Private glancePageField As String
        
        ''' <summary>
        ''' Location uses MerchantLocation from this namespace, with only country and state codes,
        ''' whereas Seller uses a different location type imported by alias.
        ''' </summary>
        Private locationField As MerchantLocation
        
        ''' <summary>
        ''' AverageFeedbackRating is a Decimal, a value type that defaults to 0. Without the
        ''' Specified flag, a missing rating would look the same as a real rating of 0, so read
        ''' AverageFeedbackRatingSpecified first.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        ''' <summary>
        ''' When building a Merchant for output, this flag must be set to True along with the
        ''' rating, or the rating element is left out however large the value is.
        ''' </summary>
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Feedback totals are nonNegativeInteger strings, parsed by callers as needed; for
        ''' example, a TotalFeedback of "1200" gives 1200 after Integer.Parse.
        ''' </summary>
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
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
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As MerchantLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AverageFeedbackRating() As Decimal
            Get
                ' No rounding or range check is applied, so the Decimal holds whatever precision
                ' the response text carried.
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageFeedbackRatingSpecified() As Boolean
            Get
                Return Me.averageFeedbackRatingFieldSpecified
            End Get
            Set
                Me.averageFeedbackRatingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedback() As String
            Get
                Return Me.totalFeedbackField
            End Get
            Set
                Me.totalFeedbackField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedbackPages() As String
            Get
                Return Me.totalFeedbackPagesField
            End Get
            Set
                Me.totalFeedbackPagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class MerchantLocation
        
        ''' <summary>
        ''' Country and state codes are stored as received strings. Either one is Nothing when its
        ''' element is absent, and no code list or case rule is enforced here.
        ''' </summary>
        Private countryCodeField As String
        
        Private stateCodeField As String
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateCode() As String
            Get
                Return Me.stateCodeField
            End Get
            Set
                Me.stateCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Seller
        
        ''' <summary>
        ''' Seller carries the same rating, Specified flag and feedback totals as Merchant, plus
        ''' naming, description and feedback detail members. The two classes share no base type, so
        ''' code handling both must read each class's own properties.
        ''' </summary>
        Private sellerIdField As String
        
        Private sellerNameField As String
        
        Private sellerLegalNameField As String
        
        Private nicknameField As String
        
        Private glancePageField As String
        
        Private aboutField As String
        
        Private moreAboutField As String
        
        ''' <summary>
        ''' SellerLocation resolves through the alias imported at the top of the file rather than to
        ''' MerchantLocation here, so the two location shapes are separate types and need not have
        ''' the same members.
        ''' </summary>
        Private locationField As SellerLocation
        
        ''' <summary>
        ''' As with Merchant, the Decimal rating defaults to 0, and only the paired Specified flag
        ''' tells a real 0 from a missing rating.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
        ''' <summary>
        ''' Feedback summary entries sit in a SellerFeedbackSummary wrapper with FeedbackDateRange
        ''' children, and individual feedback sits in a SellerFeedback wrapper with Feedback
        ''' children. The child element names come from the XmlArrayItemAttribute arguments rather
        ''' than the class names, so renaming a class does not change the XML.
        ''' </summary>
        Private sellerFeedbackSummaryField() As SellerFeedbackDateRange
        
        Private sellerFeedbackField() As SellerFeedbackFeedback
        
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
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerLegalName() As String
            Get
                Return Me.sellerLegalNameField
            End Get
            Set
                Me.sellerLegalNameField = value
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
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
        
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
        Public Property MoreAbout() As String
            Get
                Return Me.moreAboutField
            End Get
            Set
                Me.moreAboutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As SellerLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AverageFeedbackRating() As Decimal
            Get
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageFeedbackRatingSpecified() As Boolean
            Get
                Return Me.averageFeedbackRatingFieldSpecified
            End Get
            Set
                Me.averageFeedbackRatingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedback() As String
            Get
                Return Me.totalFeedbackField
            End Get
            Set
                Me.totalFeedbackField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedbackPages() As String
            Get
                Return Me.totalFeedbackPagesField
            End Get
            Set
                Me.totalFeedbackPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackDateRange", IsNullable:=false)>  _
        Public Property SellerFeedbackSummary() As SellerFeedbackDateRange()
            Get
                ' A Nothing array writes no SellerFeedbackSummary element. Null entries inside the
                ' array are skipped on output because IsNullable is False.
                Return Me.sellerFeedbackSummaryField
            End Get
            Set
                Me.sellerFeedbackSummaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Feedback", IsNullable:=false)>  _
        Public Property SellerFeedback() As SellerFeedbackFeedback()
            Get
                Return Me.sellerFeedbackField
            End Get
            Set
                Me.sellerFeedbackField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class SellerFeedbackDateRange
        
        ''' <summary>
        ''' Each date range holds repeated SellerFeedbackRating elements directly inside it, with no
        ''' wrapper, so one range can carry several rating entries.
        ''' </summary>
        Private sellerFeedbackRatingField() As SellerFeedbackDateRangeSellerFeedbackRating
        
        ''' <summary>
        ''' Period is read from an XML attribute on the range element itself, not from a child
        ''' element, per XmlAttributeAttribute on its property; it stays an unparsed string.
        ''' </summary>
        Private periodField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SellerFeedbackRating")>  _
        Public Property SellerFeedbackRating() As SellerFeedbackDateRangeSellerFeedbackRating()
            Get
                Return Me.sellerFeedbackRatingField
            End Get
            Set
                Me.sellerFeedbackRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Period() As String
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class SellerFeedbackDateRangeSellerFeedbackRating
        
        ''' <summary>
        ''' Count and Percentage are nonNegativeInteger strings, so a percentage such as "97" must
        ''' be parsed before arithmetic. Nothing here checks that it stays at or below 100 or that
        ''' the percentages across one range add up.
        ''' </summary>
        Private countField As String
        
        Private percentageField As String
        
        ''' <summary>
        ''' Type comes from an attribute on each SellerFeedbackRating element and is the only member
        ''' that tells rating entries within one range apart; Nothing when the attribute is absent.
        ''' </summary>
        Private typeField As String
        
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Percentage() As String
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class SellerFeedbackFeedback
        
        ''' <summary>
        ''' Rating is a nonNegativeInteger string like the counts above and must be parsed by
        ''' callers; Comment and RatedBy are free text kept as received.
        ''' </summary>
        Private ratingField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' The date is kept as raw text, not a DateTime, so no parsing or time-zone handling
        ''' happens during deserialization.
        ''' </summary>
        Private dateField As String
        
        Private ratedByField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Rating() As String
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Date]() As String
            Get
                ' Date is bracketed because it is a Visual Basic keyword. The XML element name
                ' stays Date, and callers must convert the text themselves, handling values that
                ' fail to parse.
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedBy() As String
            Get
                Return Me.ratedByField
            End Get
            Set
                Me.ratedByField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class OfferAttributes
        
        ''' <summary>
        ''' Condition, SubCondition and ConditionNote are plain strings with no fixed value list
        ''' enforced here, so comparisons against expected condition names must allow for unknown
        ''' text.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        Private conditionNoteField As String
        
        ''' <summary>
        ''' WillShipExpedited and WillShipInternational are Booleans that default to False, so each
        ''' has its own Specified flag. A False value with the flag unset means the response said
        ''' nothing, not that such shipping is refused.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        ''' <summary>
        ''' When writing, set this flag to True along with WillShipExpedited; otherwise the element
        ''' is omitted even if the value is True.
        ''' </summary>
        Private willShipExpeditedFieldSpecified As Boolean
        
        Private willShipInternationalField As Boolean
        
        ''' <summary>
        ''' This flag works independently of the expedited flag above, so either shipping option can
        ''' be reported while the other is absent.
        ''' </summary>
        Private willShipInternationalFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConditionNote() As String
            Get
                Return Me.conditionNoteField
            End Get
            Set
                Me.conditionNoteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WillShipExpedited() As Boolean
            Get
                Return Me.willShipExpeditedField
            End Get
            Set
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipExpeditedSpecified() As Boolean
            Get
                ' The serializer sets this to True only when a WillShipExpedited element was read,
                ' so it stays False on a freshly constructed instance until code sets it.
                Return Me.willShipExpeditedFieldSpecified
            End Get
            Set
                Me.willShipExpeditedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipInternationalSpecified() As Boolean
            Get
                Return Me.willShipInternationalFieldSpecified
            End Get
            Set
                Me.willShipInternationalFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
