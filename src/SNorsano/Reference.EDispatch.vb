' Holds a response payload as three classes that nest in the XML and that XmlSerializer maps to
' and from XML: an outer object with a list of headers, each header with its own list of detail
' lines. Every property setter stores the value in a private backing field and then raises
' PropertyChanged with the property's name, so bound views refresh on any assignment. Optional
' value-type members come in pairs with a Boolean XxxSpecified flag that decides whether the
' element is written at all, and the value and the flag are set separately. Element order is
' pinned with Order numbers, and element names come straight from property names, so renaming or
' reordering members changes the XML.
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace SNorsano
    
    ''' <summary>
    ''' These attributes shape the class's XML and tooling behaviour. XmlType puts its child
    ''' elements in the response namespace named there. DebuggerStepThrough makes the debugger step
    ''' over the trivial accessors, and DesignerCategory code keeps the IDE from opening the class
    ''' in a designer. Serializable marks it for runtime serialization, which is separate from the
    ''' XmlSerializer mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiEDispatchModelDataResponseOfEDispatchResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for HeaderList, starting as Nothing. The setter assigns the array
        ''' reference without copying it, so a caller that keeps the same array sees any later
        ''' element changes made through this object.
        ''' </summary>
        Private headerListField() As FiEDispatchDataHeaderResponseOfEDispatchResponsedImvznxy
        
        ''' <summary>
        ''' XmlArray wraps the items in one HeaderList element, and each item element is named after
        ''' its type by default. With IsNullable true, a Nothing array is written as a HeaderList
        ''' element marked xsi:nil rather than being left out, and an empty array is written as an
        ''' empty wrapper. Reading these back gives Nothing or a zero-length array respectively.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiEDispatchDataHeaderResponseOfEDispatchResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                ' Raised after the field is stored, so a handler that reads HeaderList already
                ' sees the new array. There is no equality check, so assigning the same array
                ' again still raises the event. Replacing items inside the array raises nothing,
                ' because only the reference passes through this setter.
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in this class rather than inherited. The VB event syntax creates the hidden
        ''' delegate field that RaisePropertyChanged invokes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. Each setter passes its name as a string literal,
        ''' so a renamed property needs its literal updated too, or listeners bound to the new name
        ''' never hear about changes. It is Protected, so a derived class can signal its own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run synchronously on the caller's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of HeaderList: identifying text fields, a status, a declared row count and the
    ''' Details array of line items. It uses the same attributes and the same store-then-notify
    ''' setter pattern as the outer class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiEDispatchDataHeaderResponseOfEDispatchResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Header string fields start as Nothing. With IsNullable on their elements, a Nothing
        ''' value is written as a nil element rather than being omitted.
        ''' </summary>
        Private branchCodeField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' DetailRowCount is stored apart from Details. Assigning Details does not update it, and
        ''' nothing here checks that the two agree, so a sender must set the count and
        ''' DetailRowCountSpecified itself for the count to reach the XML.
        ''' </summary>
        Private detailRowCountField As Integer
        
        ''' <summary>
        ''' Specified flags start False like any Boolean field. A freshly built header therefore
        ''' writes none of its value-type elements until the caller sets each matching flag to True.
        ''' </summary>
        Private detailRowCountFieldSpecified As Boolean
        
        Private detailsField() As EDispatchResponse
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. When DocumentDate is absent on input, it stays
        ''' at that value and DocumentDateSpecified stays False, and only the flag tells a missing
        ''' date apart from a real one.
        ''' </summary>
        Private documentDateField As Date
        
        Private documentDateFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' IsNullable true on a string means Nothing is written as an empty element carrying
        ''' xsi:nil, so the receiver sees BranchCode present but nil. An empty string instead gives
        ''' an empty element with no nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name, and Order 2 places it after CreatedBy and
        ''' before the Details array. Any new serialized property needs its own Order, because
        ''' XmlSerializer rejects a type in which only some members carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DetailRowCount() As Integer
            Get
                Return Me.detailRowCountField
            End Get
            Set
                Me.detailRowCountField = value
                Me.RaisePropertyChanged("DetailRowCount")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs a Boolean property named XxxSpecified with the property Xxx. When
        ''' the flag is False, the DetailRowCount element is skipped on write, and on read the flag
        ''' is set True whenever the element appears. XmlIgnore keeps the flag itself out of the
        ''' XML. Example: DetailRowCount = 3 with this flag False writes no count element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DetailRowCountSpecified() As Boolean
            Get
                Return Me.detailRowCountFieldSpecified
            End Get
            Set
                Me.detailRowCountFieldSpecified = value
                ' Setting the flag raises its own notification under the Specified name. Setting
                ' DetailRowCount does not touch this flag, so code that assigns the value must
                ' also assign the flag.
                Me.RaisePropertyChanged("DetailRowCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Details uses the same nullable array wrapper as HeaderList, and each element is written
        ''' as one EDispatchResponse item in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Details() As EDispatchResponse()
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes this as a full date-and-time value, and only when
        ''' DocumentDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DocumentDate() As Date
            Get
                Return Me.documentDateField
            End Get
            Set
                Me.documentDateField = value
                Me.RaisePropertyChanged("DocumentDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as DetailRowCountSpecified: leaving this False drops DocumentDate from the
        ''' output even when the field holds a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentDateSpecified() As Boolean
            Get
                Return Me.documentDateFieldSpecified
            End Get
            Set
                Me.documentDateFieldSpecified = value
                Me.RaisePropertyChanged("DocumentDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        ''' <summary>
        ''' FiStatus is a plain Integer with no range check here. Any value, including a negative
        ''' one, is stored and then written unchanged once FiStatusSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property FiStatus() As Integer
            Get
                Return Me.fiStatusField
            End Get
            Set
                Me.fiStatusField = value
                Me.RaisePropertyChanged("FiStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FiStatusSpecified() As Boolean
            Get
                Return Me.fiStatusFieldSpecified
            End Get
            Set
                Me.fiStatusFieldSpecified = value
                Me.RaisePropertyChanged("FiStatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The header's HeaderId is not linked in code to the HeaderId values on its detail lines,
        ''' so keeping them consistent is up to the code that fills these objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property HeaderId() As String
            Get
                Return Me.headerIdField
            End Get
            Set
                Me.headerIdField = value
                Me.RaisePropertyChanged("HeaderId")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other header strings, IntegrationKey has no IsNullable. A Nothing value makes
        ''' XmlSerializer leave the element out entirely instead of writing a nil element, while an
        ''' empty string still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three classes declares its own event and raiser, with no shared base class.
        ''' A change to notification behaviour has to be made in all three.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One detail line of a header. Most members are optional strings written as nillable elements.
    ''' Every value-type member (the dates and times, the status, the line number, the codes, the
    ''' tax number and the quantity) has a Specified flag. Several fields repeat header data on each
    ''' line, and nothing here copies them from the parent header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class EDispatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private addressField As String
        
        Private billtoCustomerField As String
        
        Private branchCodeField As String
        
        Private cityField As String
        
        Private countryNameField As String
        
        Private countyField As String
        
        Private createdByField As String
        
        Private customerCodeField As String
        
        Private desctiptionField As String
        
        Private documentDateField As Date
        
        Private documentDateFieldSpecified As Boolean
        
        Private documentNoField As String
        
        ''' <summary>
        ''' DocumentTime is a full Date, not a time-only type. XmlSerializer writes it as a complete
        ''' date-and-time value, so any split into date and time depends on how callers fill and
        ''' read these two fields.
        ''' </summary>
        Private documentTimeField As Date
        
        Private documentTimeFieldSpecified As Boolean
        
        Private dorsePlateField As String
        
        Private driverNameField As String
        
        Private driverSurnameField As String
        
        Private driverTCKNField As String
        
        Private fIStatusField As Integer
        
        Private fIStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        Private invoiceNoField As String
        
        Private itemNo_Field As String
        
        Private lineNoField As Integer
        
        Private lineNoFieldSpecified As Boolean
        
        Private locationAddressField As String
        
        Private locationCityField As String
        
        Private locationCodeIDField As String
        
        Private locationCountryField As String
        
        Private locationPostCodeField As String
        
        Private locationTitleField As String
        
        Private logisticsCompanyAddressField As String
        
        Private logisticsCompanyCityField As String
        
        Private logisticsCompanyCodeField As Integer
        
        Private logisticsCompanyCodeFieldSpecified As Boolean
        
        Private logisticsCompanyCountryField As String
        
        Private logisticsCompanyNameField As String
        
        Private logisticsTaxNumberField As Long
        
        Private logisticsTaxNumberFieldSpecified As Boolean
        
        Private makeCodeField As Integer
        
        Private makeCodeFieldSpecified As Boolean
        
        Private noteField As String
        
        Private plateField As String
        
        Private postCodeField As String
        
        Private quantityField As Decimal
        
        Private quantityFieldSpecified As Boolean
        
        Private shipmentDateField As Date
        
        Private shipmentDateFieldSpecified As Boolean
        
        Private shipmentTimeField As Date
        
        Private shipmentTimeFieldSpecified As Boolean
        
        Private shiptoAdressField As String
        
        Private shiptoCityField As String
        
        Private shiptoCountryField As String
        
        Private shiptoTaxNoField As String
        
        Private shiptoTitleField As String
        
        Private unitOfMeasureCodeField As String
        
        Private vATRegistrationNoField As String
        
        ''' <summary>
        ''' Address is the first element, at Order 0. Each nillable string below follows the same
        ''' rule: Nothing becomes a nil element and empty text becomes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BilltoCustomer() As String
            Get
                Return Me.billtoCustomerField
            End Get
            Set
                Me.billtoCustomerField = value
                Me.RaisePropertyChanged("BilltoCustomer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("City")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
                Me.RaisePropertyChanged("CountryName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
                Me.RaisePropertyChanged("County")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
                Me.RaisePropertyChanged("CustomerCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The property name Desctiption is also the XML element name, so this exact spelling is
        ''' part of the wire format and must be kept for incoming elements to bind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Desctiption() As String
            Get
                Return Me.desctiptionField
            End Get
            Set
                Me.desctiptionField = value
                Me.RaisePropertyChanged("Desctiption")
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentDate on a line has Order 9, between Desctiption and DocumentNo. The Order
        ''' numbers 0 to 47 in this class follow the property names alphabetically. The numbers only
        ''' have to keep the intended relative order, but a new member's number fixes where its
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property DocumentDate() As Date
            Get
                Return Me.documentDateField
            End Get
            Set
                Me.documentDateField = value
                Me.RaisePropertyChanged("DocumentDate")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so a line built in code omits DocumentDate until this flag is set. On
        ''' read, it is True only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentDateSpecified() As Boolean
            Get
                Return Me.documentDateFieldSpecified
            End Get
            Set
                Me.documentDateFieldSpecified = value
                Me.RaisePropertyChanged("DocumentDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property DocumentTime() As Date
            Get
                Return Me.documentTimeField
            End Get
            Set
                Me.documentTimeField = value
                Me.RaisePropertyChanged("DocumentTime")
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentTime has its own flag, independent of DocumentDateSpecified, so either value can
        ''' be written without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentTimeSpecified() As Boolean
            Get
                Return Me.documentTimeFieldSpecified
            End Get
            Set
                Me.documentTimeFieldSpecified = value
                Me.RaisePropertyChanged("DocumentTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DorsePlate is used exactly as named. As with every property here, the name is the XML
        ''' element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property DorsePlate() As String
            Get
                Return Me.dorsePlateField
            End Get
            Set
                Me.dorsePlateField = value
                Me.RaisePropertyChanged("DorsePlate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property DriverName() As String
            Get
                Return Me.driverNameField
            End Get
            Set
                Me.driverNameField = value
                Me.RaisePropertyChanged("DriverName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property DriverSurname() As String
            Get
                Return Me.driverSurnameField
            End Get
            Set
                Me.driverSurnameField = value
                Me.RaisePropertyChanged("DriverSurname")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a string with no length or format check, so any text the caller assigns is
        ''' written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property DriverTCKN() As String
            Get
                Return Me.driverTCKNField
            End Get
            Set
                Me.driverTCKNField = value
                Me.RaisePropertyChanged("DriverTCKN")
            End Set
        End Property
        
        ''' <summary>
        ''' Element names are case-sensitive, so this writes an FIStatus element while the header
        ''' writes FiStatus. Keep each spelling as it is when editing either class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property FIStatus() As Integer
            Get
                Return Me.fIStatusField
            End Get
            Set
                Me.fIStatusField = value
                Me.RaisePropertyChanged("FIStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FIStatusSpecified() As Boolean
            Get
                Return Me.fIStatusFieldSpecified
            End Get
            Set
                Me.fIStatusFieldSpecified = value
                Me.RaisePropertyChanged("FIStatusSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property HeaderId() As String
            Get
                Return Me.headerIdField
            End Get
            Set
                Me.headerIdField = value
                Me.RaisePropertyChanged("HeaderId")
            End Set
        End Property
        
        ''' <summary>
        ''' As on the header, IntegrationKey is the one string in this class without IsNullable.
        ''' Nothing therefore drops the element instead of writing a nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("InvoiceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' The trailing underscore is part of the element name ItemNo_, so the property must keep
        ''' it for existing XML to bind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ItemNo_() As String
            Get
                Return Me.itemNo_Field
            End Get
            Set
                Me.itemNo_Field = value
                Me.RaisePropertyChanged("ItemNo_")
            End Set
        End Property
        
        ''' <summary>
        ''' LineNo is written only if LineNoSpecified is True. With the flag False on every line,
        ''' all lines serialize without a number and read back as 0 with their flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property LineNo() As Integer
            Get
                Return Me.lineNoField
            End Get
            Set
                Me.lineNoField = value
                Me.RaisePropertyChanged("LineNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LineNoSpecified() As Boolean
            Get
                Return Me.lineNoFieldSpecified
            End Get
            Set
                Me.lineNoFieldSpecified = value
                Me.RaisePropertyChanged("LineNoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property LocationAddress() As String
            Get
                Return Me.locationAddressField
            End Get
            Set
                Me.locationAddressField = value
                Me.RaisePropertyChanged("LocationAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property LocationCity() As String
            Get
                Return Me.locationCityField
            End Get
            Set
                Me.locationCityField = value
                Me.RaisePropertyChanged("LocationCity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property LocationCodeID() As String
            Get
                Return Me.locationCodeIDField
            End Get
            Set
                Me.locationCodeIDField = value
                Me.RaisePropertyChanged("LocationCodeID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property LocationCountry() As String
            Get
                Return Me.locationCountryField
            End Get
            Set
                Me.locationCountryField = value
                Me.RaisePropertyChanged("LocationCountry")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property LocationPostCode() As String
            Get
                Return Me.locationPostCodeField
            End Get
            Set
                Me.locationPostCodeField = value
                Me.RaisePropertyChanged("LocationPostCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property LocationTitle() As String
            Get
                Return Me.locationTitleField
            End Get
            Set
                Me.locationTitleField = value
                Me.RaisePropertyChanged("LocationTitle")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property LogisticsCompanyAddress() As String
            Get
                Return Me.logisticsCompanyAddressField
            End Get
            Set
                Me.logisticsCompanyAddressField = value
                Me.RaisePropertyChanged("LogisticsCompanyAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property LogisticsCompanyCity() As String
            Get
                Return Me.logisticsCompanyCityField
            End Get
            Set
                Me.logisticsCompanyCityField = value
                Me.RaisePropertyChanged("LogisticsCompanyCity")
            End Set
        End Property
        
        ''' <summary>
        ''' LogisticsCompanyCode is numeric, while the other logistics-company fields are strings. A
        ''' code with leading zeros cannot keep them, and the code is written only when
        ''' LogisticsCompanyCodeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property LogisticsCompanyCode() As Integer
            Get
                Return Me.logisticsCompanyCodeField
            End Get
            Set
                Me.logisticsCompanyCodeField = value
                Me.RaisePropertyChanged("LogisticsCompanyCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LogisticsCompanyCodeSpecified() As Boolean
            Get
                Return Me.logisticsCompanyCodeFieldSpecified
            End Get
            Set
                Me.logisticsCompanyCodeFieldSpecified = value
                Me.RaisePropertyChanged("LogisticsCompanyCodeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property LogisticsCompanyCountry() As String
            Get
                Return Me.logisticsCompanyCountryField
            End Get
            Set
                Me.logisticsCompanyCountryField = value
                Me.RaisePropertyChanged("LogisticsCompanyCountry")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property LogisticsCompanyName() As String
            Get
                Return Me.logisticsCompanyNameField
            End Get
            Set
                Me.logisticsCompanyNameField = value
                Me.RaisePropertyChanged("LogisticsCompanyName")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long holds up to 19 digits, but a tax number loses any leading zeros. For example, the
        ''' text 0123456789 read into this field becomes 123456789 and is written back that way.
        ''' ShiptoTaxNo is a String and keeps such digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property LogisticsTaxNumber() As Long
            Get
                Return Me.logisticsTaxNumberField
            End Get
            Set
                Me.logisticsTaxNumberField = value
                Me.RaisePropertyChanged("LogisticsTaxNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LogisticsTaxNumberSpecified() As Boolean
            Get
                Return Me.logisticsTaxNumberFieldSpecified
            End Get
            Set
                Me.logisticsTaxNumberFieldSpecified = value
                Me.RaisePropertyChanged("LogisticsTaxNumberSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' MakeCode follows the same value-plus-flag rule: a 0 is written only when
        ''' MakeCodeSpecified is True, and otherwise the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property MakeCode() As Integer
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MakeCodeSpecified() As Boolean
            Get
                Return Me.makeCodeFieldSpecified
            End Get
            Set
                Me.makeCodeFieldSpecified = value
                Me.RaisePropertyChanged("MakeCodeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
                Me.RaisePropertyChanged("Note")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property Plate() As String
            Get
                Return Me.plateField
            End Get
            Set
                Me.plateField = value
                Me.RaisePropertyChanged("Plate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
                Me.RaisePropertyChanged("PostCode")
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal keeps the value exact rather than binary-rounded. XmlSerializer writes it with
        ''' invariant formatting, so 2.5 is always written with a dot whatever the machine's
        ''' culture.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: Quantity = 0 with QuantitySpecified True writes a 0 element, while
        ''' QuantitySpecified False writes none. This keeps a zero quantity and a missing one
        ''' distinguishable.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
                Me.RaisePropertyChanged("QuantitySpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ShipmentDate and ShipmentTime mirror DocumentDate and DocumentTime: two separate Date
        ''' values, each with its own flag. No code here combines them into one moment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property ShipmentDate() As Date
            Get
                Return Me.shipmentDateField
            End Get
            Set
                Me.shipmentDateField = value
                Me.RaisePropertyChanged("ShipmentDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipmentDateSpecified() As Boolean
            Get
                Return Me.shipmentDateFieldSpecified
            End Get
            Set
                Me.shipmentDateFieldSpecified = value
                Me.RaisePropertyChanged("ShipmentDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property ShipmentTime() As Date
            Get
                Return Me.shipmentTimeField
            End Get
            Set
                Me.shipmentTimeField = value
                Me.RaisePropertyChanged("ShipmentTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipmentTimeSpecified() As Boolean
            Get
                Return Me.shipmentTimeFieldSpecified
            End Get
            Set
                Me.shipmentTimeFieldSpecified = value
                Me.RaisePropertyChanged("ShipmentTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ShiptoAdress keeps this spelling as its element name. The ship-to group (Order 41 to 45)
        ''' comes after the shipment values and before the unit and VAT fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property ShiptoAdress() As String
            Get
                Return Me.shiptoAdressField
            End Get
            Set
                Me.shiptoAdressField = value
                Me.RaisePropertyChanged("ShiptoAdress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property ShiptoCity() As String
            Get
                Return Me.shiptoCityField
            End Get
            Set
                Me.shiptoCityField = value
                Me.RaisePropertyChanged("ShiptoCity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property ShiptoCountry() As String
            Get
                Return Me.shiptoCountryField
            End Get
            Set
                Me.shiptoCountryField = value
                Me.RaisePropertyChanged("ShiptoCountry")
            End Set
        End Property
        
        ''' <summary>
        ''' ShiptoTaxNo is text, so leading zeros survive, unlike in the numeric LogisticsTaxNumber.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property ShiptoTaxNo() As String
            Get
                Return Me.shiptoTaxNoField
            End Get
            Set
                Me.shiptoTaxNoField = value
                Me.RaisePropertyChanged("ShiptoTaxNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property ShiptoTitle() As String
            Get
                Return Me.shiptoTitleField
            End Get
            Set
                Me.shiptoTitleField = value
                Me.RaisePropertyChanged("ShiptoTitle")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property UnitOfMeasureCode() As String
            Get
                Return Me.unitOfMeasureCodeField
            End Get
            Set
                Me.unitOfMeasureCodeField = value
                Me.RaisePropertyChanged("UnitOfMeasureCode")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element in the sequence, at Order 47. A property meant to be written
        ''' after it needs a higher number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property VATRegistrationNo() As String
            Get
                Return Me.vATRegistrationNoField
            End Get
            Set
                Me.vATRegistrationNoField = value
                Me.RaisePropertyChanged("VATRegistrationNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Same per-class event as in the header. A handler attached here receives the name from
        ''' every setter, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive this line object as the sender. One handler attached to many lines
            ' can therefore tell them apart by sender, and by the property name in the args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
