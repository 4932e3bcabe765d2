' Defines serializable data classes that XmlSerializer maps to and from elements of the 2008-06-26
' AWSECommerceService XML namespace. They cover tag statistics, customer lists and their entries,
' search-inside excerpts, search bins, and the request and response envelopes for item lookup,
' list search and list lookup. Every property only reads or writes a private backing field, so
' nothing here validates, parses or defaults values, and counts, dates and identifiers stay as the
' text found in the XML. Data nests from envelopes such as ListLookupResponse through Lists and
' List down to ListItem, and from Tag through TaggedItems, TaggedListmaniaLists and TaggedGuides.
' Optional value-type members use paired Specified flags, and repeated members are plain arrays
' written as sibling elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports Bin = XXHighEnd.Amazon90.Bin
Imports ListListType = XXHighEnd.AmazonECS2009.ListListType

Namespace Amazon01
    
    ''' <summary>
    ''' Holds one tag with its usage statistics and the things it was applied to, split by kind into
    ''' items, lists and guides. AnonymousType means no named schema type is produced, so the
    ''' element name comes from the member that references this class. DebuggerStepThrough makes the
    ''' debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Tag
        
        ''' <summary>
        ''' The tag text as given; setting it does no trimming or case folding.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Paired with tagTypeFieldSpecified, because the value alone cannot tell an absent TagType
        ''' element from one holding the type's default value.
        ''' </summary>
        Private tagTypeField As TagTagType
        
        Private tagTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DistinctItems, DistinctUsers and TotalUsages are plain strings with no DataType hint, so
        ''' the serializer copies their text verbatim and any numeric use needs an explicit parse by
        ''' the caller.
        ''' </summary>
        Private distinctItemsField As String
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        ''' <summary>
        ''' First and last tagging events for the tag; each is Nothing unless the parsed XML
        ''' contained it or a caller assigned it.
        ''' </summary>
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        ''' <summary>
        ''' The three arrays below are Nothing rather than empty until assigned or filled, so code
        ''' that loops over them must check for Nothing first.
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
        
        Public Property TagType() As TagTagType
            Get
                Return Me.tagTypeField
            End Get
            Set
                Me.tagTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; XmlSerializer instead reads it to decide
        ''' whether to write TagType and sets it True when it reads a TagType element. Example: a
        ''' new Tag with TagType assigned but this flag left False serializes with no TagType
        ''' element at all, so set both when building one.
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
        
        ''' <summary>
        ''' XmlElement on an array flattens it: a Tag whose TaggedItems holds two entries is written
        ''' as two consecutive TaggedItems child elements with no wrapping container, and a Nothing
        ''' array writes none.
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
        
        ''' <summary>
        ''' Flattened the same way as TaggedItems: each array entry becomes its own
        ''' TaggedListmaniaLists element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TaggedListmaniaLists")>  _
        Public Property TaggedListmaniaLists() As TaggedListmaniaLists()
            Get
                Return Me.taggedListmaniaListsField
            End Get
            Set
                Me.taggedListmaniaListsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry becomes a separate TaggedGuides element, written after the list entries
        ''' because XmlSerializer emits elements in the order the properties are declared.
        ''' </summary>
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
    ''' Usage statistics for one tagged item, with the same counts and first/last tagging shape as
    ''' the enclosing Tag but scoped to a single Item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TaggedItems
        
        ''' <summary>
        ''' Nothing when the XML carried no Item element for this entry.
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
    
    ''' <summary>
    ''' Same statistics shape as TaggedItems, attached to a List instead of an Item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TaggedListmaniaLists
        
        ''' <summary>
        ''' Holds the full List class defined below, including its own ListItem array, so one
        ''' tagging entry can carry a whole list of items.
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
    
    ''' <summary>
    ''' One customer list with its metadata, rating, tags and entries. It is reached both from
    ''' TaggedListmaniaLists and from the Lists blocks in the list search and lookup responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class List
        
        ''' <summary>
        ''' ListId and ListURL are opaque strings; nothing here checks that the URL is well formed.
        ''' </summary>
        Private listIdField As String
        
        Private listURLField As String
        
        Private registryNumberField As String
        
        Private listNameField As String
        
        ''' <summary>
        ''' ListListType resolves through the import alias to the AmazonECS2009 namespace, so
        ''' changing that alias changes which type this field and its XML mapping use.
        ''' </summary>
        Private listTypeField As ListListType
        
        ''' <summary>
        ''' Decides whether ListType is written; as with TagTypeSpecified, it must be set True
        ''' together with ListType or the element is dropped.
        ''' </summary>
        Private listTypeFieldSpecified As Boolean
        
        Private totalItemsField As String
        
        Private totalPagesField As String
        
        ''' <summary>
        ''' DateCreated and OccasionDate keep whatever date text the XML held; nothing here converts
        ''' them to Date, so format handling is left to callers.
        ''' </summary>
        Private dateCreatedField As String
        
        Private occasionDateField As String
        
        Private customerNameField As String
        
        Private partnerNameField As String
        
        Private additionalNameField As String
        
        Private commentField As String
        
        Private imageField As Image
        
        ''' <summary>
        ''' Decimal keeps a fractional rating exactly as parsed, so 4.5 stays 4.5. It holds 0 when
        ''' the element is absent, which is why the Specified flag below exists.
        ''' </summary>
        Private averageRatingField As Decimal
        
        Private averageRatingFieldSpecified As Boolean
        
        Private totalVotesField As String
        
        Private totalTimesReadField As String
        
        ''' <summary>
        ''' Tags attached to this list, using the imported Tags type; Nothing when the element is
        ''' absent.
        ''' </summary>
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
        ''' DataType nonNegativeInteger records the schema type while the value stays a String, so
        ''' the count is carried as text and callers parse it when they need a number.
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
        ''' Same string-typed nonNegativeInteger mapping as TotalItems.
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
        
        ''' <summary>
        ''' Deserializing an AverageRating element holding 4.5 leaves the rating at 4.5 and this
        ''' flag True. A list without that element leaves 0 and False, so test the flag before
        ''' treating 0 as a real rating.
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
        ''' TotalVotes and TotalTimesRead follow the same text-only nonNegativeInteger pattern as
        ''' TotalItems.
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
        
        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ListItem array entry becomes its own ListItem element, so a list with three entries
        ''' serializes as three sibling ListItem elements after Tags.
        ''' </summary>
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
    ''' One entry of a List, pairing list-specific data such as date added, quantities and priority
    ''' with the Item it refers to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListItem
        
        ''' <summary>
        ''' ListItemId and DateAdded are strings copied verbatim to and from the XML.
        ''' </summary>
        Private listItemIdField As String
        
        Private dateAddedField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' QuantityDesired, QuantityReceived and Priority are plain strings without a DataType
        ''' hint, so the serializer neither checks nor converts them; comparing quantities needs an
        ''' explicit parse first.
        ''' </summary>
        Private quantityDesiredField As String
        
        Private quantityReceivedField As String
        
        Private priorityField As String
        
        ''' <summary>
        ''' Item is declared last, so XmlSerializer writes it after the list-specific fields.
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
    End Class
    
    ''' <summary>
    ''' Same statistics shape as TaggedItems and TaggedListmaniaLists, attached to a Guide.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TaggedGuides
        
        ''' <summary>
        ''' Guide holds only a GuideId, so this entry identifies the guide but carries no further
        ''' detail about it.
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
    
    ''' <summary>
    ''' Carries just the guide identifier string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Guide
        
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
    
    ''' <summary>
    ''' Identifier and name pair for one list, without the entries or metadata that the full List
    ''' class carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListmaniaListsListmaniaList
        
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
    
    ''' <summary>
    ''' Groups an excerpt count with a single Excerpt element. Excerpt is not an array, so even when
    ''' TotalExcerpts is above one, only one SearchInsideExcerpt is held here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SearchInside
        
        Private totalExcerptsField As String
        
        Private excerptField As SearchInsideExcerpt
        
        ''' <summary>
        ''' Kept as nonNegativeInteger text, as in List.TotalItems; parse it before comparing it
        ''' with anything numeric.
        ''' </summary>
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
    
    ''' <summary>
    ''' One excerpt's location and text. PageNumber and SequenceNumber are strings, so sorting
    ''' excerpts on them as-is is lexical, putting "10" before "9", unless they are parsed first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SearchInsideExcerpt
        
        ''' <summary>
        ''' Checksum text is copied verbatim; nothing here computes or verifies it.
        ''' </summary>
        Private checksumField As String
        
        Private pageTypeField As String
        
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
    
    ''' <summary>
    ''' An alternate version of an item, given by ASIN, title and binding, all held as plain
    ''' strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemAlternateVersion
        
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
    
    ''' <summary>
    ''' A set of search bins, using the Bin type bound by the Amazon90 import alias.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SearchBinSet
        
        ''' <summary>
        ''' Nothing until assigned or filled by deserialization.
        ''' </summary>
        Private binField() As Bin
        
        Private narrowByField As String
        
        ''' <summary>
        ''' Flattened like the other arrays: each Bin becomes a separate Bin child element.
        ''' </summary>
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
        ''' element; when it is Nothing the attribute is omitted.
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
    
    ''' <summary>
    ''' Request envelope for an item lookup: account and option strings at the top, then one Shared
    ''' request and an array of Request entries, both of type ItemLookupRequest. The class does no
    ''' merging or checking; it only carries what the caller assigns into the serialized XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemLookup
        
        ''' <summary>
        ''' These string fields serialize as child elements in declaration order, ahead of Shared
        ''' and Request.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' The account identifier comes from the caller and is written as plain element text in the
        ''' serialized request.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Validate and XMLEscaping are free-form strings here; no allowed values are enforced in
        ''' this class.
        ''' </summary>
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single ItemLookupRequest serialized as a Shared element alongside the per-request
        ''' array of the same type.
        ''' </summary>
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
        ''' The brackets escape Shared, a Visual Basic keyword, so it can serve as a property name;
        ''' the serialized element name is still Shared.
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
        ''' Each array entry becomes its own Request element with no wrapping container; a Nothing
        ''' array produces no Request elements.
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
    
    ''' <summary>
    ''' Response envelope for an item lookup, holding an OperationRequest and an array of Items
    ''' blocks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemLookupResponse
        
        ''' <summary>
        ''' Uses the imported OperationRequest type; Nothing when the response lacks that element.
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
        
        ''' <summary>
        ''' Several Items elements in a response are read into this array in document order; code
        ''' reading it must handle Nothing as well as an empty array.
        ''' </summary>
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
    
    ''' <summary>
    ''' Same envelope layout as ItemLookup, for a list search, with ListSearchRequest in both the
    ''' Shared and the Request positions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListSearch
        
        ''' <summary>
        ''' Same top-level string fields as ItemLookup, written in the same order.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared and Request share the ListSearchRequest type, so a request object built for one
        ''' slot fits the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Flattened into repeated Request elements, as in ItemLookup.
        ''' </summary>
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
    
    ''' <summary>
    ''' Pairs an OperationRequest with the Lists blocks returned for a list search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListSearchResponse
        
        ''' <summary>
        ''' OperationRequest comes before Lists, matching the layout of ItemLookupResponse.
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
    
    ''' <summary>
    ''' One block of list results: the Request it answers, total result and page counts as text, and
    ''' the matching List entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Lists
        
        ''' <summary>
        ''' Typed as the imported Request class, not as ListSearchRequest or ListLookupRequest.
        ''' </summary>
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private listField() As List
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalResults and TotalPages are nonNegativeInteger strings; a caller parses, for
        ''' example, "3" to 3 before using it in arithmetic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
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
        
        ''' <summary>
        ''' Each List entry becomes a separate List element. The same List class serves taggings,
        ''' searches and lookups.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("List")>  _
        Public Property List() As List()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same envelope layout as ItemLookup and ListSearch, for a list lookup built from
    ''' ListLookupRequest objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListLookup
        
        ''' <summary>
        ''' Same top-level string fields as ItemLookup and ListSearch, in the same order.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared and Request both use ListLookupRequest.
        ''' </summary>
        Private sharedField As ListLookupRequest
        
        Private requestField() As ListLookupRequest
        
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
        ''' The brackets escape the keyword Shared, as in ItemLookup and ListSearch.
        ''' </summary>
        Public Property [Shared]() As ListLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as ListSearchResponse, so both response types return their results through the
    ''' shared Lists and List classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ListLookupResponse
        
        ''' <summary>
        ''' OperationRequest is followed by the Lists array, as in ListSearchResponse.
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
        
        ''' <summary>
        ''' Flattened Lists array; check it for Nothing before iterating.
        ''' </summary>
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
