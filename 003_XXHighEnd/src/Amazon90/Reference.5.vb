' Defines the classes XmlSerializer maps to and from the service's XML messages: four request
' envelopes, their responses, and nested shapes such as tags, lists, list items, excerpts and
' search bins. Every class is sealed and partial, and each property only reads or writes one
' backing field, so the XML layout comes from attributes alone: XmlElement on arrays gives
' repeated sibling elements, XmlAttribute puts NarrowBy on the element itself, DataType marks
' integer text, and XmlIgnore hides the Specified flags. Results are reached from response arrays,
' for example Lists down to List, ListItem and Item. Nothing is validated or converted, so counts
' and dates stay strings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports ListListType = XXHighEnd.AmazonECS2009.ListListType

Namespace Amazon90
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Tag
        
        ''' <summary>
        ''' Tag holds one tag element read from a response. Its scalar fields describe the tag, and
        ''' the three Tagged arrays hold what it was applied to: TaggedItems wraps an Item,
        ''' TaggedListmaniaLists a List, TaggedGuides a Guide. Any field whose element is absent
        ''' keeps its default, which is Nothing for references and arrays and the type's default
        ''' value for TagType.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Paired with tagTypeFieldSpecified, which records whether a TagType element is present,
        ''' so a default TagType can be told apart from one that was actually sent.
        ''' </summary>
        Private tagTypeField As TagTagType
        
        ''' <summary>
        ''' XmlSerializer finds TagTypeSpecified by its name. When writing, it emits TagType only if
        ''' this flag is True, and when reading it sets the flag True on meeting a TagType element.
        ''' Assigning TagType alone therefore sends nothing: setting TagType and leaving this False
        ''' writes a Tag with no TagType element. Because the flag is a field, SerializableAttribute
        ''' runtime serialization still copies it, even though XmlIgnore keeps it out of XML.
        ''' </summary>
        Private tagTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DistinctItems, DistinctUsers and TotalUsages are strings with no DataType, so the
        ''' element text is kept exactly as received. A caller needing a number must parse it, for
        ''' example Integer.TryParse("17", n) gives 17, and an absent element leaves Nothing rather
        ''' than 0.
        ''' </summary>
        Private distinctItemsField As String
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        ''' <summary>
        ''' FirstTagging and LastTagging are independent references, and nothing here checks that
        ''' both are set or relates one to the other.
        ''' </summary>
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        ''' <summary>
        ''' A Nothing array writes no TaggedItems elements at all, and a zero-length array writes
        ''' none either, so the XML cannot tell the two apart. Test for Nothing before looping over
        ''' any of the three arrays.
        ''' </summary>
        Private taggedItemsField() As TaggedItems
        
        Private taggedListmaniaListsField() As TaggedListmaniaLists
        
        Private taggedGuidesField() As TaggedGuides
        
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
        Public Property TagType() As TagTagType
            Get
                Return Me.tagTypeField
            End Get
            Set
                Me.tagTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TagTypeSpecified() As Boolean
            Get
                Return Me.tagTypeFieldSpecified
            End Get
            Set
                Me.tagTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistinctItems() As String
            Get
                Return Me.distinctItemsField
            End Get
            Set
                Me.distinctItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalUsages() As String
            Get
                ' TotalUsages is returned as stored and is never computed from the three Tagged
                ' arrays, so its value can differ from their combined length.
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaggedItems")>  _
        Public Property TaggedItems() As TaggedItems()
            Get
                ' XmlElement("TaggedItems") on an array drops the wrapper element. Each entry is
                ' written as its own TaggedItems element directly inside Tag, so an array of three
                ' gives three sibling TaggedItems elements, and reading gathers those siblings
                ' back into one array.
                Return Me.taggedItemsField
            End Get
            Set
                ' The setter keeps the caller's array reference rather than a copy, so later
                ' changes to that array's entries are seen through this property and in whatever
                ' is serialized next.
                Me.taggedItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaggedListmaniaLists")>  _
        Public Property TaggedListmaniaLists() As TaggedListmaniaLists()
            Get
                ' Each entry wraps a whole List, so a list's items are reached as
                ' TaggedListmaniaLists(i).List.ListItem, and any step of that path may be Nothing.
                Return Me.taggedListmaniaListsField
            End Get
            Set
                Me.taggedListmaniaListsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaggedGuides")>  _
        Public Property TaggedGuides() As TaggedGuides()
            Get
                ' TaggedGuides entries carry a Guide whose only data is GuideId, so no further
                ' guide detail comes through this shape.
                Return Me.taggedGuidesField
            End Get
            Set
                Me.taggedGuidesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TaggedItems
        
        ''' <summary>
        ''' TaggedItems, TaggedListmaniaLists and TaggedGuides repeat the same four usage fields
        ''' around a different target (Item, List, Guide). They share no base type or interface, so
        ''' code that treats all three alike has to handle each class separately.
        ''' </summary>
        Private itemField As Item
        
        ''' <summary>
        ''' These counts are unparsed strings, like those on Tag, so "0" and a missing element are
        ''' both possible and must be told apart by checking for Nothing.
        ''' </summary>
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        '''<remarks/>
        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TaggedListmaniaLists
        
        ''' <summary>
        ''' Same layout as TaggedItems, but wrapping a List. That List type is also used in
        ''' Lists.List, so any change to List affects both the tag results and the list results.
        ''' </summary>
        Private listField As List
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        '''<remarks/>
        Public Property List() As List
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class List
        
        ''' <summary>
        ''' List is one list record. It appears inside TaggedListmaniaLists and as the repeated List
        ''' element of Lists, so ListSearch responses, ListLookup responses and tag results all
        ''' share this shape. Most of its fields are strings kept verbatim, including ListURL and
        ''' the dates.
        ''' </summary>
        Private listIdField As String
        
        Private listURLField As String
        
        Private registryNumberField As String
        
        Private listNameField As String
        
        ''' <summary>
        ''' ListListType comes through the Imports alias from another namespace rather than this
        ''' one. XmlSerializer maps the element text onto that type, so that type's XML names decide
        ''' which ListType values can be read.
        ''' </summary>
        Private listTypeField As ListListType
        
        ''' <summary>
        ''' Works like tagTypeFieldSpecified. It is False on a new instance, so ListType stays out
        ''' of written XML until this is set True, and reading sets it True whenever a ListType
        ''' element was present.
        ''' </summary>
        Private listTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' TotalItems and TotalPages are marked nonNegativeInteger but typed String, because
        ''' XmlSerializer maps that schema type to String. The text "250" stays "250" and must be
        ''' converted, for example with Long.Parse, before any arithmetic.
        ''' </summary>
        Private totalItemsField As String
        
        Private totalPagesField As String
        
        ''' <summary>
        ''' DateCreated and OccasionDate carry no DataType and stay raw text. No date parsing or
        ''' culture handling happens here, so converting to Date is left to the caller, and an
        ''' unparseable value is not rejected.
        ''' </summary>
        Private dateCreatedField As String
        
        Private occasionDateField As String
        
        Private customerNameField As String
        
        Private partnerNameField As String
        
        Private additionalNameField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' Image is a single reference that stays Nothing when the list has no Image element.
        ''' </summary>
        Private imageField As Image
        
        ''' <summary>
        ''' AverageRating is a Decimal that defaults to 0, so the value alone cannot say whether a
        ''' rating was sent. With no AverageRating element, the value is 0 and
        ''' AverageRatingSpecified is False. An element holding 0 gives 0 with the flag True. When
        ''' writing, a rating of 4.5 is emitted only once the flag is also set True.
        ''' </summary>
        Private averageRatingField As Decimal
        
        Private averageRatingFieldSpecified As Boolean
        
        ''' <summary>
        ''' TotalVotes and TotalTimesRead follow TotalItems: nonNegativeInteger text held as String,
        ''' which the caller must parse.
        ''' </summary>
        Private totalVotesField As String
        
        Private totalTimesReadField As String
        
        ''' <summary>
        ''' Tags is a single reference, while ListItem below is an array built from repeated
        ''' elements.
        ''' </summary>
        Private tagsField As Tags
        
        ''' <summary>
        ''' The ListItem array holds only the entries present in this message. Nothing ties its
        ''' Length to TotalItems or TotalPages, so code should not assume ListItem.Length equals
        ''' TotalItems.
        ''' </summary>
        Private listItemField() As ListItem
        
        '''<remarks/>
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListURL() As String
            Get
                Return Me.listURLField
            End Get
            Set
                Me.listURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegistryNumber() As String
            Get
                Return Me.registryNumberField
            End Get
            Set
                Me.registryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListType() As ListListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ListTypeSpecified() As Boolean
            Get
                Return Me.listTypeFieldSpecified
            End Get
            Set
                Me.listTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalItems() As String
            Get
                Return Me.totalItemsField
            End Get
            Set
                Me.totalItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateCreated() As String
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OccasionDate() As String
            Get
                Return Me.occasionDateField
            End Get
            Set
                Me.occasionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartnerName() As String
            Get
                Return Me.partnerNameField
            End Get
            Set
                Me.partnerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalName() As String
            Get
                Return Me.additionalNameField
            End Get
            Set
                Me.additionalNameField = value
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
        Public Property Image() As Image
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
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
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalTimesRead() As String
            Get
                Return Me.totalTimesReadField
            End Get
            Set
                Me.totalTimesReadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ListItem")>  _
        Public Property ListItem() As ListItem()
            Get
                ' Each array entry becomes a ListItem element directly under List. An array of two
                ' writes two ListItem siblings, and Nothing writes none.
                Return Me.listItemField
            End Get
            Set
                Me.listItemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListItem
        
        ''' <summary>
        ''' ListItem pairs one list entry's bookkeeping strings with the Item it refers to. Every
        ''' scalar here is a String with no DataType, so ids, dates and quantities arrive
        ''' unconverted.
        ''' </summary>
        Private listItemIdField As String
        
        Private dateAddedField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' QuantityDesired and QuantityReceived are text, so compare them only after parsing. As
        ''' strings, "10" sorts before "9", which gives the wrong answer for a check such as
        ''' received &gt;= desired.
        ''' </summary>
        Private quantityDesiredField As String
        
        Private quantityReceivedField As String
        
        ''' <summary>
        ''' Priority is free text as well, so ordering entries by it needs a conversion done outside
        ''' this class.
        ''' </summary>
        Private priorityField As String
        
        ''' <summary>
        ''' Item stays Nothing when the entry's element has no Item child.
        ''' </summary>
        Private itemField As Item
        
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
        Public Property DateAdded() As String
            Get
                ' DateAdded is kept verbatim like List.DateCreated, so its format is whatever the
                ' message held.
                Return Me.dateAddedField
            End Get
            Set
                Me.dateAddedField = value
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
        Public Property QuantityDesired() As String
            Get
                Return Me.quantityDesiredField
            End Get
            Set
                Me.quantityDesiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityReceived() As String
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                Me.quantityReceivedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TaggedGuides
        
        Private guideField As Guide
        
        Private distinctUsersField As String
        
        Private totalUsagesField As String
        
        Private firstTaggingField As Tagging
        
        Private lastTaggingField As Tagging
        
        '''<remarks/>
        Public Property Guide() As Guide
            Get
                Return Me.guideField
            End Get
            Set
                Me.guideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistinctUsers() As String
            Get
                Return Me.distinctUsersField
            End Get
            Set
                Me.distinctUsersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalUsages() As String
            Get
                Return Me.totalUsagesField
            End Get
            Set
                Me.totalUsagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstTagging() As Tagging
            Get
                Return Me.firstTaggingField
            End Get
            Set
                Me.firstTaggingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastTagging() As Tagging
            Get
                Return Me.lastTaggingField
            End Get
            Set
                Me.lastTaggingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Guide
        
        ''' <summary>
        ''' Guide has a single GuideId string, and that is the only data kept for a guide in these
        ''' classes.
        ''' </summary>
        Private guideIdField As String
        
        '''<remarks/>
        Public Property GuideId() As String
            Get
                Return Me.guideIdField
            End Get
            Set
                Me.guideIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListmaniaListsListmaniaList
        
        ''' <summary>
        ''' ListmaniaListsListmaniaList holds just ListId and ListName, far less than List, and no
        ''' member converts between the two types.
        ''' </summary>
        Private listIdField As String
        
        Private listNameField As String
        
        '''<remarks/>
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SearchInside
        
        ''' <summary>
        ''' SearchInside pairs a total with one excerpt. TotalExcerpts is nonNegativeInteger text,
        ''' and Excerpt is a single reference rather than an array, so this shape holds one excerpt
        ''' even when TotalExcerpts reads "5".
        ''' </summary>
        Private totalExcerptsField As String
        
        Private excerptField As SearchInsideExcerpt
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalExcerpts() As String
            Get
                Return Me.totalExcerptsField
            End Get
            Set
                Me.totalExcerptsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Excerpt() As SearchInsideExcerpt
            Get
                Return Me.excerptField
            End Get
            Set
                Me.excerptField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SearchInsideExcerpt
        
        ''' <summary>
        ''' Every excerpt field is an unconverted String. PageNumber and SequenceNumber must be
        ''' parsed before ordering excerpts, because "12" sorts before "3" as text.
        ''' </summary>
        Private checksumField As String
        
        Private pageTypeField As String
        
        Private pageNumberField As String
        
        Private sequenceNumberField As String
        
        Private textField As String
        
        '''<remarks/>
        Public Property Checksum() As String
            Get
                Return Me.checksumField
            End Get
            Set
                Me.checksumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageType() As String
            Get
                Return Me.pageTypeField
            End Get
            Set
                Me.pageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageNumber() As String
            Get
                Return Me.pageNumberField
            End Get
            Set
                Me.pageNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ItemAlternateVersion
        
        ''' <summary>
        ''' ItemAlternateVersion holds three independent strings. Nothing here checks the ASIN
        ''' format or links this record to an Item object.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
        Private bindingField As String
        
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
        
        '''<remarks/>
        Public Property Binding() As String
            Get
                Return Me.bindingField
            End Get
            Set
                Me.bindingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SearchBinSet
        
        ''' <summary>
        ''' SearchBinSet groups Bin entries under one NarrowBy value. The Bin array is written as
        ''' repeated Bin elements with no wrapper, and a Nothing array writes none.
        ''' </summary>
        Private binField() As Bin
        
        Private narrowByField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Bin")>  _
        Public Property Bin() As Bin()
            Get
                ' The getter returns the stored array itself, so changes made through it alter
                ' this SearchBinSet.
                Return Me.binField
            End Get
            Set
                Me.binField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property NarrowBy() As String
            Get
                ' XmlAttribute writes NarrowBy as an attribute such as NarrowBy="x" on the
                ' SearchBinSet start tag, with the Bin children below, rather than as a child
                ' element. A Nothing value leaves the attribute off.
                Return Me.narrowByField
            End Get
            Set
                Me.narrowByField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Bin
        
        ''' <summary>
        ''' Bin carries a name, an item count and an array of name/value parameters, all as strings.
        ''' </summary>
        Private binNameField As String
        
        Private binItemCountField As String
        
        Private binParameterField() As BinBinParameter
        
        '''<remarks/>
        Public Property BinName() As String
            Get
                Return Me.binNameField
            End Get
            Set
                Me.binNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property BinItemCount() As String
            Get
                ' BinItemCount is marked positiveInteger, so the schema expects at least 1, but as
                ' a String it holds whatever text is assigned, and nothing in this class rejects
                ' "0" or "".
                Return Me.binItemCountField
            End Get
            Set
                Me.binItemCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BinParameter")>  _
        Public Property BinParameter() As BinBinParameter()
            Get
                ' BinParameter entries are repeated BinParameter elements. Finding one by Name
                ' means scanning the array, and duplicate names are kept as separate entries.
                Return Me.binParameterField
            End Get
            Set
                Me.binParameterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class BinBinParameter
        
        ''' <summary>
        ''' BinBinParameter is a bare Name/Value pair of strings, with no check that either one is
        ''' present.
        ''' </summary>
        Private nameField As String
        
        Private valueField As String
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ItemLookup
        
        ''' <summary>
        ''' ItemLookup is the outgoing envelope: six string settings, then one Shared request and an
        ''' array of Request entries. The class keeps Shared and Request side by side and never
        ''' copies Shared values into the entries.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' The access key, subscription id and associate tag are plain strings written into the
        ''' serialized message as given. Nothing in this class fills them in or checks them.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Validate and XMLEscaping are strings, not Booleans, so the exact text assigned is sent,
        ''' and "true", "True" and "1" remain different values.
        ''' </summary>
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared is bracketed because it is a Visual Basic keyword. The brackets are not part of
        ''' the name, so XmlSerializer still reads and writes an element called Shared.
        ''' </summary>
        Private sharedField As ItemLookupRequest
        
        ''' <summary>
        ''' Each Request entry is written as a sibling Request element under ItemLookup. An array of
        ''' two yields two Request elements, and a Nothing array yields none.
        ''' </summary>
        Private requestField() As ItemLookupRequest
        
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
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As ItemLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ItemLookupResponse
        
        ''' <summary>
        ''' ItemLookupResponse holds an OperationRequest and an Items array filled from repeated
        ''' Items elements, so a response with two Items elements gives an array of Length 2.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private itemsField() As Items
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                ' OperationRequest is a single reference that stays Nothing if the response lacked
                ' that element.
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class BrowseNodeLookup
        
        ''' <summary>
        ''' BrowseNodeLookup repeats ItemLookup's six settings field for field, differing only in
        ''' using BrowseNodeLookupRequest for Shared and Request. The four envelope classes share no
        ''' base type, so a setting added to one has to be repeated in each to keep them alike.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As BrowseNodeLookupRequest
        
        Private requestField() As BrowseNodeLookupRequest
        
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
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As BrowseNodeLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class BrowseNodeLookupResponse
        
        ''' <summary>
        ''' The response counterpart of BrowseNodeLookup: an OperationRequest plus a BrowseNodes
        ''' array filled from repeated BrowseNodes elements.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private browseNodesField() As BrowseNodes
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListSearch
        
        ''' <summary>
        ''' ListSearch follows the same envelope layout with ListSearchRequest, and its response
        ''' carries Lists rather than Items.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As ListSearchRequest
        
        Private requestField() As ListSearchRequest
        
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
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As ListSearchRequest
            Get
                ' The Shared instance is stored by reference. If one ListSearchRequest is used
                ' both as Shared and as a Request entry, both point to the same object, so an edit
                ' shows up in both places.
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListSearchRequest()
            Get
                ' There is no size limit here, and any number of entries set is written as that
                ' many Request elements.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListSearchResponse
        
        ''' <summary>
        ''' ListSearchResponse and ListLookupResponse both hold an array of the same Lists type, so
        ''' one routine that reads Lists can serve both operations.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private listsField() As Lists
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Lists
        
        ''' <summary>
        ''' Lists is one result group: a Request object, the result totals and the List records.
        ''' </summary>
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private listField() As List
        
        '''<remarks/>
        Public Property Request() As Request
            Get
                ' This Request is a single object, unlike the Request arrays on the envelopes, and
                ' it is Nothing when absent.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                ' TotalResults is text, so "42" must be parsed before use. TotalPages is given
                ' separately and is not computed from TotalResults here.
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("List")>  _
        Public Property List() As List()
            Get
                ' Each List entry is a List element directly under Lists, and nothing ties
                ' List.Length to TotalResults. A path such as
                ' ListSearchResponse.Lists(0).List(0).ListItem walks the full chain, and any step
                ' may be Nothing.
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListLookup
        
        ''' <summary>
        ''' ListLookup is the same envelope again, using ListLookupRequest for Shared and Request.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As ListLookupRequest
        
        Private requestField() As ListLookupRequest
        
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
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As ListLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class ListLookupResponse
        
        ''' <summary>
        ''' ListLookupResponse has the same shape as ListSearchResponse: an OperationRequest and a
        ''' Lists array.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private listsField() As Lists
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
        Public Property Lists() As Lists()
            Get
                ' The Lists array comes from repeated Lists elements, so check it for Nothing and
                ' check its Length before indexing Lists(0).
                Return Me.listsField
            End Get
            Set
                Me.listsField = value
            End Set
        End Property
    End Class
    
End Namespace
