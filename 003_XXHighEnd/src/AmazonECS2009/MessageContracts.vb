Option Strict Off
Option Explicit On

Imports XXHighEnd.Amazon02

Namespace AmazonECS2009
    
    ''' <summary>
    ''' The message contracts of AWSECommerceServicePortType that no file declares, after
    ''' HelpRequest1 and HelpResponse1. The body types are those of Amazon02.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ItemSearchRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ItemSearch As ItemSearch
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ItemSearch As ItemSearch)
            MyBase.New
            Me.ItemSearch = ItemSearch
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ItemSearchResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ItemSearchResponse As ItemSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ItemSearchResponse As ItemSearchResponse)
            MyBase.New
            Me.ItemSearchResponse = ItemSearchResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ItemLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ItemLookup As ItemLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ItemLookup As ItemLookup)
            MyBase.New
            Me.ItemLookup = ItemLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ItemLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ItemLookupResponse As ItemLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ItemLookupResponse As ItemLookupResponse)
            MyBase.New
            Me.ItemLookupResponse = ItemLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class BrowseNodeLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public BrowseNodeLookup As BrowseNodeLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BrowseNodeLookup As BrowseNodeLookup)
            MyBase.New
            Me.BrowseNodeLookup = BrowseNodeLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class BrowseNodeLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public BrowseNodeLookupResponse As BrowseNodeLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BrowseNodeLookupResponse As BrowseNodeLookupResponse)
            MyBase.New
            Me.BrowseNodeLookupResponse = BrowseNodeLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ListSearchRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ListSearch As ListSearch
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListSearch As ListSearch)
            MyBase.New
            Me.ListSearch = ListSearch
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ListSearchResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ListSearchResponse As ListSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListSearchResponse As ListSearchResponse)
            MyBase.New
            Me.ListSearchResponse = ListSearchResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ListLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ListLookup As ListLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListLookup As ListLookup)
            MyBase.New
            Me.ListLookup = ListLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class ListLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public ListLookupResponse As ListLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListLookupResponse As ListLookupResponse)
            MyBase.New
            Me.ListLookupResponse = ListLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CustomerContentSearchRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CustomerContentSearch As CustomerContentSearch
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerContentSearch As CustomerContentSearch)
            MyBase.New
            Me.CustomerContentSearch = CustomerContentSearch
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CustomerContentSearchResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CustomerContentSearchResponse As CustomerContentSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerContentSearchResponse As CustomerContentSearchResponse)
            MyBase.New
            Me.CustomerContentSearchResponse = CustomerContentSearchResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CustomerContentLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CustomerContentLookup As CustomerContentLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerContentLookup As CustomerContentLookup)
            MyBase.New
            Me.CustomerContentLookup = CustomerContentLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CustomerContentLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CustomerContentLookupResponse As CustomerContentLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerContentLookupResponse As CustomerContentLookupResponse)
            MyBase.New
            Me.CustomerContentLookupResponse = CustomerContentLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SimilarityLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SimilarityLookup As SimilarityLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SimilarityLookup As SimilarityLookup)
            MyBase.New
            Me.SimilarityLookup = SimilarityLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SimilarityLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SimilarityLookupResponse As SimilarityLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SimilarityLookupResponse As SimilarityLookupResponse)
            MyBase.New
            Me.SimilarityLookupResponse = SimilarityLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerLookup As SellerLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerLookup As SellerLookup)
            MyBase.New
            Me.SellerLookup = SellerLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerLookupResponse As SellerLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerLookupResponse As SellerLookupResponse)
            MyBase.New
            Me.SellerLookupResponse = SellerLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartGetRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartGet As CartGet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartGet As CartGet)
            MyBase.New
            Me.CartGet = CartGet
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartGetResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartGetResponse As CartGetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartGetResponse As CartGetResponse)
            MyBase.New
            Me.CartGetResponse = CartGetResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartAddRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartAdd As CartAdd
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartAdd As CartAdd)
            MyBase.New
            Me.CartAdd = CartAdd
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartAddResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartAddResponse As CartAddResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartAddResponse As CartAddResponse)
            MyBase.New
            Me.CartAddResponse = CartAddResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartCreateRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartCreate As CartCreate
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartCreate As CartCreate)
            MyBase.New
            Me.CartCreate = CartCreate
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartCreateResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartCreateResponse As CartCreateResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartCreateResponse As CartCreateResponse)
            MyBase.New
            Me.CartCreateResponse = CartCreateResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartModifyRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartModify As CartModify
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartModify As CartModify)
            MyBase.New
            Me.CartModify = CartModify
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartModifyResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartModifyResponse As CartModifyResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartModifyResponse As CartModifyResponse)
            MyBase.New
            Me.CartModifyResponse = CartModifyResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartClearRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartClear As CartClear
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartClear As CartClear)
            MyBase.New
            Me.CartClear = CartClear
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class CartClearResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public CartClearResponse As CartClearResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CartClearResponse As CartClearResponse)
            MyBase.New
            Me.CartClearResponse = CartClearResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class TransactionLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public TransactionLookup As TransactionLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TransactionLookup As TransactionLookup)
            MyBase.New
            Me.TransactionLookup = TransactionLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class TransactionLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public TransactionLookupResponse As TransactionLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TransactionLookupResponse As TransactionLookupResponse)
            MyBase.New
            Me.TransactionLookupResponse = TransactionLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerListingSearchRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerListingSearch As SellerListingSearch
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerListingSearch As SellerListingSearch)
            MyBase.New
            Me.SellerListingSearch = SellerListingSearch
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerListingSearchResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerListingSearchResponse As SellerListingSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerListingSearchResponse As SellerListingSearchResponse)
            MyBase.New
            Me.SellerListingSearchResponse = SellerListingSearchResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerListingLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerListingLookup As SellerListingLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerListingLookup As SellerListingLookup)
            MyBase.New
            Me.SellerListingLookup = SellerListingLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class SellerListingLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public SellerListingLookupResponse As SellerListingLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SellerListingLookupResponse As SellerListingLookupResponse)
            MyBase.New
            Me.SellerListingLookupResponse = SellerListingLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class TagLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public TagLookup As TagLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TagLookup As TagLookup)
            MyBase.New
            Me.TagLookup = TagLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class TagLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public TagLookupResponse As TagLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TagLookupResponse As TagLookupResponse)
            MyBase.New
            Me.TagLookupResponse = TagLookupResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class VehiclePartSearchRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehiclePartSearch As VehiclePartSearch
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VehiclePartSearch As VehiclePartSearch)
            MyBase.New
            Me.VehiclePartSearch = VehiclePartSearch
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class VehiclePartSearchResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehiclePartSearchResponse As VehiclePartSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VehiclePartSearchResponse As VehiclePartSearchResponse)
            MyBase.New
            Me.VehiclePartSearchResponse = VehiclePartSearchResponse
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class VehiclePartLookupRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehiclePartLookup As VehiclePartLookup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VehiclePartLookup As VehiclePartLookup)
            MyBase.New
            Me.VehiclePartLookup = VehiclePartLookup
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class VehiclePartLookupResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehiclePartLookupResponse As VehiclePartLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VehiclePartLookupResponse As VehiclePartLookupResponse)
            MyBase.New
            Me.VehiclePartLookupResponse = VehiclePartLookupResponse
        End Sub
    End Class
End Namespace
