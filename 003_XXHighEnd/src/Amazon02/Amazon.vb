' Maps parts of the e-commerce web service's XML messages onto plain .NET classes that
' XmlSerializer reads and writes: tag statistics, customer lists and their items, search-inside
' excerpts, search bins, and the request and response envelopes for item lookup, browse-node
' lookup and list search. Each class stores values in private fields behind pass-through
' properties, and its attributes decide the XML shape. The serializer builds an object graph
' top-down from a response element and walks the graph the same way when it writes a request. The
' classes nest one another: a List carries Tags, and a Tag carries tagged lists. Value-type
' members travel with a Specified flag that records whether the element was present. No member
' validates or converts input, so counts, dates and identifiers stay as the text that was
' received.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports Price = XXHighEnd.Amazon01.Price
Imports ListListType = XXHighEnd.AmazonECS2009.ListListType

Namespace Amazon02
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class TopItemSet
    
    ''' <summary>
    ''' Serialized under the element name Type. The property is bracketed only because Type is a
    ''' Visual Basic keyword, and the brackets do not reach the XML name.
    ''' </summary>
    Private typeField As String
    
    ''' <summary>
    ''' Backing array for the repeated TopItem elements. When it is Nothing, the serializer writes
    ''' no TopItem elements at all.
    ''' </summary>
    Private topItemField() As TopItemSetTopItem
    
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A named XmlElement on an array makes each entry a sibling TopItem element directly inside
    ''' TopItemSet, with no wrapping element. A three-entry array writes three TopItem elements in a
    ''' row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TopItem")>  _
    Public Property TopItem() As TopItemSetTopItem()
        Get
            Return Me.topItemField
        End Get
        Set
            Me.topItemField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class TopItemSetTopItem
    
    ''' <summary>
    ''' ASIN, title and product group are kept as the raw strings from the message. Nothing here
    ''' checks their format, length or presence, so any of them can be Nothing after reading.
    ''' </summary>
    Private aSINField As String
    
    Private titleField As String
    
    Private detailPageURLField As String
    
    Private productGroupField As String
    
    ''' <summary>
    ''' Author, Artist and Actor are each repeatable elements, so one item can carry several names
    ''' per role. A role whose array is Nothing writes no elements for that role.
    ''' </summary>
    Private authorField() As String
    
    Private artistField() As String
    
    Private actorField() As String
    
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
    
    ''' <summary>
    ''' Stored as received, with no URI parsing, so relative or malformed text is kept unchanged.
    ''' </summary>
    Public Property DetailPageURL() As String
        Get
            Return Me.detailPageURLField
        End Get
        Set
            Me.detailPageURLField = value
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
    
    ''' <summary>
    ''' The getter returns the stored array itself, not a copy. Changing an element through the
    ''' returned array changes this object, and so changes what is serialized next.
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
    
    <System.Xml.Serialization.XmlElementAttribute("Artist")>  _
    Public Property Artist() As String()
        Get
            Return Me.artistField
        End Get
        Set
            Me.artistField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Actor")>  _
    Public Property Actor() As String()
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class Tags
    
    ''' <summary>
    ''' The Request element is held alongside the tag statistics. The serializer fills it only when
    ''' the message contains one.
    ''' </summary>
    Private requestField As Request
    
    ''' <summary>
    ''' DistinctTags, DistinctItems, DistinctUsers and TotalUsages have no numeric DataType, so any
    ''' text deserializes. A DistinctTags of "42" needs Integer.Parse before arithmetic, and an
    ''' empty or non-numeric value will make that parse throw.
    ''' </summary>
    Private distinctTagsField As String
    
    Private distinctItemsField As String
    
    Private distinctUsersField As String
    
    Private totalUsagesField As String
    
    ''' <summary>
    ''' FirstTagging and LastTagging share the Tagging type and are written as two separate
    ''' elements. Nothing here compares them or checks that one comes before the other.
    ''' </summary>
    Private firstTaggingField As Tagging
    
    Private lastTaggingField As Tagging
    
    ''' <summary>
    ''' Tags holds the Tag entries, and each Tag holds the targets it was applied to. The same
    ''' counters plus first/last tagging repeat at each narrower level: Tags, Tag, then TaggedItems,
    ''' TaggedListmaniaLists and TaggedGuides.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class Tag
    
    Private nameField As String
    
    ''' <summary>
    ''' TagTagType is a value type and cannot be Nothing, so a separate flag is needed to tell an
    ''' absent TagType from the enum's default member.
    ''' </summary>
    Private tagTypeField As TagTagType
    
    ''' <summary>
    ''' XmlSerializer writes TagType only while this flag is True, and sets it True when it reads a
    ''' TagType element.
    ''' </summary>
    Private tagTypeFieldSpecified As Boolean
    
    Private distinctItemsField As String
    
    Private distinctUsersField As String
    
    Private totalUsagesField As String
    
    Private firstTaggingField As Tagging
    
    Private lastTaggingField As Tagging
    
    ''' <summary>
    ''' A tag can apply to items, lists and guides at once. Each kind is its own repeated element,
    ''' so any of the three arrays can be Nothing while the others hold entries, and readers should
    ''' test each one separately.
    ''' </summary>
    Private taggedItemsField() As TaggedItems
    
    Private taggedListmaniaListsField() As TaggedListmaniaLists
    
    Private taggedGuidesField() As TaggedGuides
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting TagType alone does not emit it. TagTypeSpecified must also be True, or the
    ''' serializer omits the element and the assigned value is lost on a round trip.
    ''' </summary>
    Public Property TagType() As TagTagType
        Get
            Return Me.tagTypeField
        End Get
        Set
            Me.tagTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with TagType purely
    ''' through the Specified suffix on the property name, so renaming either property breaks the
    ''' pairing.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class TaggedItems
    
    ''' <summary>
    ''' Pairs one Item with this tag's usage counters for that item. The counters are strings and
    ''' can be Nothing independently of whether Item is set.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class TaggedListmaniaLists
    
    ''' <summary>
    ''' List itself holds a Tags member, so the types nest recursively: List, Tags, Tag,
    ''' TaggedListmaniaLists, List. XmlSerializer handles the recursion by type. However, an object
    ''' graph in which a list ends up inside its own tags makes serialization throw, because the
    ''' serializer reports circular references instead of writing them.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class List
    
    ''' <summary>
    ''' ListId, ListURL and RegistryNumber are plain optional strings. A List read from XML can have
    ''' any of them Nothing, so identify lists by whichever value is actually present.
    ''' </summary>
    Private listIdField As String
    
    Private listURLField As String
    
    Private registryNumberField As String
    
    Private listNameField As String
    
    ''' <summary>
    ''' ListListType resolves through the import alias to the AmazonECS2009 type. Deserialization
    ''' fails with an exception if the XML text matches none of that enum's members.
    ''' </summary>
    Private listTypeField As ListListType
    
    ''' <summary>
    ''' Flag for ListType, following the same Specified rule as Tag.TagType: the element is written
    ''' only while this is True.
    ''' </summary>
    Private listTypeFieldSpecified As Boolean
    
    Private totalItemsField As String
    
    Private totalPagesField As String
    
    Private dateCreatedField As String
    
    Private lastModifiedField As String
    
    Private occasionDateField As String
    
    Private customerNameField As String
    
    Private partnerNameField As String
    
    Private additionalNameField As String
    
    Private commentField As String
    
    Private imageField As Image
    
    ''' <summary>
    ''' A missing rating and a rating of 0 both leave this field at 0. Only
    ''' averageRatingFieldSpecified tells them apart. For example, after reading a list with no
    ''' AverageRating element, the field is 0 and the flag is False.
    ''' </summary>
    Private averageRatingField As Decimal
    
    Private averageRatingFieldSpecified As Boolean
    
    Private totalVotesField As String
    
    Private totalTimesReadField As String
    
    Private tagsField As Tags
    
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
    
    ''' <summary>
    ''' When building a List to send, set ListTypeSpecified to True together with ListType.
    ''' Otherwise even a deliberately chosen first enum member is never written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListTypeSpecified() As Boolean
        Get
            Return Me.listTypeFieldSpecified
        End Get
        Set
            Me.listTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' nonNegativeInteger is an unbounded XML integer type, so the value is kept as a string rather
    ''' than an Integer. A TotalItems of "3000000000" fits that type but overflows Integer.Parse,
    ''' whose maximum is 2147483647, so convert with Long or Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalItems() As String
        Get
            Return Me.totalItemsField
        End Get
        Set
            Me.totalItemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here checks that the length of the ListItem array agrees with TotalItems or
    ''' TotalPages. The array holds exactly the ListItem elements present in this message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPages() As String
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Dates carry no DataType, so no date parsing or time-zone handling happens here. Callers must
    ''' parse DateCreated, LastModified and OccasionDate themselves and handle text that does not
    ''' parse.
    ''' </summary>
    Public Property DateCreated() As String
        Get
            Return Me.dateCreatedField
        End Get
        Set
            Me.dateCreatedField = value
        End Set
    End Property
    
    Public Property LastModified() As String
        Get
            Return Me.lastModifiedField
        End Get
        Set
            Me.lastModifiedField = value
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
    
    ''' <summary>
    ''' Same Specified pairing as AverageRating's own field. When building a List, set this to True
    ''' or a non-zero AverageRating is silently dropped from the output.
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
    
    ''' <summary>
    ''' TotalVotes and TotalTimesRead follow the same unbounded string rule as TotalItems, so parse
    ''' them with a wide numeric type.
    ''' </summary>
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
    
    ''' <summary>
    ''' A list can carry its own Tags block. Through TaggedListmaniaLists, that block can refer back
    ''' to List, which is where the recursive nesting described above closes.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ListItem
    
    ''' <summary>
    ''' QuantityDesired, QuantityReceived and Priority are strings without a numeric DataType, so
    ''' values such as "2" or "" both deserialize. Comparing received against desired requires
    ''' parsing both, and the empty case must be handled.
    ''' </summary>
    Private listItemIdField As String
    
    Private dateAddedField As String
    
    Private commentField As String
    
    Private quantityDesiredField As String
    
    Private quantityReceivedField As String
    
    Private priorityField As String
    
    ''' <summary>
    ''' A list item can hold an Item, a UniversalListItem, both or neither. Nothing enforces that
    ''' exactly one is set, so readers should test each for Nothing.
    ''' </summary>
    Private itemField As Item
    
    Private universalListItemField As UniversalListItem
    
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
    
    Public Property Priority() As String
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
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
    
    Public Property UniversalListItem() As UniversalListItem
        Get
            Return Me.universalListItemField
        End Get
        Set
            Me.universalListItemField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class UniversalListItem
    
    Private titleField As String
    
    ''' <summary>
    ''' ProductUrl and ImageUrl are stored as text without any URI check.
    ''' </summary>
    Private productUrlField As String
    
    Private imageUrlField As String
    
    Private soldByField As String
    
    ''' <summary>
    ''' Price resolves through the import alias to the type in the Amazon01 namespace, so SavedPrice
    ''' shares that price shape. Pointing the alias at another type changes the XML the serializer
    ''' expects for SavedPrice.
    ''' </summary>
    Private savedPriceField As Price
    
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    Public Property ProductUrl() As String
        Get
            Return Me.productUrlField
        End Get
        Set
            Me.productUrlField = value
        End Set
    End Property
    
    Public Property ImageUrl() As String
        Get
            Return Me.imageUrlField
        End Get
        Set
            Me.imageUrlField = value
        End Set
    End Property
    
    Public Property SoldBy() As String
        Get
            Return Me.soldByField
        End Get
        Set
            Me.soldByField = value
        End Set
    End Property
    
    Public Property SavedPrice() As Price
        Get
            Return Me.savedPriceField
        End Get
        Set
            Me.savedPriceField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class TaggedGuides
    
    ''' <summary>
    ''' Same counters as TaggedItems and TaggedListmaniaLists, but the target is a Guide, which
    ''' carries only an identifier.
    ''' </summary>
    Private guideField As Guide
    
    Private distinctUsersField As String
    
    Private totalUsagesField As String
    
    Private firstTaggingField As Tagging
    
    Private lastTaggingField As Tagging
    
    Public Property Guide() As Guide
        Get
            Return Me.guideField
        End Get
        Set
            Me.guideField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class Guide
    
    ''' <summary>
    ''' The only data a Guide holds. A TaggedGuides entry therefore identifies the guide but has no
    ''' name or content to show.
    ''' </summary>
    Private guideIdField As String
    
    Public Property GuideId() As String
        Get
            Return Me.guideIdField
        End Get
        Set
            Me.guideIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ListmaniaListsListmaniaList
    
    ''' <summary>
    ''' Carries only ListId and ListName, with none of List's counts, items or tags. Its ListId is
    ''' the same kind of string identifier that List uses.
    ''' </summary>
    Private listIdField As String
    
    Private listNameField As String
    
    Public Property ListId() As String
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class SearchInside
    
    ''' <summary>
    ''' TotalExcerpts is a count kept as text, while Excerpt is a single object, not an array. A
    ''' TotalExcerpts of "5" therefore still maps to at most one SearchInsideExcerpt here.
    ''' </summary>
    Private totalExcerptsField As String
    
    Private excerptField As SearchInsideExcerpt
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalExcerpts() As String
        Get
            Return Me.totalExcerptsField
        End Get
        Set
            Me.totalExcerptsField = value
        End Set
    End Property
    
    Public Property Excerpt() As SearchInsideExcerpt
        Get
            Return Me.excerptField
        End Get
        Set
            Me.excerptField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class SearchInsideExcerpt
    
    ''' <summary>
    ''' Checksum, PageType and Text are opaque strings. Nothing here recomputes or checks the
    ''' checksum against the text.
    ''' </summary>
    Private checksumField As String
    
    Private pageTypeField As String
    
    ''' <summary>
    ''' PageNumber and SequenceNumber are strings, so sorting excerpts needs numeric parsing first.
    ''' Compared as text, "10" sorts before "9".
    ''' </summary>
    Private pageNumberField As String
    
    Private sequenceNumberField As String
    
    Private textField As String
    
    Public Property Checksum() As String
        Get
            Return Me.checksumField
        End Get
        Set
            Me.checksumField = value
        End Set
    End Property
    
    Public Property PageType() As String
        Get
            Return Me.pageTypeField
        End Get
        Set
            Me.pageTypeField = value
        End Set
    End Property
    
    Public Property PageNumber() As String
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
    Public Property SequenceNumber() As String
        Get
            Return Me.sequenceNumberField
        End Get
        Set
            Me.sequenceNumberField = value
        End Set
    End Property
    
    Public Property Text() As String
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ItemAlternateVersion
    
    ''' <summary>
    ''' Points to another version of an item through its ASIN, title and binding text only. It has
    ''' no price or image of its own.
    ''' </summary>
    Private aSINField As String
    
    Private titleField As String
    
    Private bindingField As String
    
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
    
    Public Property Binding() As String
        Get
            Return Me.bindingField
        End Get
        Set
            Me.bindingField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class SearchBinSet
    
    ''' <summary>
    ''' Bin entries are child elements written once per array entry, in array order.
    ''' </summary>
    Private binField() As Bin
    
    Private narrowByField As String
    
    <System.Xml.Serialization.XmlElementAttribute("Bin")>  _
    Public Property Bin() As Bin()
        Get
            Return Me.binField
        End Get
        Set
            Me.binField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute makes NarrowBy an attribute on the SearchBinSet element rather than a child
    ''' element. Moving a property between attribute and element form changes the wire format and
    ''' breaks reading of existing messages.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NarrowBy() As String
        Get
            Return Me.narrowByField
        End Get
        Set
            Me.narrowByField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class Bin
    
    Private binNameField As String
    
    Private binItemCountField As String
    
    Private binParameterField() As BinBinParameter
    
    Public Property BinName() As String
        Get
            Return Me.binNameField
        End Get
        Set
            Me.binNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The DataType marks the XML type as positiveInteger, whose range starts at 1. The String
    ''' property itself performs no range check, so parse it before using it as a count.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property BinItemCount() As String
        Get
            Return Me.binItemCountField
        End Get
        Set
            Me.binItemCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each BinParameter pairs a Name with a Value. The array keeps document order, and duplicate
    ''' names are kept side by side, not merged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BinParameter")>  _
    Public Property BinParameter() As BinBinParameter()
        Get
            Return Me.binParameterField
        End Get
        Set
            Me.binParameterField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class BinBinParameter
    
    Private nameField As String
    
    Private valueField As String
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ItemLookup
    
    ''' <summary>
    ''' Top-level request body. The marketplace and credential strings sit once at envelope level,
    ''' Shared holds one ItemLookupRequest, and Request holds any number more of the same type.
    ''' </summary>
    Private marketplaceDomainField As String
    
    ''' <summary>
    ''' Held and written as plain text with the other envelope fields. No member here masks it or
    ''' excludes it from serialization or from Serializable copies.
    ''' </summary>
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    ''' <summary>
    ''' Validate and XMLEscaping are free-form strings, so any text passes through unchecked.
    ''' Whatever meaning they have is decided by the receiver.
    ''' </summary>
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As ItemLookupRequest
    
    Private requestField() As ItemLookupRequest
    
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
    
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed because Shared is a Visual Basic keyword. The XML element is still named Shared.
    ''' </summary>
    Public Property [Shared]() As ItemLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes members in the order the class declares them, so Shared is written
    ''' before the Request elements. Reordering the properties reorders the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As ItemLookupRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ItemLookupResponse
    
    ''' <summary>
    ''' Items repeats, so code reading results must loop over every Items block instead of taking
    ''' only the first. Check for Nothing before looping.
    ''' </summary>
    Private operationRequestField As OperationRequest
    
    Private itemsField() As Items
    
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Items")>  _
    Public Property Items() As Items()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class BrowseNodeLookup
    
    ''' <summary>
    ''' Same envelope layout as ItemLookup, but its Shared and Request entries are
    ''' BrowseNodeLookupRequest. The envelope classes share no base type, so code that fills
    ''' credentials must set them on each class separately.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As BrowseNodeLookupRequest
    
    Private requestField() As BrowseNodeLookupRequest
    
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
    
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    Public Property [Shared]() As BrowseNodeLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As BrowseNodeLookupRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class BrowseNodeLookupResponse
    
    ''' <summary>
    ''' BrowseNodes repeats in the same way as Items in ItemLookupResponse, with OperationRequest
    ''' kept separately from the results.
    ''' </summary>
    Private operationRequestField As OperationRequest
    
    Private browseNodesField() As BrowseNodes
    
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("BrowseNodes")>  _
    Public Property BrowseNodes() As BrowseNodes()
        Get
            Return Me.browseNodesField
        End Get
        Set
            Me.browseNodesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ListSearch
    
    ''' <summary>
    ''' Third envelope of the same shape. Here Shared and Request carry ListSearchRequest, and the
    ''' envelope strings are independent copies from the other two envelopes.
    ''' </summary>
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As ListSearchRequest
    
    Private requestField() As ListSearchRequest
    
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
    
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    Public Property [Shared]() As ListSearchRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As ListSearchRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
Partial Public NotInheritable Class ListSearchResponse
    
    ''' <summary>
    ''' Lists is a repeated element like Items and BrowseNodes. Each Lists entry is read
    ''' independently, and the array keeps the order in which the elements appeared.
    ''' </summary>
    Private operationRequestField As OperationRequest
    
    Private listsField() As Lists
    
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
    Public Property Lists() As Lists()
        Get
            Return Me.listsField
        End Get
        Set
            Me.listsField = value
        End Set
    End Property
End Class

End Namespace
