' Defines the data classes that XmlSerializer fills from, and writes back to, the
' AWSECommerceService XML for merchant item attributes, related items, collections, offer
' summaries, offers, merchants, sellers, seller feedback, offer attributes and offer listings.
' Each class is a sealed set of private fields exposed through plain get/set properties, and the
' serialization attributes say whether a member is a child element, an XML attribute, text
' content, a flat repeated list or a wrapped list. Nothing here validates, converts or computes:
' whatever text the document carries is stored as-is. Nesting builds the object graph: Offers
' holds Offer, which holds Merchant, Seller, OfferAttributes and OfferListing, and Seller holds
' its location and feedback classes. Value-typed members come paired with a Boolean XxxSpecified
' flag that records whether the element was present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.Amazon02

Namespace Amazon90
    
    ''' <summary>
    ''' Maps one creator element whose Role is an XML attribute and whose text content is the
    ''' creator itself; for example an element with Role="Author" and text "Example Writer" reads
    ''' back as Role = "Author" and Value = "Example Writer". AnonymousType:=true means the schema
    ''' defines this type inline inside its parent element, and the Namespace argument means only
    ''' elements in the service namespace bind to it. Serializable allows runtime serialization of
    ''' the private fields, DebuggerStepThrough makes the debugger skip these accessors, and
    ''' DesignerCategory("code") keeps designers from opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesCreator
        
        ''' <summary>
        ''' Backing store for Role; stays Nothing when the attribute is absent, and the serializer
        ''' writes no Role attribute while it is Nothing.
        ''' </summary>
        Private roleField As String
        
        ''' <summary>
        ''' Holds the element's character data; if it is Nothing on output the element is written
        ''' with no text, only any attributes.
        ''' </summary>
        Private valueField As String
        
        ''' <summary>
        ''' XmlAttribute turns Role into an attribute on the creator element instead of a child
        ''' element, which is why it must stay a simple type such as String.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Role() As String
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText binds the element's own text to Value rather than to a child named Value; the
        ''' serializer accepts only one such text member per class, so further text members cannot
        ''' be added here.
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
    ''' Maps an item's physical dimensions as four optional child elements typed DecimalWithUnits.
    ''' No Specified flags are declared for them, so presence is told only by whether each property
    ''' was assigned; for example an item whose XML gives only Weight leaves Height, Length and
    ''' Width at their default, and callers must check each one before reading it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesItemDimensions
        
        ''' <summary>
        ''' Each dimension field is independent of the others; nothing keeps the four consistent or
        ''' requires any of them.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' Members without an XML attribute map to a child element named after the property, so
        ''' renaming Height would change the element name it binds to and silently stop reading
        ''' existing responses.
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
        
        ''' <summary>
        ''' The serializer writes Height, Length, Weight and Width in declaration order, so
        ''' reordering these properties changes the order of the output elements.
        ''' </summary>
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
    ''' Maps one language entry as three plain child string elements. None carries a DataType, so
    ''' the serializer copies the text exactly as sent and does not check names, types or audio
    ''' formats against any list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesLanguage
        
        ''' <summary>
        ''' Nothing when the Name element is absent; an empty Name element gives an empty string
        ''' instead, so callers that care must tell the two apart.
        ''' </summary>
        Private nameField As String
        
        Private typeField As String
        
        Private audioFormatField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type shadows no member of its own here, but code inside the class that needs the
        ''' System.Type type must qualify it, because this property name takes precedence.
        ''' </summary>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property AudioFormat() As String
            Get
                Return Me.audioFormatField
            End Get
            Set
                Me.audioFormatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same four members as MerchantItemAttributesItemDimensions but bound to the package element;
    ''' the two classes are distinct types, so an ItemDimensions instance cannot be assigned to a
    ''' PackageDimensions property even though their members match one for one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesPackageDimensions
        
        ''' <summary>
        ''' As with the item dimensions, each package dimension is independent and optional, with
        ''' presence known only by whether the field was assigned.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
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
        
        ''' <summary>
        ''' Declaration order of these four properties fixes the element order on output, matching
        ''' the item dimension class.
        ''' </summary>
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
    ''' Maps a vendor rebate with a type and a validity window. StartDate and EndDate are held as
    ''' String, not Date, so the serializer accepts any text and does no parsing or range check; a
    ''' caller comparing them must parse both first and handle an absent value or an end that
    ''' precedes the start.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MerchantItemAttributesVendorRebate
        
        Private typeField As String
        
        ''' <summary>
        ''' Kept as raw text from the StartDate element; no format is enforced here.
        ''' </summary>
        Private startDateField As String
        
        Private endDateField As String
        
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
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
        
        ''' <summary>
        ''' Like StartDate, EndDate is not checked against StartDate anywhere in this class.
        ''' </summary>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps one group of related items: the relationship, paging counters and a flat list of
    ''' RelatedItem entries. Relationship is a value type, so it comes with RelationshipSpecified to
    ''' tell a missing element apart from its default value. Counts are text typed
    ''' nonNegativeInteger; for example RelatedItemCount "25", RelatedItemPageCount "3" and
    ''' RelatedItemPage "1" parse to 25 items over 3 pages with page 1 held, and RelatedItem then
    ''' holds only that page's entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class RelatedItems
        
        ''' <summary>
        ''' Holds the default value when no Relationship element was read; that default looks like a
        ''' real value unless relationshipFieldSpecified is checked too.
        ''' </summary>
        Private relationshipField As RelatedItemsRelationship
        
        ''' <summary>
        ''' Set to True by the serializer when a Relationship element is read; on output
        ''' Relationship is written only while this is True, so assigning Relationship without also
        ''' setting RelationshipSpecified produces no element.
        ''' </summary>
        Private relationshipFieldSpecified As Boolean
        
        Private relationshipTypeField As String
        
        Private relatedItemCountField As String
        
        Private relatedItemPageCountField As String
        
        Private relatedItemPageField As String
        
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
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer links it to Relationship
        ''' purely by the name pattern Relationship plus Specified, so renaming either property
        ''' breaks that link.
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
        ''' DataType nonNegativeInteger requires a String member because the XML integer types are
        ''' unbounded; the value stays text, so a very large count cannot overflow here, but
        ''' Integer.Parse at the caller can, and it must also handle Nothing when the element is
        ''' absent.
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
        ''' Number of pages the related items span, as text; a page count of "0" or Nothing leaves
        ''' RelatedItem with no entries to expect.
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
        
        ''' <summary>
        ''' Which page of related items this object holds, as text; pair it with
        ''' RelatedItemPageCount to decide whether more pages exist.
        ''' </summary>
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
        ''' XmlElement with a name on an array makes each RelatedItem a direct, repeated child with
        ''' no wrapper element; with no such children the array may be Nothing or empty, so guard
        ''' both before iterating.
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
    ''' Wraps a single Item so that each related entry is its own element holding one nested Item;
    ''' the wrapper level carries no data of its own but is needed to match the XML nesting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class RelatedItem
        
        Private itemField As Item
        
        ''' <summary>
        ''' Nothing when the related entry has no Item child; callers walking
        ''' RelatedItems.RelatedItem must check each entry's Item before using it.
        ''' </summary>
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
    ''' Maps one collection: an optional price summary, an optional parent reference and a flat list
    ''' of member items. Members hold only an ASIN and a title rather than a full Item, so only
    ''' identifiers and titles are available from this part of the graph.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollection
        
        Private collectionSummaryField As CollectionsCollectionCollectionSummary
        
        Private collectionParentField As CollectionsCollectionCollectionParent
        
        ''' <summary>
        ''' Flat array filled from repeated CollectionItem children; its length is simply the number
        ''' of those children.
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
        ''' XmlElement("CollectionItem") names the repeated child element, so the property name and
        ''' the element name must stay in step with the XML, not with each other.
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
    ''' Four independent Price values bound the collection's list and sale prices; any may be
    ''' Nothing, so a caller computing a spread such as highest list price minus lowest list price
    ''' must check both ends first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionSummary
        
        ''' <summary>
        ''' Price resolves to XXHighEnd.Amazon01.Price through the alias import at the top, not to
        ''' any Price in the imported Amazon02 namespace, so every Price member in this file shares
        ''' that one type.
        ''' </summary>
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
    ''' Identifies the collection's parent by ASIN and Title; it is a separate class from
    ''' CollectionsCollectionCollectionItem although both hold the same two strings, because each
    ''' inline schema type maps to its own class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionParent
        
        ''' <summary>
        ''' ASIN is plain text here; no length or character check is applied.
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
    ''' One member of a collection, identified by ASIN and Title only; instances are not
    ''' interchangeable with CollectionsCollectionCollectionParent despite matching members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CollectionsCollectionCollectionItem
        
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
    ''' Summarises offers by condition with four lowest prices and four counts for new, used,
    ''' collectible and refurbished. Unlike the counts in Offers or RelatedItems, the Total members
    ''' carry no DataType, so the serializer keeps any text unchanged; a value such as "12" must be
    ''' parsed by the caller, and an absent element leaves Nothing rather than zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferSummary
        
        ''' <summary>
        ''' The Lowest prices line up by condition with the Total counts, LowestNewPrice with
        ''' TotalNew and so on, but nothing in code ties each pair, so one may be set while the
        ''' other is Nothing.
        ''' </summary>
        Private lowestNewPriceField As Price
        
        Private lowestUsedPriceField As Price
        
        Private lowestCollectiblePriceField As Price
        
        Private lowestRefurbishedPriceField As Price
        
        ''' <summary>
        ''' Raw text of the TotalNew element; parsing "12" gives 12 new offers, while Nothing means
        ''' the element was missing, not that there were none.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last of the four counts; like the others it accepts any text because no XML numeric type
        ''' is declared for it.
        ''' </summary>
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
    ''' Maps a paged list of offers: TotalOffers counts every offer, TotalOfferPages gives how many
    ''' pages they span, and Offer holds only the entries on the current page. For example
    ''' TotalOffers "23" with TotalOfferPages "3" still leaves Offer holding one page's worth, so
    ''' the array length need not equal the parsed total.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Offers
        
        Private totalOffersField As String
        
        Private totalOfferPagesField As String
        
        Private offerField() As Offer
        
        ''' <summary>
        ''' Whole-number text by XML type; parse it rather than counting the Offer array, which
        ''' covers one page only.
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
        
        ''' <summary>
        ''' Page count as text; a value of "1" means the Offer array already holds every offer.
        ''' </summary>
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
        ''' Each Offer is a direct repeated child of this element with no wrapper, so the array
        ''' order follows the order in the XML.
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
    ''' Ties one offer together: who sells it through Merchant and Seller, its condition and
    ''' shipping flags in OfferAttributes, one or more priced listings, loyalty points and
    ''' promotions. Merchant and Seller may each be present or absent independently, and nothing
    ''' here keeps them consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Offer
        
        Private merchantField As Merchant
        
        Private sellerField As Seller
        
        Private offerAttributesField As OfferAttributes
        
        ''' <summary>
        ''' One offer can carry several listings, each with its own price, availability and shipping
        ''' charges.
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
        ''' OfferListing elements repeat directly inside the offer element with no wrapper, unlike
        ''' Promotions below.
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
        ''' XmlArrayItem makes Promotions a wrapper element whose children are each named Promotion;
        ''' IsNullable:=false means a Nothing entry in the array is not written as a nil element on
        ''' output.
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
    ''' Identifies the merchant behind an offer and carries its feedback totals.
    ''' AverageFeedbackRating is a Decimal, so it comes with a Specified flag: a merchant averaging
    ''' 4.6 reads as 4.6 with the flag True, while a merchant with no rating element reads as 0 with
    ''' the flag False, which must not be shown as a zero rating.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Merchant
        
        Private merchantIdField As String
        
        Private nameField As String
        
        Private glancePageField As String
        
        ''' <summary>
        ''' Decimal keeps a rating such as 4.6 exact; as a value type it cannot be Nothing, hence
        ''' the companion flag.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        ''' <summary>
        ''' True only when a rating element was read or the caller set it; the serializer writes
        ''' AverageFeedbackRating only while this is True.
        ''' </summary>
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
        
        Public Property AverageFeedbackRating() As Decimal
            Get
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by the serializer as XML but matched by name to AverageFeedbackRating, so both
        ''' names must change together.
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
        ''' Total feedback count as unbounded whole-number text; parse with a type large enough for
        ''' the caller's needs.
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
        
        ''' <summary>
        ''' Number of feedback pages as text; Nothing when the element is absent.
        ''' </summary>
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
    ''' Holds a seller's identity, free-text profile, location and feedback, both as running totals
    ''' and as two nested wrapped arrays: SellerFeedbackSummary groups ratings by period and
    ''' SellerFeedback lists single feedback entries. Its rating and totals mirror Merchant's
    ''' members but live on a separate class, so the two are never kept in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Seller
        
        Private sellerIdField As String
        
        Private sellerNameField As String
        
        Private sellerLegalNameField As String
        
        Private nicknameField As String
        
        Private glancePageField As String
        
        Private aboutField As String
        
        Private moreAboutField As String
        
        ''' <summary>
        ''' Nothing when no Location element was sent; the SellerLocation members themselves are all
        ''' optional.
        ''' </summary>
        Private locationField As SellerLocation
        
        ''' <summary>
        ''' Same Decimal plus Specified pattern as Merchant: a value of 0 counts as a real rating
        ''' only when averageFeedbackRatingFieldSpecified is True.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
        ''' <summary>
        ''' Filled from the FeedbackDateRange children of the SellerFeedbackSummary wrapper, one
        ''' entry per period.
        ''' </summary>
        Private sellerFeedbackSummaryField() As SellerFeedbackDateRange
        
        ''' <summary>
        ''' Filled from the Feedback children of the SellerFeedback wrapper, one entry per feedback
        ''' item.
        ''' </summary>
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
        
        ''' <summary>
        ''' Must be set to True alongside AverageFeedbackRating for the rating to appear when this
        ''' object is serialized.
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
        ''' Whole-number text; no check ties it to the lengths of the feedback arrays below.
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
        
        ''' <summary>
        ''' The property's own name, SellerFeedbackSummary, becomes the wrapper element and each
        ''' child is named FeedbackDateRange, so the class name SellerFeedbackDateRange never
        ''' appears in the XML; Nothing entries are not written as nil.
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
        ''' Wrapper SellerFeedback with children named Feedback; an empty wrapper and a missing
        ''' wrapper may both leave callers with no entries, so check for Nothing before iterating.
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
    ''' Location is given both as a free-text user-defined value and as structured City, State and
    ''' Country; any combination may be present, including none, so display code cannot assume
    ''' either form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerLocation
        
        ''' <summary>
        ''' Free text exactly as the seller entered it; it is not reconciled with City, State or
        ''' Country.
        ''' </summary>
        Private userDefinedLocationField As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private countryField As String
        
        Public Property UserDefinedLocation() As String
            Get
                Return Me.userDefinedLocationField
            End Get
            Set
                Me.userDefinedLocationField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One feedback period: Period is an attribute on the FeedbackDateRange element and the
    ''' SellerFeedbackRating children repeat directly inside it, so a period element with three
    ''' rating children gives a three-element array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackDateRange
        
        Private sellerFeedbackRatingField() As SellerFeedbackDateRangeSellerFeedbackRating
        
        Private periodField As String
        
        ''' <summary>
        ''' Flat repeated children named SellerFeedbackRating; their order follows the XML.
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
        ''' Period is read from an attribute, not a child element; it stays Nothing when the
        ''' attribute is missing.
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
    ''' One rating bucket within a period: Type, an attribute, names the bucket, and Count and
    ''' Percentage are whole numbers held as text. With Count "45" and Percentage "90" a caller can
    ''' say the bucket held 45 ratings, 90 percent of the period; because Percentage is a whole
    ''' number by its XML type, the buckets of one period need not sum to exactly 100.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackDateRangeSellerFeedbackRating
        
        Private countField As String
        
        Private percentageField As String
        
        Private typeField As String
        
        ''' <summary>
        ''' Unbounded whole-number text; parse before doing arithmetic with it.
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
        ''' A whole-number percentage as text, so values such as "90" appear but fractions cannot.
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
        ''' XmlAttribute puts Type on the SellerFeedbackRating element itself rather than as a
        ''' child.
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
    ''' One feedback entry: Rating is whole-number text while Comment, Date and RatedBy are free
    ''' strings, so Date in particular is not parsed or checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerFeedbackFeedback
        
        Private ratingField As String
        
        Private commentField As String
        
        Private dateField As String
        
        Private ratedByField As String
        
        ''' <summary>
        ''' Rating arrives as text typed nonNegativeInteger; no upper bound is applied here.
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
        ''' Brackets escape the VB keyword Date; the element it binds to is still named Date, and
        ''' Option Strict Off does not change that.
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
    ''' Holds condition text and two optional shipping flags. Each Boolean has its own Specified
    ''' flag, so an absent flag reads as False with Specified False, distinct from an explicit
    ''' false, which reads as False with Specified True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferAttributes
        
        ''' <summary>
        ''' Condition and SubCondition are free text; no list of allowed values is enforced here.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        Private conditionNoteField As String
        
        ''' <summary>
        ''' Defaults to False, which on its own cannot tell "no" from "not sent".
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
        
        Public Property WillShipExpedited() As Boolean
            Get
                Return Me.willShipExpeditedField
            End Get
            Set
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as XML; when False the WillShipExpedited element is omitted on output even if
        ''' WillShipExpedited is True.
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
        
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with WillShipInternational by name; setting WillShipInternational = True without
        ''' setting this to True writes nothing.
        ''' </summary>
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
    ''' One purchasable listing: identifiers, three Price values, a percentage saved, availability
    ''' text and attributes, quantity, store pickup address and hours, two eligibility flags, a
    ''' sales restriction and shipping charges. Price, SalePrice and AmountSaved are independent
    ''' members and nothing derives one from the others, so all three are whatever the XML carried.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OfferListing
        
        Private offerListingIdField As String
        
        Private exchangeIdField As String
        
        Private priceField As Price
        
        Private salePriceField As Price
        
        Private amountSavedField As Price
        
        ''' <summary>
        ''' Whole-number text; if the XML pairs a price of 20 with a saving of 5 this holds "25"
        ''' only because the XML says so, not because anything here computes it.
        ''' </summary>
        Private percentageSavedField As String
        
        Private availabilityField As String
        
        Private availabilityAttributesField As OfferListingAvailabilityAttributes
        
        ''' <summary>
        ''' Typed integer rather than nonNegativeInteger, so the XML type allows negative text here,
        ''' unlike the counts elsewhere.
        ''' </summary>
        Private quantityField As String
        
        Private iSPUStoreAddressField As Address
        
        ''' <summary>
        ''' Plain text hours, not linked to the Address in iSPUStoreAddressField.
        ''' </summary>
        Private iSPUStoreHoursField As String
        
        Private isEligibleForSuperSaverShippingField As Boolean
        
        ''' <summary>
        ''' True only when the IsEligibleForSuperSaverShipping element was read or set; otherwise
        ''' the False in the value field means "unknown".
        ''' </summary>
        Private isEligibleForSuperSaverShippingFieldSpecified As Boolean
        
        Private isEligibleForPrimeField As Boolean
        
        ''' <summary>
        ''' Same Specified rule for IsEligibleForPrime: output writes that element only while this
        ''' flag is True.
        ''' </summary>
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
        ''' DataType integer again requires String; the value may exceed Integer's range, so parse
        ''' with care.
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
        ''' Linked by name to IsEligibleForSuperSaverShipping and kept out of the XML by XmlIgnore.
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
        
        Public Property IsEligibleForPrime() As Boolean
            Get
                Return Me.isEligibleForPrimeField
            End Get
            Set
                Me.isEligibleForPrimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set together with IsEligibleForPrime for that flag to be written.
        ''' </summary>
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
        ''' Each ShippingCharge element repeats directly inside the listing with no wrapper; a
        ''' listing with several charges yields one array entry per element, in XML order.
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
