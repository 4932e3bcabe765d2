' Holds the in-memory form of one commerce web service response's XML elements: item and package
' dimensions, related items, collections, offer summaries, and a tree of offers that runs from
' Offers down through Offer, Merchant, Seller, seller feedback, offer attributes and listings.
' Each class is a sealed set of private fields behind pass-through properties. XmlSerializer fills
' these properties when it reads a response and walks them when it writes one, and none of the
' classes hold logic or validation of their own. Parents reach their children only through
' properties, so a caller gets to a listing with a path such as Offers.Offer(i).OfferListing(j).
' Optional value-typed members come with an XmlIgnore'd Specified flag that must be kept in step
' with them, and schema integers are held as text for callers to parse.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports SellerLocation = XXHighEnd.Amazon90.SellerLocation

Namespace Amazon01
    
    ''' <summary>
    ''' The type is bound to an inline, unnamed element type in the service namespace, so
    ''' XmlSerializer matches its child elements only in that namespace. Elements in any other
    ''' namespace are skipped, and their properties keep their defaults. DebuggerStepThrough makes
    ''' the debugger step over these accessors. Serializable lets the same fields, Specified flags
    ''' included, go through runtime serialization as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesItemDimensions
        Inherits Object
        
        ''' <summary>
        ''' Each dimension is a DecimalWithUnits reference that starts as Nothing, so a response
        ''' without a Weight element, for example, leaves Weight as Nothing; check for Nothing
        ''' before reading one.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' The accessors store and return the reference unchanged, with no copy and no check, so
        ''' editing the returned object changes what this instance will write.
        ''' </summary>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
    End Class
    
    ''' <summary>
    ''' Has the same four members as MerchantItemAttributesItemDimensions but is a separate type, so
    ''' an instance of one cannot stand in for the other. To move values across, copy Height,
    ''' Length, Weight and Width one at a time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesPackageDimensions
        Inherits Object
        
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' The element order on write can follow the order in which these properties are declared,
        ''' so reordering them can change the output sequence.
        ''' </summary>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
    End Class
    
    ''' <summary>
    ''' Carries paging counters as text together with the RelatedItem entries that the response
    ''' holds. Every member is optional, and nothing cross-checks them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class RelatedItems
        Inherits Object
        
        ''' <summary>
        ''' XmlSerializer pairs a member X with a Boolean member XSpecified. On read, the flag
        ''' becomes True only if a Relationship element was present. On write, Relationship is
        ''' written only while the flag is True.
        ''' </summary>
        Private relationshipField As RelatedItemsRelationship
        
        Private relationshipFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string with no companion flag: Nothing means the element was absent, and an
        ''' empty string means it was present but empty.
        ''' </summary>
        Private relationshipTypeField As String
        
        Private relatedItemCountField As String
        
        Private relatedItemPageCountField As String
        
        Private relatedItemPageField As String
        
        ''' <summary>
        ''' The getter returns this same array instance, not a copy, so replacing an element of the
        ''' array that a caller holds also changes this object.
        ''' </summary>
        Private relatedItemField() As RelatedItem
        
        Public Property Relationship() As RelatedItemsRelationship
            Get
                Return Me.relationshipField
            End Get
            Set
                Me.relationshipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Example: after reading a response that
        ''' has no Relationship element, RelationshipSpecified is False and Relationship holds its
        ''' type's default, which must not be taken as a value sent by the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RelationshipSpecified() As Boolean
            Get
                Return Me.relationshipFieldSpecified
            End Get
            Set
                Me.relationshipFieldSpecified = value
            End Set
        End Property
        
        Public Property RelationshipType() As String
            Get
                Return Me.relationshipTypeField
            End Get
            Set
                Me.relationshipTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger has no upper bound in XML Schema, so the digits are kept as text
        ''' rather than as an Integer. Parse with Long or Decimal if values may exceed Int32; for
        ''' example, "250" parses to 250. Expect Nothing when the element is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemCount() As String
            Get
                Return Me.relatedItemCountField
            End Get
            Set
                Me.relatedItemCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also kept as text. Nothing here compares the page counters, so a RelatedItemPage of "3"
        ''' with a RelatedItemPageCount of "2" is stored and written back exactly as read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemPageCount() As String
            Get
                Return Me.relatedItemPageCountField
            End Get
            Set
                Me.relatedItemPageCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array maps each entry to a repeated RelatedItem element placed directly
        ''' inside RelatedItems, with no wrapping element. Two such elements read as a two-entry
        ''' array. When none are present, expect Nothing rather than an empty array, so test before
        ''' a For Each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelatedItem")>  _
        Public Property RelatedItem() As RelatedItem()
            Get
                Return Me.relatedItemField
            End Get
            Set
                Me.relatedItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps exactly one Item, so that each repeated RelatedItem element can hold a nested Item;
    ''' the class adds no data of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class RelatedItem
        Inherits Object
        
        Private itemField As Item
        
        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups a summary, an optional parent reference and the member entries of one collection. All
    ''' three are independent, and any of them may be Nothing after a read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollection
        Inherits Object
        
        Private collectionSummaryField As CollectionsCollectionCollectionSummary
        
        Private collectionParentField As CollectionsCollectionCollectionParent
        
        ''' <summary>
        ''' Collection entries keep document order, so index 0 is the first CollectionItem element
        ''' that was read.
        ''' </summary>
        Private collectionItemField() As CollectionsCollectionCollectionItem
        
        Public Property CollectionSummary() As CollectionsCollectionCollectionSummary
            Get
                Return Me.collectionSummaryField
            End Get
            Set
                Me.collectionSummaryField = value
            End Set
        End Property
        
        Public Property CollectionParent() As CollectionsCollectionCollectionParent
            Get
                Return Me.collectionParentField
            End Get
            Set
                Me.collectionParentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened in the same way as RelatedItem: each CollectionItem element sits directly
        ''' under the collection element, with no wrapper.
        ''' </summary>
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
    
    ''' <summary>
    ''' Holds four price extremes, each a Price reference that may be absent on its own. Nothing
    ''' here compares them, so a LowestListPrice above HighestListPrice is stored as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionSummary
        Inherits Object
        
        Private lowestListPriceField As Price
        
        Private highestListPriceField As Price
        
        Private lowestSalePriceField As Price
        
        Private highestSalePriceField As Price
        
        Public Property LowestListPrice() As Price
            Get
                Return Me.lowestListPriceField
            End Get
            Set
                Me.lowestListPriceField = value
            End Set
        End Property
        
        Public Property HighestListPrice() As Price
            Get
                Return Me.highestListPriceField
            End Get
            Set
                Me.highestListPriceField = value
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
    End Class
    
    ''' <summary>
    ''' Holds the same ASIN and Title pair as CollectionsCollectionCollectionItem but is a distinct
    ''' class. Code that handles both needs separate overloads or has to copy the two strings out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionParent
        Inherits Object
        
        ''' <summary>
        ''' Read as a plain string with no format check; Nothing when the element is missing.
        ''' </summary>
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
    ''' One entry of the CollectionItem array on CollectionsCollection, holding the same two strings
    ''' as the parent type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionItem
        Inherits Object
        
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
    ''' Holds one lowest price and one count for each condition group: new, used, collectible and
    ''' refurbished. Nothing ties a price to its count. TotalUsed may be "0" while LowestUsedPrice
    ''' is Nothing, or the reverse, so test each one separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferSummary
        Inherits Object
        
        ''' <summary>
        ''' A Price reference that is Nothing when the group has no lowest-price element.
        ''' </summary>
        Private lowestNewPriceField As Price
        
        Private lowestUsedPriceField As Price
        
        Private lowestCollectiblePriceField As Price
        
        Private lowestRefurbishedPriceField As Price
        
        Private totalNewField As String
        
        Private totalUsedField As String
        
        Private totalCollectibleField As String
        
        Private totalRefurbishedField As String
        
        Public Property LowestNewPrice() As Price
            Get
                Return Me.lowestNewPriceField
            End Get
            Set
                Me.lowestNewPriceField = value
            End Set
        End Property
        
        Public Property LowestUsedPrice() As Price
            Get
                Return Me.lowestUsedPriceField
            End Get
            Set
                Me.lowestUsedPriceField = value
            End Set
        End Property
        
        Public Property LowestCollectiblePrice() As Price
            Get
                Return Me.lowestCollectiblePriceField
            End Get
            Set
                Me.lowestCollectiblePriceField = value
            End Set
        End Property
        
        Public Property LowestRefurbishedPrice() As Price
            Get
                Return Me.lowestRefurbishedPriceField
            End Get
            Set
                Me.lowestRefurbishedPriceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the counts in Offers and Merchant, these totals have no DataType, so they are
        ''' plain xs:string text that may hold any characters. Parse them with TryParse rather than
        ''' Parse.
        ''' </summary>
        Public Property TotalNew() As String
            Get
                Return Me.totalNewField
            End Get
            Set
                Me.totalNewField = value
            End Set
        End Property
        
        Public Property TotalUsed() As String
            Get
                Return Me.totalUsedField
            End Get
            Set
                Me.totalUsedField = value
            End Set
        End Property
        
        Public Property TotalCollectible() As String
            Get
                Return Me.totalCollectibleField
            End Get
            Set
                Me.totalCollectibleField = value
            End Set
        End Property
        
        Public Property TotalRefurbished() As String
            Get
                Return Me.totalRefurbishedField
            End Get
            Set
                Me.totalRefurbishedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the offer counters as text and the Offer entries that appear in this response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Offers
        Inherits Object
        
        ''' <summary>
        ''' Stored as read and not derived from Offer.Length, so TotalOffers "25" alongside a
        ''' 10-entry Offer array is kept exactly like that.
        ''' </summary>
        Private totalOffersField As String
        
        Private totalOfferPagesField As String
        
        Private offerField() As Offer
        
        ''' <summary>
        ''' nonNegativeInteger text; Nothing when it is absent, never a default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOffers() As String
            Get
                Return Me.totalOffersField
            End Get
            Set
                Me.totalOffersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOfferPages() As String
            Get
                Return Me.totalOfferPagesField
            End Get
            Set
                Me.totalOfferPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened array: each Offer element is a direct child of Offers, and when there are
        ''' none, expect Nothing.
        ''' </summary>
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
    
    ''' <summary>
    ''' Ties together one offer's merchant and seller details, condition attributes, listings,
    ''' loyalty points and promotions. Each is an independent reference that this class does not
    ''' require.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Offer
        Inherits Object
        
        Private merchantField As Merchant
        
        Private sellerField As Seller
        
        Private offerAttributesField As OfferAttributes
        
        ''' <summary>
        ''' A single offer can hold several listings; they keep the order of the OfferListing
        ''' elements in the XML.
        ''' </summary>
        Private offerListingField() As OfferListing
        
        Private loyaltyPointsField As LoyaltyPoints
        
        Private promotionsField() As Promotion
        
        Public Property Merchant() As Merchant
            Get
                Return Me.merchantField
            End Get
            Set
                Me.merchantField = value
            End Set
        End Property
        
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
        
        Public Property OfferAttributes() As OfferAttributes
            Get
                Return Me.offerAttributesField
            End Get
            Set
                Me.offerAttributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: the OfferListing elements sit directly under Offer, next to Merchant, Seller
        ''' and the other children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OfferListing")>  _
        Public Property OfferListing() As OfferListing()
            Get
                Return Me.offerListingField
            End Get
            Set
                Me.offerListingField = value
            End Set
        End Property
        
        Public Property LoyaltyPoints() As LoyaltyPoints
            Get
                Return Me.loyaltyPointsField
            End Get
            Set
                Me.loyaltyPointsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem, unlike the XmlElement arrays in this file, expects a wrapping Promotions
        ''' element that contains Promotion children. A wrapper with two Promotion children reads as
        ''' a two-entry array. IsNullable False means a Nothing entry is not written as an xsi:nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Promotion", IsNullable:=false)>  _
        Public Property Promotions() As Promotion()
            Get
                Return Me.promotionsField
            End Get
            Set
                Me.promotionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the merchant details for an offer: identifiers and text as strings, plus a feedback
    ''' average and feedback counters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Merchant
        Inherits Object
        
        Private merchantIdField As String
        
        Private nameField As String
        
        Private glancePageField As String
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so a missing element leaves 0. Only
        ''' AverageFeedbackRatingSpecified tells a real 0 apart from an absent rating.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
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
        
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads and writes Decimal text in invariant format, so "4.6" parses the
        ''' same under any machine locale. To write a rating, set both members:
        ''' AverageFeedbackRating = 4.5D alone is dropped on write while the flag stays False.
        ''' </summary>
        Public Property AverageFeedbackRating() As Decimal
            Get
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer only when the rating element was read; XmlIgnore keeps the
        ''' flag out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageFeedbackRatingSpecified() As Boolean
            Get
                Return Me.averageFeedbackRatingFieldSpecified
            End Get
            Set
                Me.averageFeedbackRatingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Counter text of unbounded size; parse it before doing arithmetic with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedback() As String
            Get
                Return Me.totalFeedbackField
            End Get
            Set
                Me.totalFeedbackField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' Holds the seller details for an offer. It has more fields than Merchant, including a
    ''' location and two feedback arrays with different XML shapes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Seller
        Inherits Object
        
        Private sellerIdField As String
        
        Private sellerNameField As String
        
        Private sellerLegalNameField As String
        
        Private nicknameField As String
        
        Private glancePageField As String
        
        Private aboutField As String
        
        Private moreAboutField As String
        
        ''' <summary>
        ''' The Imports alias at the top of the file points SellerLocation at
        ''' XXHighEnd.Amazon90.SellerLocation, so changing that alias changes the type held here.
        ''' </summary>
        Private locationField As SellerLocation
        
        ''' <summary>
        ''' Works like Merchant's rating: 0 after a read with no rating element, so check
        ''' AverageFeedbackRatingSpecified before using it.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
        ''' <summary>
        ''' The summary and the individual feedback are kept as separate arrays, and nothing here
        ''' derives one from the other.
        ''' </summary>
        Private sellerFeedbackSummaryField() As SellerFeedbackDateRange
        
        Private sellerFeedbackField() As SellerFeedbackFeedback
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        Public Property SellerLegalName() As String
            Get
                Return Me.sellerLegalNameField
            End Get
            Set
                Me.sellerLegalNameField = value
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
        
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
        
        Public Property About() As String
            Get
                Return Me.aboutField
            End Get
            Set
                Me.aboutField = value
            End Set
        End Property
        
        Public Property MoreAbout() As String
            Get
                Return Me.moreAboutField
            End Get
            Set
                Me.moreAboutField = value
            End Set
        End Property
        
        Public Property Location() As SellerLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property AverageFeedbackRating() As Decimal
            Get
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageFeedbackRatingSpecified() As Boolean
            Get
                Return Me.averageFeedbackRatingFieldSpecified
            End Get
            Set
                Me.averageFeedbackRatingFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedback() As String
            Get
                Return Me.totalFeedbackField
            End Get
            Set
                Me.totalFeedbackField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedbackPages() As String
            Get
                Return Me.totalFeedbackPagesField
            End Get
            Set
                Me.totalFeedbackPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array: a SellerFeedbackSummary element that contains FeedbackDateRange children.
        ''' The child element name differs from the class name SellerFeedbackDateRange, so only this
        ''' attribute argument makes the children match.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackDateRange", IsNullable:=false)>  _
        Public Property SellerFeedbackSummary() As SellerFeedbackDateRange()
            Get
                Return Me.sellerFeedbackSummaryField
            End Get
            Set
                Me.sellerFeedbackSummaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also wrapped: a SellerFeedback element that contains Feedback children. A Nothing entry
        ''' is not written as nil.
        ''' </summary>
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
    
    ''' <summary>
    ''' Holds one feedback period: its name as an XML attribute, and the flattened
    ''' SellerFeedbackRating children for that period.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackDateRange
        Inherits Object
        
        Private sellerFeedbackRatingField() As SellerFeedbackDateRangeSellerFeedbackRating
        
        Private periodField As String
        
        ''' <summary>
        ''' Flattened: each SellerFeedbackRating element sits directly under FeedbackDateRange, in
        ''' document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerFeedbackRating")>  _
        Public Property SellerFeedbackRating() As SellerFeedbackDateRangeSellerFeedbackRating()
            Get
                Return Me.sellerFeedbackRatingField
            End Get
            Set
                Me.sellerFeedbackRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Period is read from an XML attribute on the FeedbackDateRange element, not from a child
        ''' element, and any text is accepted.
        ''' </summary>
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
    
    ''' <summary>
    ''' Holds one rating bucket within a period: its Count and Percentage as integer text, and its
    ''' Type as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackDateRangeSellerFeedbackRating
        Inherits Object
        
        Private countField As String
        
        Private percentageField As String
        
        Private typeField As String
        
        ''' <summary>
        ''' nonNegativeInteger text; parse it before adding counts across buckets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whole-number text such as "97", never a fraction under this schema type. Nothing here
        ''' checks it against Count or caps it at 100.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Percentage() As String
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type is read from an XML attribute on the SellerFeedbackRating element.
        ''' </summary>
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
    
    ''' <summary>
    ''' Holds a single feedback entry, all of it as text, including the numeric rating and the date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackFeedback
        Inherits Object
        
        Private ratingField As String
        
        Private commentField As String
        
        Private dateField As String
        
        Private ratedByField As String
        
        ''' <summary>
        ''' Rating is nonNegativeInteger text, so "5" must be parsed before it is compared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Rating() As String
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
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
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Date, and the XML element name stays Date.
        ''' The value is unparsed text, so callers choose how to read it.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property RatedBy() As String
            Get
                Return Me.ratedByField
            End Get
            Set
                Me.ratedByField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the condition strings and two shipping Booleans, each Boolean with its own Specified
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferAttributes
        Inherits Object
        
        Private conditionField As String
        
        Private subConditionField As String
        
        Private conditionNoteField As String
        
        ''' <summary>
        ''' False is also the default, so on a read WillShipExpedited False with
        ''' WillShipExpeditedSpecified False means the element was missing, not that False was sent.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        Private willShipExpeditedFieldSpecified As Boolean
        
        Private willShipInternationalField As Boolean
        
        Private willShipInternationalFieldSpecified As Boolean
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        Public Property ConditionNote() As String
            Get
                Return Me.conditionNoteField
            End Get
            Set
                Me.conditionNoteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To write this value, also set WillShipExpeditedSpecified to True; otherwise the element
        ''' is left out even when the value is True.
        ''' </summary>
        Public Property WillShipExpedited() As Boolean
            Get
                Return Me.willShipExpeditedField
            End Get
            Set
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; the serializer sets it only while reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipExpeditedSpecified() As Boolean
            Get
                Return Me.willShipExpeditedFieldSpecified
            End Get
            Set
                Me.willShipExpeditedFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same flag pairing as WillShipExpedited: check WillShipInternationalSpecified
        ''' before trusting a False.
        ''' </summary>
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' Holds one listing's identifiers, prices, availability, quantity, store details, eligibility
    ''' flags and shipping charges. Every member is independent and optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferListing
        Inherits Object
        
        Private offerListingIdField As String
        
        Private exchangeIdField As String
        
        ''' <summary>
        ''' Price, SalePrice and AmountSaved are separate references, and nothing computes one from
        ''' another. Price 20.00 and SalePrice 15.00 do not fill in AmountSaved 5.00 or
        ''' PercentageSaved "25".
        ''' </summary>
        Private priceField As Price
        
        Private salePriceField As Price
        
        Private amountSavedField As Price
        
        ''' <summary>
        ''' Whole-number text, so a 12.5 percent saving cannot appear here as read.
        ''' </summary>
        Private percentageSavedField As String
        
        Private availabilityField As String
        
        Private availabilityAttributesField As OfferListingAvailabilityAttributes
        
        ''' <summary>
        ''' Held as text because its schema type is integer, which has no fixed size.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' An Address reference that is Nothing when the listing has no such element.
        ''' </summary>
        Private iSPUStoreAddressField As Address
        
        Private iSPUStoreHoursField As String
        
        ''' <summary>
        ''' Read the same way as the other flagged Booleans: False together with a False Specified
        ''' flag means the element was absent.
        ''' </summary>
        Private isEligibleForSuperSaverShippingField As Boolean
        
        Private isEligibleForSuperSaverShippingFieldSpecified As Boolean
        
        Private isEligibleForPrimeField As Boolean
        
        Private isEligibleForPrimeFieldSpecified As Boolean
        
        Private salesRestrictionField As String
        
        Private shippingChargeField() As OfferListingShippingCharge
        
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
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
        
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property SalePrice() As Price
            Get
                Return Me.salePriceField
            End Get
            Set
                Me.salePriceField = value
            End Set
        End Property
        
        Public Property AmountSaved() As Price
            Get
                Return Me.amountSavedField
            End Get
            Set
                Me.amountSavedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger text; Nothing when it is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PercentageSaved() As String
            Get
                Return Me.percentageSavedField
            End Get
            Set
                Me.percentageSavedField = value
            End Set
        End Property
        
        Public Property Availability() As String
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property
        
        Public Property AvailabilityAttributes() As OfferListingAvailabilityAttributes
            Get
                Return Me.availabilityAttributesField
            End Get
            Set
                Me.availabilityAttributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed integer rather than nonNegativeInteger, so a leading minus sign such as "-1" is
        ''' valid text here; parse allowing negative values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property ISPUStoreAddress() As Address
            Get
                Return Me.iSPUStoreAddressField
            End Get
            Set
                Me.iSPUStoreAddressField = value
            End Set
        End Property
        
        Public Property ISPUStoreHours() As String
            Get
                Return Me.iSPUStoreHoursField
            End Get
            Set
                Me.iSPUStoreHoursField = value
            End Set
        End Property
        
        Public Property IsEligibleForSuperSaverShipping() As Boolean
            Get
                Return Me.isEligibleForSuperSaverShippingField
            End Get
            Set
                Me.isEligibleForSuperSaverShippingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd flag that the serializer sets only when the eligibility element was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEligibleForSuperSaverShippingSpecified() As Boolean
            Get
                Return Me.isEligibleForSuperSaverShippingFieldSpecified
            End Get
            Set
                Me.isEligibleForSuperSaverShippingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same flag pairing: set IsEligibleForPrimeSpecified to True as well, or this
        ''' value is not written.
        ''' </summary>
        Public Property IsEligibleForPrime() As Boolean
            Get
                Return Me.isEligibleForPrimeField
            End Get
            Set
                Me.isEligibleForPrimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEligibleForPrimeSpecified() As Boolean
            Get
                Return Me.isEligibleForPrimeFieldSpecified
            End Get
            Set
                Me.isEligibleForPrimeFieldSpecified = value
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
        
        ''' <summary>
        ''' Flattened: each ShippingCharge element is a direct child of OfferListing. Expect Nothing
        ''' when there are none, and expect several entries when the listing has more than one
        ''' charge.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShippingCharge")>  _
        Public Property ShippingCharge() As OfferListingShippingCharge()
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
    End Class
    
End Namespace
