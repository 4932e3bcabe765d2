' Holds the reply types for a remote web service: a container for the replies to a batched
' request, and one completion-event argument class for each asynchronous operation. XmlSerializer
' fills the container from the reply body, matching each public property to a child element, so
' any operation missing from the reply stays Nothing. Code in the same assembly builds a
' completion-argument object from the raw results array, any error, the cancellation flag and the
' caller's user state. A handler then reads Result, which first rethrows a failure or cancellation
' and only then casts element zero to the typed reply. Instances share no state with each other.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace Amazon90
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class MultiOperationResponse
        
        ''' <summary>
        ''' Backing store for OperationRequest. Like every field below, it starts as Nothing and
        ''' stays that way unless the serializer or a caller assigns it. Because the class is marked
        ''' Serializable, binary serialization writes these private fields by name, so renaming one
        ''' breaks reading data saved under the old name.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Reply slot for the help operation. It stays Nothing when the reply body has no matching
        ''' element.
        ''' </summary>
        Private helpResponseField As HelpResponse
        
        ''' <summary>
        ''' Reply slot for an item search. It is independent of the item lookup slot below, and both
        ''' may be filled in one reply.
        ''' </summary>
        Private itemSearchResponseField As ItemSearchResponse
        
        Private itemLookupResponseField As ItemLookupResponse
        
        ''' <summary>
        ''' Slots for list search and list lookup. Nothing here requires that only one of them is
        ''' set.
        ''' </summary>
        Private listSearchResponseField As ListSearchResponse
        
        Private listLookupResponseField As ListLookupResponse
        
        ''' <summary>
        ''' Slots for customer-content search and lookup. They follow the same Nothing-when-absent
        ''' rule as the other slots.
        ''' </summary>
        Private customerContentSearchResponseField As CustomerContentSearchResponse
        
        Private customerContentLookupResponseField As CustomerContentLookupResponse
        
        ''' <summary>
        ''' Reply slot for the similarity lookup.
        ''' </summary>
        Private similarityLookupResponseField As SimilarityLookupResponse
        
        Private sellerLookupResponseField As SellerLookupResponse
        
        ''' <summary>
        ''' The five cart fields, from get through clear, are separate slots. A reply may fill any
        ''' mix of them, and nothing in this class links them or checks that they agree.
        ''' </summary>
        Private cartGetResponseField As CartGetResponse
        
        Private cartAddResponseField As CartAddResponse
        
        Private cartCreateResponseField As CartCreateResponse
        
        Private cartModifyResponseField As CartModifyResponse
        
        Private cartClearResponseField As CartClearResponse
        
        ''' <summary>
        ''' Reply slot for the transaction lookup.
        ''' </summary>
        Private transactionLookupResponseField As TransactionLookupResponse
        
        ''' <summary>
        ''' Slots for seller listing search and seller listing lookup. They are kept apart from the
        ''' seller lookup slot above.
        ''' </summary>
        Private sellerListingSearchResponseField As SellerListingSearchResponse
        
        Private sellerListingLookupResponseField As SellerListingLookupResponse
        
        Private tagLookupResponseField As TagLookupResponse
        
        ''' <summary>
        ''' Last reply slot. The fields follow the order of the properties below, although
        ''' XmlSerializer matches elements by property name, not by field order.
        ''' </summary>
        Private browseNodeLookupResponseField As BrowseNodeLookupResponse
        
        ''' <summary>
        ''' Echo of the request section of the reply. XmlSerializer can only reach public read/write
        ''' properties, so each slot is exposed this way. None of the getters or setters validate
        ''' anything.
        ''' </summary>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                ' Stores the caller's reference as it is, without copying. The container and the
                ' caller then share the same object, and later changes to it show through this
                ' property.
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns whatever was last assigned, or Nothing if no help element was read.
        ''' </summary>
        Public Property HelpResponse() As HelpResponse
            Get
                Return Me.helpResponseField
            End Get
            Set
                ' Assigning Nothing clears the slot. On serialization, XmlSerializer then leaves
                ' that element out by default.
                Me.helpResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reply may fill this slot together with any other slot. Callers have to test each
        ''' property for Nothing rather than assume that exactly one is set.
        ''' </summary>
        Public Property ItemSearchResponse() As ItemSearchResponse
            Get
                Return Me.itemSearchResponseField
            End Get
            Set
                ' Plain assignment with no range or type checks beyond the declared property type.
                Me.itemSearchResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read side of the item lookup slot. It is Nothing until deserialization or a caller sets
        ''' it.
        ''' </summary>
        Public Property ItemLookupResponse() As ItemLookupResponse
            Get
                Return Me.itemLookupResponseField
            End Get
            Set
                Me.itemLookupResponseField = value
            End Set
        End Property
        
        Public Property ListSearchResponse() As ListSearchResponse
            Get
                Return Me.listSearchResponseField
            End Get
            Set
                Me.listSearchResponseField = value
            End Set
        End Property
        
        Public Property ListLookupResponse() As ListLookupResponse
            Get
                Return Me.listLookupResponseField
            End Get
            Set
                Me.listLookupResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The customer-content slots behave like the others: read and write with no side effects.
        ''' </summary>
        Public Property CustomerContentSearchResponse() As CustomerContentSearchResponse
            Get
                Return Me.customerContentSearchResponseField
            End Get
            Set
                Me.customerContentSearchResponseField = value
            End Set
        End Property
        
        Public Property CustomerContentLookupResponse() As CustomerContentLookupResponse
            Get
                Return Me.customerContentLookupResponseField
            End Get
            Set
                Me.customerContentLookupResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when the similarity lookup was not part of the batch.
        ''' </summary>
        Public Property SimilarityLookupResponse() As SimilarityLookupResponse
            Get
                Return Me.similarityLookupResponseField
            End Get
            Set
                Me.similarityLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerLookupResponse() As SellerLookupResponse
            Get
                Return Me.sellerLookupResponseField
            End Get
            Set
                Me.sellerLookupResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cart slots start here. Each getter simply returns its own field, so reading one has
        ''' no effect on the others.
        ''' </summary>
        Public Property CartGetResponse() As CartGetResponse
            Get
                Return Me.cartGetResponseField
            End Get
            Set
                Me.cartGetResponseField = value
            End Set
        End Property
        
        Public Property CartAddResponse() As CartAddResponse
            Get
                Return Me.cartAddResponseField
            End Get
            Set
                Me.cartAddResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read side of the cart create slot. Deserialization sets it only when the reply includes
        ''' that element.
        ''' </summary>
        Public Property CartCreateResponse() As CartCreateResponse
            Get
                Return Me.cartCreateResponseField
            End Get
            Set
                Me.cartCreateResponseField = value
            End Set
        End Property
        
        Public Property CartModifyResponse() As CartModifyResponse
            Get
                Return Me.cartModifyResponseField
            End Get
            Set
                Me.cartModifyResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cart clear slot. Setting it does not reset any other cart property.
        ''' </summary>
        Public Property CartClearResponse() As CartClearResponse
            Get
                Return Me.cartClearResponseField
            End Get
            Set
                Me.cartClearResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Transaction lookup slot. It follows the same Nothing-when-absent rule.
        ''' </summary>
        Public Property TransactionLookupResponse() As TransactionLookupResponse
            Get
                Return Me.transactionLookupResponseField
            End Get
            Set
                Me.transactionLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerListingSearchResponse() As SellerListingSearchResponse
            Get
                Return Me.sellerListingSearchResponseField
            End Get
            Set
                Me.sellerListingSearchResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Seller listing lookup slot. It is separate from the seller listing search slot above.
        ''' </summary>
        Public Property SellerListingLookupResponse() As SellerListingLookupResponse
            Get
                Return Me.sellerListingLookupResponseField
            End Get
            Set
                Me.sellerListingLookupResponseField = value
            End Set
        End Property
        
        Public Property TagLookupResponse() As TagLookupResponse
            Get
                Return Me.tagLookupResponseField
            End Get
            Set
                Me.tagLookupResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last slot. Like the rest, it is a pass-through to its field.
        ''' </summary>
        Public Property BrowseNodeLookupResponse() As BrowseNodeLookupResponse
            Get
                Return Me.browseNodeLookupResponseField
            End Get
            Set
                ' Replaces any earlier value. No event or notification is raised.
                Me.browseNodeLookupResponseField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class HelpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the finished call. Result reads only element zero, so for an array such
        ''' as {reply, extra}, Result returns reply and extra is ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create one. The base constructor records the
        ''' exception, the cancellation flag and the user state, which the inherited Error,
        ''' Cancelled and UserState expose unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself, not a copy. Later writes to that array are
            ' therefore visible through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only typed view of the reply. The guard call comes before the array access, so a
        ''' failed or cancelled call throws instead of returning a partial or default value.
        ''' </summary>
        Public ReadOnly Property Result() As HelpResponse
            Get
                ' Throws TargetInvocationException wrapping Error when an error was recorded, or
                ' InvalidOperationException when Cancelled is True. When neither holds, execution
                ' continues to the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing. An element of another type throws
                ' InvalidCastException, a Nothing array throws NullReferenceException, and an
                ' empty array throws IndexOutOfRangeException. Option Strict Off does not loosen
                ' this explicit CType.
                Return CType(Me.results(0),HelpResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ItemSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the help arguments. This array is supplied once, at construction, and
        ''' read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shares the array with whoever built this object, with no defensive copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed reply of an asynchronous item search. Reading it from a completion handler after a
        ''' failure throws rather than returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As ItemSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Valid only when element zero holds an item search reply or Nothing. Any other
                ' object in that position throws InvalidCastException.
                Return CType(Me.results(0),ItemSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ItemLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the item lookup completion. Only the first element is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemLookupResponse
            Get
                ' The error check comes before the cast, so the cast runs only for calls that
                ' completed normally.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ItemLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class BrowseNodeLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the browse node lookup completion. Its handling is the same as in the
        ''' classes above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BrowseNodeLookupResponse
            Get
                ' Rethrows a recorded error or cancellation before the result is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BrowseNodeLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the list search completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element zero. With results = {Nothing}, the property returns Nothing
                ' rather than throwing.
                Return CType(Me.results(0),ListSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ListLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the list lookup completion. It is held by reference.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the list lookup reply, or throws InvalidCastException if element zero is
                ' of another type.
                Return CType(Me.results(0),ListLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CustomerContentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the customer content search completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the customer content search reply held in element zero.
                Return CType(Me.results(0),CustomerContentSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CustomerContentLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the customer content lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentLookupResponse
            Get
                ' Guard first, so a cancelled lookup raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustomerContentLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SimilarityLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the similarity lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SimilarityLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the similarity lookup reply held in element zero.
                Return CType(Me.results(0),SimilarityLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the seller lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the seller lookup reply held in element zero.
                Return CType(Me.results(0),SellerLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the cart get completion. The cart argument classes below follow the
        ''' same pattern.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartGetResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cart get reply. An empty results array throws
                ' IndexOutOfRangeException after the guard passes.
                Return CType(Me.results(0),CartGetResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the cart add completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartAddResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cart add reply held in element zero.
                Return CType(Me.results(0),CartAddResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartCreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the cart create completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartCreateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cart create reply held in element zero.
                Return CType(Me.results(0),CartCreateResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartModifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the cart modify completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartModifyResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cart modify reply held in element zero.
                Return CType(Me.results(0),CartModifyResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the cart clear completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartClearResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cart clear reply held in element zero.
                Return CType(Me.results(0),CartClearResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class TransactionLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the transaction lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the transaction lookup reply held in element zero.
                Return CType(Me.results(0),TransactionLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerListingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the seller listing search completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the seller listing search reply held in element zero.
                Return CType(Me.results(0),SellerListingSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerListingLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the seller listing lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the seller listing lookup reply held in element zero.
                Return CType(Me.results(0),SellerListingLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class TagLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the tag lookup completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TagLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the tag lookup reply held in element zero.
                Return CType(Me.results(0),TagLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class MultiOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the batched call. Its element zero is expected to be the container
        ''' defined at the top of this namespace.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the exception, cancellation flag and user state to the base class unchanged,
            ' like every completion class here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the whole container for a batched call. Callers then check each of its slots for
        ''' Nothing to see which operations replied.
        ''' </summary>
        Public ReadOnly Property Result() As MultiOperationResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element zero to the container type. A Nothing element yields Nothing, and
                ' the guard above has already raised any recorded error or cancellation.
                Return CType(Me.results(0),MultiOperationResponse)
            End Get
        End Property
    End Class
    
End Namespace
