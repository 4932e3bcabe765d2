' Defines plain data classes that XmlSerializer maps to and from the XML of a vehicle and part
' search service, each class standing for one unnamed schema type in the namespace given by its
' XmlType attribute. VehicleSearchResponse heads a catalogue tree: years, then makes, models and
' trims, each trim ending in ten lists of option name/id pairs. VehiclePartSearchResponse heads a
' result tree of parts, each with fit status and fitment rows. VehiclePartSearch and
' VehiclePartLookup are request envelopes: header text fields, one Shared request and an array of
' Request entries. No class holds logic; each property reads or writes one private field, so the
' serialization attributes decide every shape rule, and the serializer builds objects through the
' implicit parameterless constructor and then calls each setter.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon02

    ''' <summary>
    ''' Root of the catalogue tree. VehicleYears groups hold VehicleYear entries, which nest makes,
    ''' models and trims, and each trim has a single VehicleOptions object. AnonymousType:=True
    ''' means the schema type has no name of its own, so only the element name chosen by the parent
    ''' property counts. The Namespace value must match the document exactly; otherwise the
    ''' serializer treats the child elements as unknown, skips them, and leaves the members unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleSearchResponse

        Private operationRequestField As OperationRequest

        ''' <summary>
        ''' Filled from repeated &lt;VehicleYears&gt; elements. It stays Nothing when the response
        ''' has none, so code that loops over it must test for Nothing first.
        ''' </summary>
        Private vehicleYearsField() As VehicleYears

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' A named XmlElement turns the array into a flat run of sibling elements with no wrapper.
        ''' Two &lt;VehicleYears&gt; children of the response become an array of length 2, and when
        ''' writing, each item becomes its own &lt;VehicleYears&gt; element in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VehicleYears")>  _
        Public Property VehicleYears() As VehicleYears()
            Get
                ' Returns the stored array itself, not a copy, so changing an item through the
                ' result changes this object.
                Return Me.vehicleYearsField
            End Get
            Set
                Me.vehicleYearsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One group of years. Its Request member and its VehicleYear array are set separately, each
    ''' when the serializer reaches the matching child element, so either can be present without the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleYears

        Private requestField As Request

        Private vehicleYearField() As VehicleYear

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' Also uses XmlElement, so each &lt;VehicleYear&gt; sits directly inside
        ''' &lt;VehicleYears&gt; with no extra wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VehicleYear")>  _
        Public Property VehicleYear() As VehicleYear()
            Get
                Return Me.vehicleYearField
            End Get
            Set
                Me.vehicleYearField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A single model year, with its validity text and the makes listed for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleYear

        Private yearField As String

        Private isValidField As String

        Private vehicleMakesField() As VehicleMake

        ''' <summary>
        ''' xs:nonNegativeInteger maps to a String property because the schema type has no size
        ''' limit. The text is kept as is: "2005" reads back as the string "2005". Sorting or
        ''' arithmetic needs an explicit parse, because string order puts "999" after "2005".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text rather than Boolean, so the serializer does no conversion and callers compare
        ''' whatever text the element holds. A missing element leaves it Nothing.
        ''' </summary>
        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property

        ''' <summary>
        ''' This property has no XmlElement attribute, unlike the year arrays, so the serializer
        ''' expects a &lt;VehicleMakes&gt; wrapper holding &lt;VehicleMake&gt; items. A wrapper with
        ''' no items gives a zero-length array, and a missing wrapper leaves Nothing.
        ''' IsNullable:=false keeps a Nothing slot from being written as an xsi:nil item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleMake", IsNullable:=false)>  _
        Public Property VehicleMakes() As VehicleMake()
            Get
                Return Me.vehicleMakesField
            End Get
            Set
                Me.vehicleMakesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One make within a year. MakeName and MakeId arrive together; the schema limits the id to a
    ''' non-negative integer, but here it is held as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleMake

        Private makeNameField As String

        Private makeIdField As String

        Private isValidField As String

        Private vehicleModelsField() As VehicleModel

        Public Property MakeName() As String
            Get
                Return Me.makeNameField
            End Get
            Set
                Me.makeNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text like Year. Comparing ids as strings treats "012" and "12" as different,
        ''' although both parse to 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MakeId() As String
            Get
                Return Me.makeIdField
            End Get
            Set
                Me.makeIdField = value
            End Set
        End Property

        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper pattern as VehicleMakes: &lt;VehicleModels&gt; holds &lt;VehicleModel&gt;
        ''' children in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleModel", IsNullable:=false)>  _
        Public Property VehicleModels() As VehicleModel()
            Get
                Return Me.vehicleModelsField
            End Get
            Set
                Me.vehicleModelsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One model under a make, with its validity text and its trims.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleModel

        Private modelNameField As String

        Private modelIdField As String

        Private isValidField As String

        Private vehicleTrimsField() As VehicleTrim

        Public Property ModelName() As String
            Get
                Return Me.modelNameField
            End Get
            Set
                Me.modelNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Because the property is String, an id larger than Long can hold still deserializes
        ''' without overflow. Only a later numeric parse by the caller could fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ModelId() As String
            Get
                Return Me.modelIdField
            End Get
            Set
                Me.modelIdField = value
            End Set
        End Property

        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapper &lt;VehicleTrims&gt; with &lt;VehicleTrim&gt; items. This is the last array
        ''' level of the year/make/model chain.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleTrim", IsNullable:=false)>  _
        Public Property VehicleTrims() As VehicleTrim()
            Get
                Return Me.vehicleTrimsField
            End Get
            Set
                Me.vehicleTrimsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' End of the year/make/model chain: a trim with its name, id, validity text and one
    ''' VehicleOptions object rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleTrim

        Private trimNameField As String

        Private trimIdField As String

        Private isValidField As String

        ''' <summary>
        ''' Maps to a single &lt;VehicleOptions&gt; element. If that element is missing, the field
        ''' stays Nothing; it is not replaced by an empty options object.
        ''' </summary>
        Private vehicleOptionsField As VehicleOptions

        Public Property TrimName() As String
            Get
                Return Me.trimNameField
            End Get
            Set
                Me.trimNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TrimId() As String
            Get
                Return Me.trimIdField
            End Get
            Set
                Me.trimIdField = value
            End Set
        End Property

        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property

        ''' <summary>
        ''' Callers reach all ten option lists through this property, so it must be checked for
        ''' Nothing before any list is read.
        ''' </summary>
        Public Property VehicleOptions() As VehicleOptions
            Get
                Return Me.vehicleOptionsField
            End Get
            Set
                Me.vehicleOptionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups ten independent option lists for one trim. Each list uses the wrapper-plus-item
    ''' pattern, for example &lt;VehicleEngineOptions&gt; containing &lt;VehicleEngine&gt; elements.
    ''' Any list can be missing on its own, so each property needs its own Nothing check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleOptions

        ''' <summary>
        ''' Each field below backs one option list. The wrapper element names come from the property
        ''' names, so renaming a property changes the XML it reads and writes.
        ''' </summary>
        Private vehicleBedOptionsField() As VehicleBed

        Private vehicleBodyStyleOptionsField() As VehicleBodyStyle

        Private vehicleBrakesOptionsField() As VehicleBrakes

        Private vehicleDriveTypeOptionsField() As VehicleDriveType

        Private vehicleEngineOptionsField() As VehicleEngine

        Private vehicleMfrBodyCodeOptionsField() As VehicleMfrBodyCode

        Private vehicleSpringTypesOptionsField() As VehicleSpringTypes

        Private vehicleSteeringOptionsField() As VehicleSteering

        Private vehicleTransmissionOptionsField() As VehicleTransmission

        Private vehicleWheelbaseOptionsField() As VehicleWheelbase

        ''' <summary>
        ''' XmlSerializer generally writes and expects these lists in the order the properties are
        ''' declared. Reordering them can therefore break output that is checked against the
        ''' schema's element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleBed", IsNullable:=false)>  _
        Public Property VehicleBedOptions() As VehicleBed()
            Get
                Return Me.vehicleBedOptionsField
            End Get
            Set
                Me.vehicleBedOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleBodyStyle", IsNullable:=false)>  _
        Public Property VehicleBodyStyleOptions() As VehicleBodyStyle()
            Get
                Return Me.vehicleBodyStyleOptionsField
            End Get
            Set
                Me.vehicleBodyStyleOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' The item name VehicleBrakes is plural, as is VehicleSpringTypes below. XML names match
        ''' exactly and by case, so a singular &lt;VehicleBrake&gt; item would be skipped as
        ''' unknown.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleBrakes", IsNullable:=false)>  _
        Public Property VehicleBrakesOptions() As VehicleBrakes()
            Get
                Return Me.vehicleBrakesOptionsField
            End Get
            Set
                Me.vehicleBrakesOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleDriveType", IsNullable:=false)>  _
        Public Property VehicleDriveTypeOptions() As VehicleDriveType()
            Get
                Return Me.vehicleDriveTypeOptionsField
            End Get
            Set
                Me.vehicleDriveTypeOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Engine choices arrive as &lt;VehicleEngineOptions&gt; holding &lt;VehicleEngine&gt;
        ''' items. Two items give an array of length 2, kept in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleEngine", IsNullable:=false)>  _
        Public Property VehicleEngineOptions() As VehicleEngine()
            Get
                Return Me.vehicleEngineOptionsField
            End Get
            Set
                Me.vehicleEngineOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleMfrBodyCode", IsNullable:=false)>  _
        Public Property VehicleMfrBodyCodeOptions() As VehicleMfrBodyCode()
            Get
                Return Me.vehicleMfrBodyCodeOptionsField
            End Get
            Set
                Me.vehicleMfrBodyCodeOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleSpringTypes", IsNullable:=false)>  _
        Public Property VehicleSpringTypesOptions() As VehicleSpringTypes()
            Get
                Return Me.vehicleSpringTypesOptionsField
            End Get
            Set
                Me.vehicleSpringTypesOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleSteering", IsNullable:=false)>  _
        Public Property VehicleSteeringOptions() As VehicleSteering()
            Get
                Return Me.vehicleSteeringOptionsField
            End Get
            Set
                Me.vehicleSteeringOptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleTransmission", IsNullable:=false)>  _
        Public Property VehicleTransmissionOptions() As VehicleTransmission()
            Get
                Return Me.vehicleTransmissionOptionsField
            End Get
            Set
                Me.vehicleTransmissionOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the ten lists. A new option category would need a field, a property with its own
        ''' item name, and a matching name/id class.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("VehicleWheelbase", IsNullable:=false)>  _
        Public Property VehicleWheelbaseOptions() As VehicleWheelbase()
            Get
                Return Me.vehicleWheelbaseOptionsField
            End Get
            Set
                Me.vehicleWheelbaseOptionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Name/id pair for one bed option. This class and the nine after it share the same shape: a
    ''' display name, plus an id marked as xs:nonNegativeInteger but stored as String. The String
    ''' type accepts any text, so the DataType setting only labels the schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleBed

        Private bedNameField As String

        Private bedIdField As String

        Public Property BedName() As String
            Get
                Return Me.bedNameField
            End Get
            Set
                Me.bedNameField = value
            End Set
        End Property

        ''' <summary>
        ''' A missing &lt;BedId&gt; leaves Nothing rather than a default number such as 0, because
        ''' the property is a reference-typed String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BedId() As String
            Get
                Return Me.bedIdField
            End Get
            Set
                Me.bedIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Body style option pair, reached through VehicleOptions.VehicleBodyStyleOptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleBodyStyle

        Private bodyStyleNameField As String

        Private bodyStyleIdField As String

        Public Property BodyStyleName() As String
            Get
                Return Me.bodyStyleNameField
            End Get
            Set
                Me.bodyStyleNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BodyStyleId() As String
            Get
                Return Me.bodyStyleIdField
            End Get
            Set
                Me.bodyStyleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Brake option pair. Its item element name is the plural VehicleBrakes, taken from the
    ''' XmlArrayItem setting on the options list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleBrakes

        Private brakesNameField As String

        Private brakesIdField As String

        Public Property BrakesName() As String
            Get
                Return Me.brakesNameField
            End Get
            Set
                Me.brakesNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrakesId() As String
            Get
                Return Me.brakesIdField
            End Get
            Set
                Me.brakesIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Drive type option pair. Its id is text, like every other option id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleDriveType

        Private driveTypeNameField As String

        Private driveTypeIdField As String

        Public Property DriveTypeName() As String
            Get
                Return Me.driveTypeNameField
            End Get
            Set
                Me.driveTypeNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DriveTypeId() As String
            Get
                Return Me.driveTypeIdField
            End Get
            Set
                Me.driveTypeIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Engine option pair. Its name and id are independent strings; nothing here checks that they
    ''' match each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleEngine

        Private engineNameField As String

        Private engineIdField As String

        Public Property EngineName() As String
            Get
                Return Me.engineNameField
            End Get
            Set
                Me.engineNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property EngineId() As String
            Get
                Return Me.engineIdField
            End Get
            Set
                Me.engineIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Option pair for a manufacturer body code. The abbreviated spelling MfrBodyCode is part of
    ''' the element names and must stay as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleMfrBodyCode

        Private mfrBodyCodeNameField As String

        Private mfrBodyCodeIdField As String

        Public Property MfrBodyCodeName() As String
            Get
                Return Me.mfrBodyCodeNameField
            End Get
            Set
                Me.mfrBodyCodeNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MfrBodyCodeId() As String
            Get
                Return Me.mfrBodyCodeIdField
            End Get
            Set
                Me.mfrBodyCodeIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Spring type option pair. The plural class name is also the element name used by
    ''' VehicleOptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleSpringTypes

        Private springTypesNameField As String

        Private springTypesIdField As String

        Public Property SpringTypesName() As String
            Get
                Return Me.springTypesNameField
            End Get
            Set
                Me.springTypesNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SpringTypesId() As String
            Get
                Return Me.springTypesIdField
            End Get
            Set
                Me.springTypesIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Steering option pair, same two-field shape as the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleSteering

        Private steeringNameField As String

        Private steeringIdField As String

        Public Property SteeringName() As String
            Get
                Return Me.steeringNameField
            End Get
            Set
                Me.steeringNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SteeringId() As String
            Get
                Return Me.steeringIdField
            End Get
            Set
                Me.steeringIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Transmission option pair, same two-field shape as the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleTransmission

        Private transmissionNameField As String

        Private transmissionIdField As String

        Public Property TransmissionName() As String
            Get
                Return Me.transmissionNameField
            End Get
            Set
                Me.transmissionNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TransmissionId() As String
            Get
                Return Me.transmissionIdField
            End Get
            Set
                Me.transmissionIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wheelbase option pair, the last of the ten option categories.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleWheelbase

        Private wheelbaseNameField As String

        Private wheelbaseIdField As String

        Public Property WheelbaseName() As String
            Get
                Return Me.wheelbaseNameField
            End Get
            Set
                Me.wheelbaseNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property WheelbaseId() As String
            Get
                Return Me.wheelbaseIdField
            End Get
            Set
                Me.wheelbaseIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for an outgoing part search. XmlSerializer skips a member that is Nothing when
    ''' writing, so leaving SubscriptionId or AssociateTag unset leaves its element out. The request
    ''' content goes in Shared and Request, which both use VehiclePartSearchRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartSearch

        ''' <summary>
        ''' Header fields held as text. Each is written as a child element of the envelope,
        ''' generally in declaration order and before Shared and Request.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As VehiclePartSearchRequest

        Private requestField() As VehiclePartSearchRequest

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

        ''' <summary>
        ''' Validate and XMLEscaping are plain text rather than Boolean, so the caller supplies the
        ''' exact text to send.
        ''' </summary>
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
        ''' The brackets escape the VB keyword Shared. The XML element name is still "Shared", taken
        ''' from the property name.
        ''' </summary>
        Public Property [Shared]() As VehiclePartSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated &lt;Request&gt; elements with no wrapper. An array of two requests writes two
        ''' sibling &lt;Request&gt; elements in array order; Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As VehiclePartSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of a part search result: an OperationRequest element plus VehicleParts result sets as
    ''' sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartSearchResponse

        Private operationRequestField As OperationRequest

        Private vehiclePartsField() As VehicleParts

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' A named XmlElement, so each &lt;VehicleParts&gt; sits directly under the response. Three
        ''' of them give an array of length 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VehicleParts")>  _
        Public Property VehicleParts() As VehicleParts()
            Get
                Return Me.vehiclePartsField
            End Get
            Set
                Me.vehiclePartsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One result set, holding paging flags, matching parts and two lists of bins. IsNext and
    ''' IsPrevious are Boolean arrays because the element may repeat. Each occurrence becomes one
    ''' entry, read as xs:boolean, so "true" or "1" gives True and "false" or "0" gives False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehicleParts

        Private requestField As Request

        ''' <summary>
        ''' Nothing when no &lt;IsNext&gt; element is present. A caller testing IsNext(0) must first
        ''' check that the array exists and has at least one entry.
        ''' </summary>
        Private isNextField() As Boolean

        Private isPreviousField() As Boolean

        Private partField() As Part

        Private missingVehicleAttributesField() As String

        Private partBrowseNodeBinsField() As Bin

        Private partBrandBinsField() As Bin

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IsNext")>  _
        Public Property IsNext() As Boolean()
            Get
                Return Me.isNextField
            End Get
            Set
                Me.isNextField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IsPrevious")>  _
        Public Property IsPrevious() As Boolean()
            Get
                Return Me.isPreviousField
            End Get
            Set
                Me.isPreviousField = value
            End Set
        End Property

        ''' <summary>
        ''' Each &lt;Part&gt; sibling becomes one entry in document order, so ten &lt;Part&gt;
        ''' elements give an array of length 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Part")>  _
        Public Property Part() As Part()
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
            End Set
        End Property

        ''' <summary>
        ''' A &lt;MissingVehicleAttributes&gt; wrapper holding &lt;ParameterName&gt; text items.
        ''' Each item becomes one string, in order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ParameterName", IsNullable:=false)>  _
        Public Property MissingVehicleAttributes() As String()
            Get
                Return Me.missingVehicleAttributesField
            End Get
            Set
                Me.missingVehicleAttributesField = value
            End Set
        End Property

        ''' <summary>
        ''' Both bin lists use the item name Bin. Only the wrapper elements tell them apart:
        ''' &lt;PartBrowseNodeBins&gt; here and &lt;PartBrandBins&gt; below. Changing either
        ''' property name would send bins to the wrong list or drop them.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Bin", IsNullable:=false)>  _
        Public Property PartBrowseNodeBins() As Bin()
            Get
                Return Me.partBrowseNodeBinsField
            End Get
            Set
                Me.partBrowseNodeBinsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Bin", IsNullable:=false)>  _
        Public Property PartBrandBins() As Bin()
            Get
                Return Me.partBrandBinsField
            End Get
            Set
                Me.partBrandBinsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One matching part, holding the Item element, an optional compatibility flag, fit details and
    ''' fitment rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Part

        Private itemField As Item

        ''' <summary>
        ''' A value-type field, so it can never be Nothing. Whether the element was present is
        ''' tracked separately by the Specified field below.
        ''' </summary>
        Private hasPartCompatibilityField As Boolean

        Private hasPartCompatibilityFieldSpecified As Boolean

        Private vehiclePartFitField As VehiclePartFit

        Private fitmentsField As Fitments

        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' A caller who sets this must also set HasPartCompatibilitySpecified to True. Otherwise
        ''' the value is dropped when the object is serialized.
        ''' </summary>
        Public Property HasPartCompatibility() As Boolean
            Get
                Return Me.hasPartCompatibilityField
            End Get
            Set
                Me.hasPartCompatibilityField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a public Boolean named &lt;Member&gt;Specified with that member.
        ''' When reading, it sets this to True only if &lt;HasPartCompatibility&gt; is present; when
        ''' writing, it emits that element only if this is True. For example, if the element is
        ''' missing, both properties read False, so a False value means "not sent" unless this flag
        ''' is True. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasPartCompatibilitySpecified() As Boolean
            Get
                Return Me.hasPartCompatibilityFieldSpecified
            End Get
            Set
                Me.hasPartCompatibilityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A single &lt;VehiclePartFit&gt; element, or Nothing if the part has none.
        ''' </summary>
        Public Property VehiclePartFit() As VehiclePartFit
            Get
                Return Me.vehiclePartFitField
            End Get
            Set
                Me.vehiclePartFitField = value
            End Set
        End Property

        Public Property Fitments() As Fitments
            Get
                Return Me.fitmentsField
            End Get
            Set
                Me.fitmentsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fit verdict for one part: IsFit as raw text, plus the vehicle attribute names listed under
    ''' MissingVehicleAttributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartFit

        Private isFitField As String

        Private missingVehicleAttributesField() As String

        Public Property IsFit() As String
            Get
                Return Me.isFitField
            End Get
            Set
                Me.isFitField = value
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper and ParameterName item pattern as VehicleParts.MissingVehicleAttributes,
        ''' but it applies to this one part.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ParameterName", IsNullable:=false)>  _
        Public Property MissingVehicleAttributes() As String()
            Get
                Return Me.missingVehicleAttributesField
            End Get
            Set
                Me.missingVehicleAttributesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fitment rows for one part, with two counts and a single attributes string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Fitments

        Private totalFitmentsField As String

        Private totalPagesField As String

        Private fitmentAttributesField As String

        Private fitmentField() As Fitment

        ''' <summary>
        ''' TotalFitments and TotalPages are counts held as text, for example "45" and "5", so they
        ''' must be parsed before any calculation. Nothing here checks that the length of the
        ''' Fitment array agrees with either count.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFitments() As String
            Get
                Return Me.totalFitmentsField
            End Get
            Set
                Me.totalFitmentsField = value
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
        ''' One string, not an array, so any list inside it is left as the element's raw text.
        ''' </summary>
        Public Property FitmentAttributes() As String
            Get
                Return Me.fitmentAttributesField
            End Get
            Set
                Me.fitmentAttributesField = value
            End Set
        End Property

        ''' <summary>
        ''' A named XmlElement, so &lt;Fitment&gt; rows sit directly inside &lt;Fitments&gt; with no
        ''' wrapper. A missing row list leaves Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Fitment")>  _
        Public Property Fitment() As Fitment()
            Get
                Return Me.fitmentField
            End Get
            Set
                Me.fitmentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One vehicle the part fits, spread over sixteen text fields with no DataType. Even Year here
    ''' is a plain string, unlike VehicleYear.Year, which is marked nonNegativeInteger. The option
    ''' categories match those in VehicleOptions, but each is one string rather than a name/id pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Fitment

        Private yearField As String

        Private makeField As String

        Private modelField As String

        Private trimField As String

        Private bedField As String

        Private bodyStyleField As String

        Private brakesField As String

        Private driveTypeField As String

        Private engineField As String

        Private mfrBodyCodeField As String

        Private springTypesField As String

        Private steeringField As String

        Private transmissionField As String

        Private wheelbaseField As String

        ''' <summary>
        ''' Position and Notes have no counterpart in VehicleOptions; they belong only to a fitment
        ''' row.
        ''' </summary>
        Private positionField As String

        Private notesField As String

        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property

        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property

        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property

        Public Property Trim() As String
            Get
                Return Me.trimField
            End Get
            Set
                Me.trimField = value
            End Set
        End Property

        Public Property Bed() As String
            Get
                Return Me.bedField
            End Get
            Set
                Me.bedField = value
            End Set
        End Property

        Public Property BodyStyle() As String
            Get
                Return Me.bodyStyleField
            End Get
            Set
                Me.bodyStyleField = value
            End Set
        End Property

        Public Property Brakes() As String
            Get
                Return Me.brakesField
            End Get
            Set
                Me.brakesField = value
            End Set
        End Property

        Public Property DriveType() As String
            Get
                Return Me.driveTypeField
            End Get
            Set
                Me.driveTypeField = value
            End Set
        End Property

        Public Property Engine() As String
            Get
                Return Me.engineField
            End Get
            Set
                Me.engineField = value
            End Set
        End Property

        Public Property MfrBodyCode() As String
            Get
                Return Me.mfrBodyCodeField
            End Get
            Set
                Me.mfrBodyCodeField = value
            End Set
        End Property

        Public Property SpringTypes() As String
            Get
                Return Me.springTypesField
            End Get
            Set
                Me.springTypesField = value
            End Set
        End Property

        Public Property Steering() As String
            Get
                Return Me.steeringField
            End Get
            Set
                Me.steeringField = value
            End Set
        End Property

        Public Property Transmission() As String
            Get
                Return Me.transmissionField
            End Get
            Set
                Me.transmissionField = value
            End Set
        End Property

        Public Property Wheelbase() As String
            Get
                Return Me.wheelbaseField
            End Get
            Set
                Me.wheelbaseField = value
            End Set
        End Property

        Public Property Position() As String
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Envelope for a part lookup, with the same header fields and layout as VehiclePartSearch.
    ''' Only the request type differs (VehiclePartLookupRequest), so a change to one envelope's
    ''' fields does not carry over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class VehiclePartLookup

        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As VehiclePartLookupRequest

        Private requestField() As VehiclePartLookupRequest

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
        ''' As in VehiclePartSearch, the brackets escape the Shared keyword, and the element is
        ''' written as &lt;Shared&gt;.
        ''' </summary>
        Public Property [Shared]() As VehiclePartLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated &lt;Request&gt; siblings, each a VehiclePartLookupRequest, written in array
        ''' order with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As VehiclePartLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
End Namespace
