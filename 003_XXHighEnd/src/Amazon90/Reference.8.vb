' Declares the types used to talk to a remote e-commerce SOAP service, in two namespaces. Amazon90
' holds enums and handler delegates. AmazonECS2009 holds a service contract interface and the
' enums its request and response messages use. A WCF channel built from the interface sends each
' request message under its SOAP action and returns the deserialized reply. Nothing here has logic
' of its own: XmlSerializer writes and reads each enum member as its name, or as its XmlEnum text
' where one is given, and Option Strict Off permits implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02

Namespace Amazon90
    
    ''' <summary>
    ''' The XML text of each member is its name, "Open" or "Closed", so renaming a member changes
    ''' what goes over the wire. AnonymousType:=true means the schema type is declared inline on its
    ''' element rather than as a named global type. The AmazonECS2009 enum of the same name is a
    ''' separate type in another XML namespace; values must be converted between the two, not
    ''' shared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public Enum SellerListingSearchRequestOfferStatus
        
        Open
        
        Closed
    End Enum
    
    ''' <summary>
    ''' Handler shape for a completion notification: an Object sender, which handlers must cast
    ''' themselves, plus a SellerLookupCompletedEventArgs. Any method with this exact signature can
    ''' be attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SellerLookupCompletedEventHandler(ByVal sender As Object, ByVal e As SellerLookupCompletedEventArgs)
    
    ''' <summary>
    ''' Same sender-and-args shape as the SellerLookup handler, but it receives a
    ''' SimilarityLookupCompletedEventArgs, so handlers are not interchangeable between the two
    ''' operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SimilarityLookupCompletedEventHandler(ByVal sender As Object, ByVal e As SimilarityLookupCompletedEventArgs)
    
    ''' <summary>
    ''' Serialized by name as "Intersection" or "Random". Underlying integers follow declaration
    ''' order, 0 and 1, so inserting a member above Random changes Random's numeric value for any
    ''' code that stores it as an integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public Enum SimilarityLookupRequestSimilarityType
        
        Intersection
        
        Random
    End Enum
    
    ''' <summary>
    ''' Completion handler signature for tag lookups; only the event-args type differs from the
    ''' other delegates in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub TagLookupCompletedEventHandler(ByVal sender As Object, ByVal e As TagLookupCompletedEventArgs)
    
    ''' <summary>
    ''' Completion handler signature for transaction lookups, taking a
    ''' TransactionLookupCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub TransactionLookupCompletedEventHandler(ByVal sender As Object, ByVal e As TransactionLookupCompletedEventArgs)
    
End Namespace

Namespace AmazonECS2009
    
    ''' <summary>
    ''' ConfigurationName is the key used to match a client endpoint's contract in application
    ''' configuration, so renaming it breaks that match. Namespace sets the XML namespace of the
    ''' operation messages. Every operation below has the same settings. XmlSerializerFormat makes
    ''' WCF use XmlSerializer, which honours the System.Xml.Serialization attributes on the message
    ''' and enum types. ReplyAction "*" accepts a reply whatever its action header. ServiceKnownType
    ''' registers the TransactionItem and Property array types so they can be serialized where a
    ''' declared member type does not name them.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", ConfigurationName:="AmazonECS2009.AWSECommerceServicePortType")>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface AWSECommerceServicePortType
        
        ''' <summary>
        ''' Each method is a synchronous call: it blocks until the reply is deserialized. In WCF a
        ''' SOAP fault or transport failure is raised as an exception rather than returned. The
        ''' Action string is sent as the SOAP action header, and the service uses it to route the
        ''' request to the Help operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/Help", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function Help(ByVal request As XXHighEnd.AmazonECS2009.HelpRequest1) As XXHighEnd.AmazonECS2009.HelpResponse1
        
        ''' <summary>
        ''' The request goes out as one message object and comes back as one response object, the
        ''' same request/response pairing as every other operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/ItemSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function ItemSearch(ByVal request As XXHighEnd.AmazonECS2009.ItemSearchRequest1) As XXHighEnd.AmazonECS2009.ItemSearchResponse1
        
        ''' <summary>
        ''' Lookup by identifier. ItemLookupRequestIdType below lists the identifier kinds that can
        ''' be serialized for such requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/ItemLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function ItemLookup(ByVal request As XXHighEnd.AmazonECS2009.ItemLookupRequest1) As XXHighEnd.AmazonECS2009.ItemLookupResponse1
        
        ''' <summary>
        ''' Changing an Action string here without the service changing it too sends the request to
        ''' an unknown action, which the service rejects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/BrowseNodeLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function BrowseNodeLookup(ByVal request As XXHighEnd.AmazonECS2009.BrowseNodeLookupRequest1) As XXHighEnd.AmazonECS2009.BrowseNodeLookupResponse1
        
        ''' <summary>
        ''' ListSearchRequestListType, not ListListType, supplies this operation's list kinds; it
        ''' has no Listmania member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/ListSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function ListSearch(ByVal request As XXHighEnd.AmazonECS2009.ListSearchRequest1) As XXHighEnd.AmazonECS2009.ListSearchResponse1
        
        ''' <summary>
        ''' ListLookupRequestListType lists the same four names as ListListType but in a different
        ''' order, so their integer values differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/ListLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function ListLookup(ByVal request As XXHighEnd.AmazonECS2009.ListLookupRequest1) As XXHighEnd.AmazonECS2009.ListLookupResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CustomerContentSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CustomerContentSearch(ByVal request As XXHighEnd.AmazonECS2009.CustomerContentSearchRequest1) As XXHighEnd.AmazonECS2009.CustomerContentSearchResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CustomerContentLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CustomerContentLookup(ByVal request As XXHighEnd.AmazonECS2009.CustomerContentLookupRequest1) As XXHighEnd.AmazonECS2009.CustomerContentLookupResponse1
        
        ''' <summary>
        ''' SimilarityLookupRequestSimilarityType in this namespace supplies the similarity mode for
        ''' this operation's messages. The same-named Amazon90 enum serializes into a different XML
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/SimilarityLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function SimilarityLookup(ByVal request As XXHighEnd.AmazonECS2009.SimilarityLookupRequest1) As XXHighEnd.AmazonECS2009.SimilarityLookupResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/SellerLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function SellerLookup(ByVal request As XXHighEnd.AmazonECS2009.SellerLookupRequest1) As XXHighEnd.AmazonECS2009.SellerLookupResponse1
        
        ''' <summary>
        ''' The cart operations run from here through CartClear. Each is an independent call, so any
        ''' cart state lives with the service, not in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CartGet", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CartGet(ByVal request As XXHighEnd.AmazonECS2009.CartGetRequest1) As XXHighEnd.AmazonECS2009.CartGetResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CartAdd", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CartAdd(ByVal request As XXHighEnd.AmazonECS2009.CartAddRequest1) As XXHighEnd.AmazonECS2009.CartAddResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CartCreate", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CartCreate(ByVal request As XXHighEnd.AmazonECS2009.CartCreateRequest1) As XXHighEnd.AmazonECS2009.CartCreateResponse1
        
        ''' <summary>
        ''' CartModifyRequestItemAction supplies the MoveToCart and SaveForLater values that item
        ''' entries of a modify request can carry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CartModify", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CartModify(ByVal request As XXHighEnd.AmazonECS2009.CartModifyRequest1) As XXHighEnd.AmazonECS2009.CartModifyResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/CartClear", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function CartClear(ByVal request As XXHighEnd.AmazonECS2009.CartClearRequest1) As XXHighEnd.AmazonECS2009.CartClearResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/TransactionLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function TransactionLookup(ByVal request As XXHighEnd.AmazonECS2009.TransactionLookupRequest1) As XXHighEnd.AmazonECS2009.TransactionLookupResponse1
        
        ''' <summary>
        ''' SellerListingSearchRequestOfferStatus in this namespace filters listings by Open or
        ''' Closed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/SellerListingSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function SellerListingSearch(ByVal request As XXHighEnd.AmazonECS2009.SellerListingSearchRequest1) As XXHighEnd.AmazonECS2009.SellerListingSearchResponse1
        
        ''' <summary>
        ''' SellerListingLookupRequestIdType selects how the identifier in this request is
        ''' interpreted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/SellerListingLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function SellerListingLookup(ByVal request As XXHighEnd.AmazonECS2009.SellerListingLookupRequest1) As XXHighEnd.AmazonECS2009.SellerListingLookupResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/TagLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function TagLookup(ByVal request As XXHighEnd.AmazonECS2009.TagLookupRequest1) As XXHighEnd.AmazonECS2009.TagLookupResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/VehicleSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function VehicleSearch(ByVal request As XXHighEnd.AmazonECS2009.VehicleSearchRequest1) As XXHighEnd.AmazonECS2009.VehicleSearchResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/VehiclePartSearch", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function VehiclePartSearch(ByVal request As XXHighEnd.AmazonECS2009.VehiclePartSearchRequest1) As XXHighEnd.AmazonECS2009.VehiclePartSearchResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/VehiclePartLookup", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function VehiclePartLookup(ByVal request As XXHighEnd.AmazonECS2009.VehiclePartLookupRequest1) As XXHighEnd.AmazonECS2009.VehiclePartLookupResponse1
        
        ''' <summary>
        ''' Unlike the other operations, the parameter type has no "1" suffix
        ''' (MultiOperationRequest) while the return type does, so callers must construct
        ''' MultiOperationRequest here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://soap.amazon.com/MultiOperation", ReplyAction:="*"), System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TransactionItem())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([Property]()))>  _
        Function MultiOperation(ByVal request As XXHighEnd.AmazonECS2009.MultiOperationRequest) As XXHighEnd.AmazonECS2009.MultiOperationResponse1
    End Interface
    
    ''' <summary>
    ''' Identifiers cannot contain "-" or begin with a digit, so XmlEnum supplies the wire text for
    ''' those members. For example, PG13 is written as "PG-13" and Item12 as "12". Reading "PG-13"
    ''' yields PG13, but reading "PG13" matches no member and XmlSerializer throws during
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum AudienceRating
        
        G
        
        PG
        
        ''' <summary>
        ''' The wire text is "PG-13"; the member name PG13 never appears in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("PG-13")>  _
        PG13
        
        R
        
        <System.Xml.Serialization.XmlEnumAttribute("NC-17")>  _
        NC17
        
        NR
        
        Unrated
        
        ''' <summary>
        ''' Item6 through Item18 stand for the bare numeric ratings "6", "12", "16" and "18". Their
        ''' integer values come from declaration order (7 to 10), not from those numbers, so casting
        ''' 12 to AudienceRating does not give Item12.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
        
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
        
        <System.Xml.Serialization.XmlEnumAttribute("18")>  _
        Item18
        
        ''' <summary>
        ''' FamilyViewing carries no XmlEnum, so its XML text is its name.
        ''' </summary>
        FamilyViewing
    End Enum
    
    ''' <summary>
    ''' Two member names form the entire allowed set; any other XML text fails to deserialize into
    ''' this enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum CartModifyRequestItemAction
        
        MoveToCart
        
        SaveForLater
    End Enum
    
    ''' <summary>
    ''' Underlying values follow declaration order: All is 0, New 1, Used 2, Collectible 3,
    ''' Refurbished 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum Condition
        
        All
        
        ''' <summary>
        ''' Brackets are needed because New is a Visual Basic keyword. XmlSerializer still writes
        ''' the plain text "New".
        ''' </summary>
        [New]
        
        Used
        
        Collectible
        
        Refurbished
    End Enum
    
    ''' <summary>
    ''' Serialized by name as "Operation" or "ResponseGroup".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum HelpRequestHelpType
        
        Operation
        
        ResponseGroup
    End Enum
    
    ''' <summary>
    ''' Member names are written unchanged, so the XML text is upper-case, e.g. "ASIN" or "EAN".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum ItemLookupRequestIdType
        
        ASIN
        
        UPC
        
        SKU
        
        EAN
        
        ISBN
    End Enum
    
    ''' <summary>
    ''' Here WeddingRegistry is 1 and Listmania 3. In ListLookupRequestListType, WeddingRegistry is
    ''' 2 and Listmania 1, so an integer cast between the two enums maps WeddingRegistry to
    ''' BabyRegistry. Convert by name instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum ListListType
        
        WishList
        
        WeddingRegistry
        
        BabyRegistry
        
        Listmania
    End Enum
    
    ''' <summary>
    ''' The order is WishList 0, Listmania 1, WeddingRegistry 2, BabyRegistry 3. Names match
    ''' ListListType, so converting with the member name gives the right value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum ListLookupRequestListType
        
        WishList
        
        Listmania
        
        WeddingRegistry
        
        BabyRegistry
    End Enum
    
    ''' <summary>
    ''' This enum has only three members. Converting ListListType.Listmania to it by name finds no
    ''' match and fails, and an integer cast of 3 gives an undefined value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum ListSearchRequestListType
        
        WishList
        
        WeddingRegistry
        
        BabyRegistry
    End Enum
    
    ''' <summary>
    ''' Exchange and Listing appear only in this identifier enum; ASIN and SKU also exist in
    ''' ItemLookupRequestIdType, but that is a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum SellerListingLookupRequestIdType
        
        Exchange
        
        Listing
        
        ASIN
        
        SKU
    End Enum
    
    ''' <summary>
    ''' Same members and values as the Amazon90 enum of this name, but bound to this namespace's XML
    ''' namespace. The two types are not assignable to each other without an explicit conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum SellerListingSearchRequestOfferStatus
        
        Open
        
        Closed
    End Enum
    
    ''' <summary>
    ''' Duplicates the Amazon90 similarity enum for this namespace's messages. Both hold
    ''' Intersection 0 and Random 1, so an integer cast between them keeps the meaning while the
    ''' members stay in this order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", AnonymousType:=true)>  _
    Public Enum SimilarityLookupRequestSimilarityType
        
        Intersection
        
        Random
    End Enum
    
End Namespace
