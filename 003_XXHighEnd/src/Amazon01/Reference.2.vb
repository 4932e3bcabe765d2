' Defines the XML data shapes for AWSECommerceService requests and replies, all bound to the
' 2008-06-26 namespace so that XmlSerializer can turn them into elements and read them back. Each
' class only holds data: every property reads or writes one private backing field with no checks,
' defaults or conversions, so whatever a caller stores is what gets serialized. Optional value
' members come in pairs, the value plus an XmlIgnore'd Specified flag that the serializer checks
' to decide whether the element is written and sets when it reads one. Array properties marked
' XmlElement become one repeated element per item with no wrapper, while those marked XmlArrayItem
' sit inside a wrapper element named after the property. The classes link by reference:
' HelpResponse holds an OperationRequest, and a TransactionItem can hold further TransactionItem
' objects as children.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports ArgumentsArgument = XXHighEnd.Amazon90.ArgumentsArgument
Imports SimilarityLookupRequestSimilarityType = XXHighEnd.Amazon90.SimilarityLookupRequestSimilarityType
Imports XXHighEnd.AmazonECS2009

Namespace Amazon01
    
    ''' <summary>
    ''' Parameters for fetching a cart. The XmlType namespace puts every element of this class in
    ''' the 2008-06-26 namespace, and NotInheritable stops subclasses from adding members the
    ''' serializer would also have to map.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartGetRequest
        
        ''' <summary>
        ''' Strings start as Nothing, and XmlSerializer writes no element for a Nothing string, so
        ''' an unset CartId leaves the element out instead of sending an empty one.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Stored and sent exactly as set; nothing in this class computes, checks or ties this
        ''' value to CartId.
        ''' </summary>
        Private hMACField As String
        
        ''' <summary>
        ''' Typed as String, not Boolean, so any text passes through unchanged; it has no Specified
        ''' flag, so leaving it Nothing is the only way to omit it.
        ''' </summary>
        Private mergeCartField As String
        
        ''' <summary>
        ''' Holds the caller's array itself; the setter keeps the reference it is given, so later
        ''' edits to that array are what gets serialized.
        ''' </summary>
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
        ''' XmlElement on an array property writes one ResponseGroup element per item with no
        ''' wrapper: {"Request","Items"} produces two sibling ResponseGroup elements, and Nothing or
        ''' an empty array produces none.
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
    ''' Parameters for a similarity lookup. Its three optional value members (Condition,
    ''' DeliveryMethod, SimilarityType) each have a matching Specified flag that decides whether the
    ''' member is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SimilarityLookupRequest
        
        ''' <summary>
        ''' Written only while conditionFieldSpecified is True; while the flag is False, whatever
        ''' value sits here has no effect on the output.
        ''' </summary>
        Private conditionField As Condition
        
        ''' <summary>
        ''' Starts False, and setting Condition does not change it, so a caller who sets Condition
        ''' alone still sends no Condition element.
        ''' </summary>
        Private conditionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with deliveryMethodFieldSpecified in the same way Condition is paired with its
        ''' flag.
        ''' </summary>
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' Several item identifiers can be carried at once; each array entry becomes its own ItemId
        ''' element.
        ''' </summary>
        Private itemIdField() As String
        
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Kept separately from the ItemId array; the two arrays are not linked, and their lengths
        ''' need not match.
        ''' </summary>
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        ''' <summary>
        ''' The type comes from the alias at the top of the file, so it resolves to the Amazon90
        ''' definition.
        ''' </summary>
        Private similarityTypeField As SimilarityLookupRequestSimilarityType
        
        Private similarityTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Must be set together with ConditionSpecified: Condition = x with ConditionSpecified =
        ''' True writes the element, but Condition = x on its own writes nothing.
        ''' </summary>
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own; XmlSerializer still finds
        ''' it by the name Condition plus Specified and uses it to decide whether Condition is
        ''' written. When a reply is read, the flag is set to True if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same naming convention as ConditionSpecified; if the property were renamed, the
        ''' serializer would stop treating it as DeliveryMethod's flag and would write
        ''' DeliveryMethod every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serialized element name is given explicitly, so renaming the property would not
        ''' change the XML, while removing the attribute would wrap the items in an ItemId array
        ''' element instead of repeating them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain optional string with no Specified flag: Nothing omits the element, and an empty
        ''' string writes an empty element.
        ''' </summary>
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text sent unchanged; the class does not limit it to any set of sort keys.
        ''' </summary>
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property SimilarityType() As SimilarityLookupRequestSimilarityType
            Get
                Return Me.similarityTypeField
            End Get
            Set
                Me.similarityTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls SimilarityType only; leaving it False while SimilarityType is set sends the
        ''' request without a similarity type.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SimilarityTypeSpecified() As Boolean
            Get
                Return Me.similarityTypeFieldSpecified
            End Get
            Set
                Me.similarityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for looking up one customer's content, with separate paging values for reviews
    ''' and for tags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CustomerContentLookupRequest
        
        Private customerIdField As String
        
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Carries a page number as text so that it matches the schema's positiveInteger type; the
        ''' field itself accepts any string.
        ''' </summary>
        Private reviewPageField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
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
        
        ''' <summary>
        ''' DataType gives the XML schema type, but because the property is a String, this class
        ''' does not reject values such as "0" or "abc"; a value such as "2" is written as the text
        ''' 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ReviewPage() As String
            Get
                Return Me.reviewPageField
            End Get
            Set
                Me.reviewPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another positiveInteger page value, separate from ReviewPage, so reviews and tags can be
        ''' paged independently.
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
        
        ''' <summary>
        ''' Also positiveInteger, so "0" does not fit the schema type even though nothing here
        ''' refuses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text with no DataType, so any string fits the schema type as well as the field.
        ''' </summary>
        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for searching customers, by email, by name, or both, with a page number for the
    ''' results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CustomerContentSearchRequest
        
        ''' <summary>
        ''' Text holding a positiveInteger, written as is; nothing here checks it.
        ''' </summary>
        Private customerPageField As String
        
        ''' <summary>
        ''' Sent unchanged when set; this class does not check the address format.
        ''' </summary>
        Private emailField As String
        
        Private nameField As String
        
        Private responseGroupField() As String
        
        ''' <summary>
        ''' The String type lets any value through, so callers must supply a positive whole number,
        ''' such as "1", for the text to fit the schema type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property CustomerPage() As String
            Get
                Return Me.customerPageField
            End Get
            Set
                Me.customerPageField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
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
        
        ''' <summary>
        ''' Repeated once per item; Nothing and an empty array both produce no element.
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
    ''' Parameters for looking up a list. It has four optional value members (Condition,
    ''' DeliveryMethod, ListType, IsOmitPurchasedItems), and each is written only while its
    ''' Specified partner is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ListLookupRequest
        
        ''' <summary>
        ''' Has the same name and pairing as in SimilarityLookupRequest, but it is a separate field
        ''' on a separate class; setting one request does not affect another.
        ''' </summary>
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private listIdField As String
        
        ''' <summary>
        ''' Ignored on output unless listTypeFieldSpecified is True.
        ''' </summary>
        Private listTypeField As ListLookupRequestListType
        
        ''' <summary>
        ''' False until set, either by the caller or by the serializer when it reads a ListType
        ''' element.
        ''' </summary>
        Private listTypeFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Optional text; Nothing omits the element.
        ''' </summary>
        Private productGroupField As String
        
        ''' <summary>
        ''' Page number held as text for the positiveInteger schema type.
        ''' </summary>
        Private productPageField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        ''' <summary>
        ''' Free text, separate from ReviewSort; each is written as its own element.
        ''' </summary>
        Private sortField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so on its own it cannot tell "not given" from "false"; the
        ''' Specified flag below supplies that third state.
        ''' </summary>
        Private isOmitPurchasedItemsField As Boolean
        
        ''' <summary>
        ''' With IsOmitPurchasedItems: flag False sends nothing; flag True with False sends false;
        ''' flag True with True sends true.
        ''' </summary>
        Private isOmitPurchasedItemsFieldSpecified As Boolean
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain optional string, separate from the other location fields; it has no Specified flag
        ''' because Nothing already means absent.
        ''' </summary>
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set ListTypeSpecified to True as well, or the value stays local and is not serialized.
        ''' </summary>
        Public Property ListType() As ListLookupRequestListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Found by XmlSerializer through its name, ListType plus Specified; XmlIgnore only keeps
        ''' it from being written as an element.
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
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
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
        ''' The String type lets any value through; "3" becomes the text 3, and no range check runs
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ProductPage() As String
            Get
                Return Me.productPageField
            End Get
            Set
                Me.productPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated elements, one per array entry, named ResponseGroup.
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
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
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
        
        ''' <summary>
        ''' Writing True here without also setting IsOmitPurchasedItemsSpecified leaves the element
        ''' out of the XML.
        ''' </summary>
        Public Property IsOmitPurchasedItems() As Boolean
            Get
                Return Me.isOmitPurchasedItemsField
            End Get
            Set
                Me.isOmitPurchasedItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this from becoming an element; it is read and set only through the
        ''' Specified naming convention.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsOmitPurchasedItemsSpecified() As Boolean
            Get
                Return Me.isOmitPurchasedItemsFieldSpecified
            End Get
            Set
                Me.isOmitPurchasedItemsFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for searching lists by owner details such as name, email, city and state. Unlike
    ''' ListLookupRequest, its ListType has no Specified partner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ListSearchRequest
        
        ''' <summary>
        ''' City and State are independent strings; nothing here requires one when the other is
        ''' given.
        ''' </summary>
        Private cityField As String
        
        Private emailField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' Page number as text, typed positiveInteger in the schema.
        ''' </summary>
        Private listPageField As String
        
        ''' <summary>
        ''' Has no Specified flag, so its presence in the output depends only on its own value, not
        ''' on a separate switch.
        ''' </summary>
        Private listTypeField As ListSearchRequestListType
        
        Private nameField As String
        
        Private responseGroupField() As String
        
        Private stateField As String
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other page properties, the attribute describes the XML type while the String
        ''' itself accepts anything.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListPage() As String
            Get
                Return Me.listPageField
            End Get
            Set
                Me.listPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever is stored here is serialized directly; no companion flag needs to be set.
        ''' </summary>
        Public Property ListType() As ListSearchRequestListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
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
        
        ''' <summary>
        ''' One ResponseGroup element per item; the array reference is kept, not copied.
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
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for looking up items by identifier. It has several independent paging values
    ''' (offers, reviews, tags, variations, related items) and three optional value members gated by
    ''' Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ItemLookupRequest
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain text with no DataType, so neither the field nor the schema type limits its format.
        ''' </summary>
        Private futureLaunchDateField As String
        
        ''' <summary>
        ''' Ignored on output unless idTypeFieldSpecified is True.
        ''' </summary>
        Private idTypeField As ItemLookupRequestIdType
        
        ''' <summary>
        ''' Set to True by the serializer when a read element carries IdType, and by callers who
        ''' want IdType written.
        ''' </summary>
        Private idTypeFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Page number as text, typed positiveInteger in the schema.
        ''' </summary>
        Private offerPageField As String
        
        ''' <summary>
        ''' Repeated ItemId elements, one per array entry; this class does not remove duplicates.
        ''' </summary>
        Private itemIdField() As String
        
        Private responseGroupField() As String
        
        Private reviewPageField As String
        
        Private reviewSortField As String
        
        Private searchIndexField As String
        
        Private searchInsideKeywordsField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        ''' <summary>
        ''' Unlike the other page fields, it has no positiveInteger DataType, so its schema type is
        ''' plain string.
        ''' </summary>
        Private variationPageField As String
        
        ''' <summary>
        ''' Also lacks a DataType, so its schema type is plain string like VariationPage.
        ''' </summary>
        Private relatedItemPageField As String
        
        ''' <summary>
        ''' Each entry becomes its own RelationshipType element.
        ''' </summary>
        Private relationshipTypeField() As String
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property FutureLaunchDate() As String
            Get
                Return Me.futureLaunchDateField
            End Get
            Set
                Me.futureLaunchDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has no effect on the XML unless IdTypeSpecified is True.
        ''' </summary>
        Public Property IdType() As ItemLookupRequestIdType
            Get
                Return Me.idTypeField
            End Get
            Set
                Me.idTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read by XmlSerializer through the IdType plus Specified naming convention; XmlIgnore
        ''' stops it from being written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdTypeSpecified() As Boolean
            Get
                Return Me.idTypeFieldSpecified
            End Get
            Set
                Me.idTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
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
        
        ''' <summary>
        ''' The String type lets any value through; a value such as "1" is sent as the text 1, and
        ''' non-numeric text is not refused here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property OfferPage() As String
            Get
                Return Me.offerPageField
            End Get
            Set
                Me.offerPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is given explicitly, so the property name can change without changing
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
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
        
        ''' <summary>
        ''' Separate from OfferPage and TagPage; each paging value is written as its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ReviewPage() As String
            Get
                Return Me.reviewPageField
            End Get
            Set
                Me.reviewPageField = value
            End Set
        End Property
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set
                Me.searchIndexField = value
            End Set
        End Property
        
        Public Property SearchInsideKeywords() As String
            Get
                Return Me.searchInsideKeywordsField
            End Get
            Set
                Me.searchInsideKeywordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' positiveInteger in the schema, held as text here.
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
        
        ''' <summary>
        ''' Carries a count, not a page, but is held as text and marked positiveInteger like the
        ''' page fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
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
        
        ''' <summary>
        ''' Any text is stored and written unchanged.
        ''' </summary>
        Public Property VariationPage() As String
            Get
                Return Me.variationPageField
            End Get
            Set
                Me.variationPageField = value
            End Set
        End Property
        
        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name keeps each array entry as a bare RelationshipType element with
        ''' no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelationshipType")>  _
        Public Property RelationshipType() As String()
            Get
                Return Me.relationshipTypeField
            End Get
            Set
                Me.relationshipTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for searching items. Most criteria are optional strings that are left out of the
    ''' XML while Nothing; Availability, Condition and DeliveryMethod are written only while their
    ''' Specified flags are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ItemSearchRequest
        
        Private actorField As String
        
        Private artistField As String
        
        ''' <summary>
        ''' Ignored on output unless availabilityFieldSpecified is True.
        ''' </summary>
        Private availabilityField As ItemSearchRequestAvailability
        
        Private availabilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A typed array rather than strings; each entry becomes its own AudienceRating element.
        ''' </summary>
        Private audienceRatingField() As AudienceRating
        
        Private authorField As String
        
        Private brandField As String
        
        Private browseNodeField As String
        
        Private cityField As String
        
        Private composerField As String
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private conductorField As String
        
        ''' <summary>
        ''' Held as text and typed positiveInteger in the schema.
        ''' </summary>
        Private countField As String
        
        Private cuisineField As String
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        Private directorField As String
        
        Private futureLaunchDateField As String
        
        Private iSPUPostalCodeField As String
        
        Private itemPageField As String
        
        Private keywordsField As String
        
        Private manufacturerField As String
        
        ''' <summary>
        ''' Typed nonNegativeInteger, unlike the positiveInteger page fields, so "0" fits the schema
        ''' type here.
        ''' </summary>
        Private maximumPriceField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Independent of MaximumPrice: MinimumPrice "2000" with MaximumPrice "1500" is stored and
        ''' sent without complaint, because no ordering is checked.
        ''' </summary>
        Private minimumPriceField As String
        
        Private musicLabelField As String
        
        Private neighborhoodField As String
        
        Private orchestraField As String
        
        Private postalCodeField As String
        
        Private powerField As String
        
        Private publisherField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        ''' <summary>
        ''' Free text; nothing here ties it to the other criteria.
        ''' </summary>
        Private searchIndexField As String
        
        Private sortField As String
        
        Private stateField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        ''' <summary>
        ''' Any text is stored and sent unchanged.
        ''' </summary>
        Private textStreamField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Plain text, with no date type applied by this class.
        ''' </summary>
        Private releaseDateField As String
        
        Public Property Actor() As String
            Get
                Return Me.actorField
            End Get
            Set
                Me.actorField = value
            End Set
        End Property
        
        Public Property Artist() As String
            Get
                Return Me.artistField
            End Get
            Set
                Me.artistField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set AvailabilitySpecified to True as well, or this value is not serialized.
        ''' </summary>
        Public Property Availability() As ItemSearchRequestAvailability
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Found by name as Availability's Specified partner; XmlIgnore keeps the flag itself out
        ''' of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AvailabilitySpecified() As Boolean
            Get
                Return Me.availabilityFieldSpecified
            End Get
            Set
                Me.availabilityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated AudienceRating elements; Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AudienceRating")>  _
        Public Property AudienceRating() As AudienceRating()
            Get
                Return Me.audienceRatingField
            End Get
            Set
                Me.audienceRatingField = value
            End Set
        End Property
        
        Public Property Author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        Public Property Brand() As String
            Get
                Return Me.brandField
            End Get
            Set
                Me.brandField = value
            End Set
        End Property
        
        Public Property BrowseNode() As String
            Get
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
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
        
        Public Property Composer() As String
            Get
                Return Me.composerField
            End Get
            Set
                Me.composerField = value
            End Set
        End Property
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property Conductor() As String
            Get
                Return Me.conductorField
            End Get
            Set
                Me.conductorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type is positiveInteger, but the String type leaves "0" unchecked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property Cuisine() As String
            Get
                Return Me.cuisineField
            End Get
            Set
                Me.cuisineField = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property Director() As String
            Get
                Return Me.directorField
            End Get
            Set
                Me.directorField = value
            End Set
        End Property
        
        Public Property FutureLaunchDate() As String
            Get
                Return Me.futureLaunchDateField
            End Get
            Set
                Me.futureLaunchDateField = value
            End Set
        End Property
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Page number as text; callers supply values such as "1" or "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ItemPage() As String
            Get
                Return Me.itemPageField
            End Get
            Set
                Me.itemPageField = value
            End Set
        End Property
        
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property
        
        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger in the schema, so "0" fits the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MaximumPrice() As String
            Get
                Return Me.maximumPriceField
            End Get
            Set
                Me.maximumPriceField = value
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
        
        ''' <summary>
        ''' Also nonNegativeInteger; nothing compares it with MaximumPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MinimumPrice() As String
            Get
                Return Me.minimumPriceField
            End Get
            Set
                Me.minimumPriceField = value
            End Set
        End Property
        
        Public Property MusicLabel() As String
            Get
                Return Me.musicLabelField
            End Get
            Set
                Me.musicLabelField = value
            End Set
        End Property
        
        Public Property Neighborhood() As String
            Get
                Return Me.neighborhoodField
            End Get
            Set
                Me.neighborhoodField = value
            End Set
        End Property
        
        Public Property Orchestra() As String
            Get
                Return Me.orchestraField
            End Get
            Set
                Me.orchestraField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property Power() As String
            Get
                Return Me.powerField
            End Get
            Set
                Me.powerField = value
            End Set
        End Property
        
        Public Property Publisher() As String
            Get
                Return Me.publisherField
            End Get
            Set
                Me.publisherField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is given explicitly; each array entry is written as its own
        ''' ResponseGroup element.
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
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set
                Me.searchIndexField = value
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
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Page value as text, separate from ItemPage.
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
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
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
        
        Public Property TextStream() As String
            Get
                Return Me.textStreamField
            End Get
            Set
                Me.textStreamField = value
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
        
        Public Property ReleaseDate() As String
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bracketed because Property is a Visual Basic keyword; the brackets only let the name be used
    ''' and do not change the XML name. AnonymousType means the schema type has no name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class [Property]
        
        ''' <summary>
        ''' Name and Value are independent strings; nothing links or checks them as a pair.
        ''' </summary>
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
    
    ''' <summary>
    ''' One line of a transaction. It can nest further TransactionItem objects through
    ''' ChildTransactionItems, so the data forms a tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionItem
        
        Private transactionItemIdField As String
        
        ''' <summary>
        ''' Held as text, not a number, so it is written exactly as stored.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' A reference to a Price object; setting it stores that object, so changes to it later
        ''' show up here.
        ''' </summary>
        Private unitPriceField As Price
        
        ''' <summary>
        ''' Stored independently of UnitPrice and Quantity: with Quantity "3", nothing here computes
        ''' or checks TotalPrice against three times UnitPrice.
        ''' </summary>
        Private totalPriceField As Price
        
        Private aSINField As String
        
        ''' <summary>
        ''' Holds child items of the same type, which can themselves have children; the depth is
        ''' limited only by the data.
        ''' </summary>
        Private childTransactionItemsField() As TransactionItem
        
        Public Property TransactionItemId() As String
            Get
                Return Me.transactionItemIdField
            End Get
            Set
                Me.transactionItemIdField = value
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
        
        Public Property UnitPrice() As Price
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        Public Property TotalPrice() As Price
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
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
        
        ''' <summary>
        ''' XmlArrayItem wraps the children in a ChildTransactionItems element holding one
        ''' TransactionItem element each. IsNullable False means Nothing entries are not written as
        ''' nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property ChildTransactionItems() As TransactionItem()
            Get
                Return Me.childTransactionItemsField
            End Get
            Set
                Me.childTransactionItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply to a help request: the echoed OperationRequest plus any number of Information
    ''' entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class HelpResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Holds every Information element the reply contains; this class never fills it itself.
        ''' </summary>
        Private informationField() As Information
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped: each Information element sits directly under the response, with no
        ''' surrounding list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Information")>  _
        Public Property Information() As Information()
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request metadata returned with a reply, including headers, arguments, errors and processing
    ''' time. The array members use wrapper elements with named items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class OperationRequest
        
        ''' <summary>
        ''' Filled from a wrapper HTTPHeaders element holding Header items.
        ''' </summary>
        Private hTTPHeadersField() As HTTPHeadersHeader
        
        Private requestIdField As String
        
        ''' <summary>
        ''' ArgumentsArgument resolves through the alias to the Amazon90 type.
        ''' </summary>
        Private argumentsField() As ArgumentsArgument
        
        ''' <summary>
        ''' Nothing when the reply had no Errors element, so callers must check for Nothing before
        ''' looping.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        ''' <summary>
        ''' A Single with a Specified partner, so a reply that lacks the element leaves this at 0
        ''' and the flag False, and the two cases can be told apart.
        ''' </summary>
        Private requestProcessingTimeField As Single
        
        Private requestProcessingTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Items are read from, and written as, Header elements inside an HTTPHeaders wrapper;
        ''' IsNullable False means Nothing entries get no nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Header", IsNullable:=false)>  _
        Public Property HTTPHeaders() As HTTPHeadersHeader()
            Get
                Return Me.hTTPHeadersField
            End Get
            Set
                Me.hTTPHeadersField = value
            End Set
        End Property
        
        Public Property RequestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper Arguments element with one Argument element per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Argument", IsNullable:=false)>  _
        Public Property Arguments() As ArgumentsArgument()
            Get
                Return Me.argumentsField
            End Get
            Set
                Me.argumentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper Errors element with one Error element per entry; an empty wrapper and a missing
        ''' one can both leave the array without items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check RequestProcessingTimeSpecified first; when it is False, the 0 here means "not
        ''' reported", not zero time.
        ''' </summary>
        Public Property RequestProcessingTime() As Single
            Get
                Return Me.requestProcessingTimeField
            End Get
            Set
                Me.requestProcessingTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True during reading when the element is present; XmlIgnore keeps the flag itself
        ''' out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestProcessingTimeSpecified() As Boolean
            Get
                Return Me.requestProcessingTimeFieldSpecified
            End Get
            Set
                Me.requestProcessingTimeFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
