' Holds the data classes that XmlSerializer maps to and from elements of the e-commerce web
' service's response schema: a search-index summary, an item record, item links, and grouped image
' sets. Each class only stores values in private backing fields behind get/set properties and has
' no logic of its own, so the serializer fills the fields while reading a response and reads them
' back when writing one. Item is the hub. Its properties hold nested objects and arrays, including
' ItemLink and ItemImageSets, and each ItemImageSets holds ImageSet entries. Any element absent
' from the XML leaves its matching property as Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon02
    
    ''' <summary>
    ''' AnonymousType ties this class to an unnamed complex type in the service namespace, so the
    ''' XML only recognises it where a parent element contains it. DebuggerStepThrough makes the
    ''' debugger step over the plain accessors below. NotInheritable keeps the serializer from
    ''' having to handle subclasses it does not know about.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class SearchResultsMapSearchIndex
        
        ''' <summary>
        ''' Backing fields start as Nothing and stay that way unless the matching element appears in
        ''' the parsed XML.
        ''' </summary>
        Private indexNameField As String
        
        Private resultsField As String
        
        Private pagesField As String
        
        Private correctedQueryField As CorrectedQuery
        
        Private relevanceRankField As String
        
        Private aSINField() As String
        
        Public Property IndexName() As String
            Get
                Return Me.indexNameField
            End Get
            Set
                Me.indexNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the value is kept as a String, so callers
        ''' must parse it themselves. For example, &lt;Results&gt;120&lt;/Results&gt; arrives as the
        ''' text "120", and a missing element leaves Nothing rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Results() As String
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also a nonNegativeInteger held as text, so the same parsing rule as Results applies.
        ''' Nothing here means the response had no Pages element. It does not mean zero pages.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Pages() As String
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
            End Set
        End Property
        
        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set
                Me.correctedQueryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as positiveInteger in the schema but still stored as a String. Nothing in this
        ''' class checks that the text is numeric or greater than zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property RelevanceRank() As String
            Get
                Return Me.relevanceRankField
            End Get
            Set
                Me.relevanceRankField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlElement on an array, each entry becomes a repeated sibling element with no
        ''' wrapper. For example, {"A1","B2"} writes
        ''' &lt;ASIN&gt;A1&lt;/ASIN&gt;&lt;ASIN&gt;B2&lt;/ASIN&gt;. A Nothing array writes no ASIN
        ''' elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ASIN")>  _
        Public Property ASIN() As String()
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Stores one item record. The single-valued properties map to one child element each. The
    ''' arrays follow one of two layouts: XmlArrayItem arrays sit inside a wrapper element named
    ''' after the property, while XmlElement arrays repeat directly under the item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class Item
        
        ''' <summary>
        ''' Kept alongside ParentASIN. When both are filled, each holds its own element's text, and
        ''' this class does not relate the two.
        ''' </summary>
        Private aSINField As String
        
        Private parentASINField As String
        
        ''' <summary>
        ''' Per-item errors are stored as data here. Deserializing them does not raise an exception.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Private detailPageURLField As String
        
        Private itemLinksField() As ItemLink
        
        Private salesRankField As String
        
        Private smallImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private imageSetsField() As ItemImageSets
        
        Private itemAttributesField As ItemAttributes
        
        Private merchantItemAttributesField As MerchantItemAttributes
        
        Private relatedItemsField() As RelatedItems
        
        Private collectionsField() As CollectionsCollection
        
        Private subjectsField() As String
        
        Private offerSummaryField As OfferSummary
        
        Private offersField As Offers
        
        Private variationSummaryField As VariationSummary
        
        Private variationsField As Variations
        
        Private customerReviewsField As CustomerReviews
        
        Private editorialReviewsField() As EditorialReview
        
        Private similarProductsField() As SimilarProductsSimilarProduct
        
        Private accessoriesField() As AccessoriesAccessory
        
        Private tracksField() As TracksDisc
        
        Private browseNodesField As BrowseNodes
        
        Private tagsField As Tags
        
        Private listmaniaListsField() As ListmaniaListsListmaniaList
        
        Private searchInsideField As SearchInside
        
        Private alternateVersionsField() As ItemAlternateVersion
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property ParentASIN() As String
            Get
                Return Me.parentASINField
            End Get
            Set
                Me.parentASINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped layout: the items go inside &lt;Errors&gt;, each as an &lt;Error&gt; child.
        ''' IsNullable false means a Nothing entry is left out instead of being written with
        ''' xsi:nil. An empty array writes an empty &lt;Errors/&gt;, while Nothing writes no wrapper
        ''' at all.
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
        
        Public Property DetailPageURL() As String
            Get
                Return Me.detailPageURLField
            End Get
            Set
                Me.detailPageURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same wrapped layout as Errors. Each ItemLink becomes an &lt;ItemLink&gt;
        ''' element inside &lt;ItemLinks&gt;, carrying its Description and URL text.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ItemLink", IsNullable:=false)>  _
        Public Property ItemLinks() As ItemLink()
            Get
                Return Me.itemLinksField
            End Get
            Set
                Me.itemLinksField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Results or Pages, no numeric DataType is declared here. The text is stored
        ''' exactly as received.
        ''' </summary>
        Public Property SalesRank() As String
            Get
                Return Me.salesRankField
            End Get
            Set
                Me.salesRankField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SmallImage, MediumImage and LargeImage are separate single elements on the item itself.
        ''' They are independent of the per-size images held inside each ImageSet under ImageSets.
        ''' </summary>
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set
                Me.smallImageField = value
            End Set
        End Property
        
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set
                Me.mediumImageField = value
            End Set
        End Property
        
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set
                Me.largeImageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped layout: every &lt;ImageSets&gt; element directly under the item becomes one
        ''' ItemImageSets entry. Two such elements give an array of length two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSets")>  _
        Public Property ImageSets() As ItemImageSets()
            Get
                Return Me.imageSetsField
            End Get
            Set
                Me.imageSetsField = value
            End Set
        End Property
        
        Public Property ItemAttributes() As ItemAttributes
            Get
                Return Me.itemAttributesField
            End Get
            Set
                Me.itemAttributesField = value
            End Set
        End Property
        
        Public Property MerchantItemAttributes() As MerchantItemAttributes
            Get
                Return Me.merchantItemAttributesField
            End Get
            Set
                Me.merchantItemAttributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelatedItems is also unwrapped, so repeated &lt;RelatedItems&gt; elements collect into
        ''' this array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelatedItems")>  _
        Public Property RelatedItems() As RelatedItems()
            Get
                Return Me.relatedItemsField
            End Get
            Set
                Me.relatedItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Collection", IsNullable:=false)>  _
        Public Property Collections() As CollectionsCollection()
            Get
                Return Me.collectionsField
            End Get
            Set
                Me.collectionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, Subjects {"Jazz","Blues"} writes
        ''' &lt;Subjects&gt;&lt;Subject&gt;Jazz&lt;/Subject&gt;&lt;Subject&gt;Blues&lt;/Subject&gt;&lt;/Subjects&gt;.
        ''' Reading that XML back gives a two-entry array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Subject", IsNullable:=false)>  _
        Public Property Subjects() As String()
            Get
                Return Me.subjectsField
            End Get
            Set
                Me.subjectsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OfferSummary and Offers are separate elements and are filled independently. Either one
        ''' can be present without the other.
        ''' </summary>
        Public Property OfferSummary() As OfferSummary
            Get
                Return Me.offerSummaryField
            End Get
            Set
                Me.offerSummaryField = value
            End Set
        End Property
        
        Public Property Offers() As Offers
            Get
                Return Me.offersField
            End Get
            Set
                Me.offersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' VariationSummary and Variations follow the same pattern as the offer pair. Each one is
        ''' filled only from its own element.
        ''' </summary>
        Public Property VariationSummary() As VariationSummary
            Get
                Return Me.variationSummaryField
            End Get
            Set
                Me.variationSummaryField = value
            End Set
        End Property
        
        Public Property Variations() As Variations
            Get
                Return Me.variationsField
            End Get
            Set
                Me.variationsField = value
            End Set
        End Property
        
        Public Property CustomerReviews() As CustomerReviews
            Get
                Return Me.customerReviewsField
            End Get
            Set
                Me.customerReviewsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each EditorialReview sits inside an &lt;EditorialReviews&gt; wrapper, and a Nothing
        ''' entry in the array is skipped when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("EditorialReview", IsNullable:=false)>  _
        Public Property EditorialReviews() As EditorialReview()
            Get
                Return Me.editorialReviewsField
            End Get
            Set
                Me.editorialReviewsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set
                Me.similarProductsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Accessory", IsNullable:=false)>  _
        Public Property Accessories() As AccessoriesAccessory()
            Get
                Return Me.accessoriesField
            End Get
            Set
                Me.accessoriesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element is named Tracks, but each child is a &lt;Disc&gt;. Each disc
        ''' therefore becomes one TracksDisc entry, and tracks are not a flat list at this level.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Disc", IsNullable:=false)>  _
        Public Property Tracks() As TracksDisc()
            Get
                Return Me.tracksField
            End Get
            Set
                Me.tracksField = value
            End Set
        End Property
        
        Public Property BrowseNodes() As BrowseNodes
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = value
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
        ''' A wrapped array. &lt;ListmaniaLists&gt; holds repeated &lt;ListmaniaList&gt; children,
        ''' which map to ListmaniaListsListmaniaList entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ListmaniaList", IsNullable:=false)>  _
        Public Property ListmaniaLists() As ListmaniaListsListmaniaList()
            Get
                Return Me.listmaniaListsField
            End Get
            Set
                Me.listmaniaListsField = value
            End Set
        End Property
        
        Public Property SearchInside() As SearchInside
            Get
                Return Me.searchInsideField
            End Get
            Set
                Me.searchInsideField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each &lt;AlternateVersion&gt; child inside &lt;AlternateVersions&gt; becomes one
        ''' ItemAlternateVersion. An empty wrapper yields an empty array rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AlternateVersion", IsNullable:=false)>  _
        Public Property AlternateVersions() As ItemAlternateVersion()
            Get
                Return Me.alternateVersionsField
            End Get
            Set
                Me.alternateVersionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one entry from an item's ItemLinks array. Description and URL are read as plain
    ''' child-element text, with no URL parsing or checking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class ItemLink
        
        Private descriptionField As String
        
        Private uRLField As String
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the ImageSet entries found under one &lt;ImageSets&gt; element together with that
    ''' group's MerchantId text. Item keeps a separate ItemImageSets for each such element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class ItemImageSets
        
        ''' <summary>
        ''' Read from a child element named MerchantId. It is not an XML attribute.
        ''' </summary>
        Private merchantIdField As String
        
        Private imageSetField() As ImageSet
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped, so each &lt;ImageSet&gt; directly inside &lt;ImageSets&gt; adds one entry.
        ''' Three ImageSet elements give ImageSet(0) to ImageSet(2).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSet")>  _
        Public Property ImageSet() As ImageSet()
            Get
                Return Me.imageSetField
            End Get
            Set
                Me.imageSetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds up to six sized images for one set, plus a Category label. Any size missing from the
    ''' XML stays Nothing, so callers must check each one before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class ImageSet
        
        Private swatchImageField As Image
        
        Private smallImageField As Image
        
        Private thumbnailImageField As Image
        
        Private tinyImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private categoryField As String
        
        Public Property SwatchImage() As Image
            Get
                Return Me.swatchImageField
            End Get
            Set
                Me.swatchImageField = value
            End Set
        End Property
        
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set
                Me.smallImageField = value
            End Set
        End Property
        
        Public Property ThumbnailImage() As Image
            Get
                Return Me.thumbnailImageField
            End Get
            Set
                Me.thumbnailImageField = value
            End Set
        End Property
        
        Public Property TinyImage() As Image
            Get
                Return Me.tinyImageField
            End Get
            Set
                Me.tinyImageField = value
            End Set
        End Property
        
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set
                Me.mediumImageField = value
            End Set
        End Property
        
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set
                Me.largeImageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Category is read from an attribute on the &lt;ImageSet&gt; element rather than from a
        ''' child element. For example, &lt;ImageSet Category="primary"&gt; sets Category to
        ''' "primary".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
    End Class
End Namespace
