' Describes, as nested XML-serializable objects, the response returned for a vehicle transfer
' location data request. GetDataVehicleTransferLocationResponse1 inherits a Data array of model
' entries. Each entry holds a HeaderList of header records, and each header carries a Details
' array of VehicleTransferLocationResponse rows. XmlSerializer drives the whole path: it reads and
' writes public properties in the fixed Order given by their attributes, and it consults the
' paired Specified flags to decide whether each such element appears. Every setter stores into a
' private backing field and then calls its class's RaisePropertyChanged, so deserialization and
' bound code produce the same change events.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano

    ''' <summary>
    ''' Header record of the response. With no TypeName given, its XML type name is the class name.
    ''' It sits in the financial-services response namespace, the same namespace the Data array
    ''' items of the base response class are placed in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfVehicleTransferLocationResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields stay Nothing until set. Where the property's attribute has IsNullable
        ''' true, a Nothing string is written as an empty element marked nil instead of being
        ''' dropped.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private cancelledDocumentNoField As String

        Private createdByField As String

        ''' <summary>
        ''' Date backing field defaults to Date.MinValue. Whether it ever reaches the XML depends
        ''' only on createdDateFieldSpecified, not on this value.
        ''' </summary>
        Private createdDateField As Date

        ''' <summary>
        ''' XmlSerializer reads and writes this flag. When it is False the CreatedDate element is
        ''' skipped on output, and the serializer sets it True when the element is found on input.
        ''' Assigning CreatedDate alone leaves it False, so the date is silently omitted.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Count kept as its own field. Nothing in this class ties it to the length of
        ''' detailsField, so callers reading both must not assume they agree.
        ''' </summary>
        Private detailRowCountField As Integer

        Private detailRowCountFieldSpecified As Boolean

        ''' <summary>
        ''' Array of detail rows. Nothing and an empty array differ on the wire: Nothing becomes a
        ''' nil Details element, while an empty array becomes an empty wrapper element.
        ''' </summary>
        Private detailsField() As VehicleTransferLocationResponse

        Private documentNoField As String

        Private explanationField As String

        Private fiCancelDocumentNoField As String

        Private fiCancelMessageField As String

        Private fiDocumentNoField As String

        Private fiMessageField As String

        ''' <summary>
        ''' Status held as a plain Integer. The class gives no meaning to its values, and only
        ''' fiStatusFieldSpecified decides whether it is sent.
        ''' </summary>
        Private fiStatusField As Integer

        Private fiStatusFieldSpecified As Boolean

        Private headerIdField As String

        Private integrationKeyField As String

        Private isCancelField As Integer

        Private isCancelFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike isCancelField, isEInvoiceField, isMainRecordField and isReverseRecordField, which
        ''' are Integer, this flag is a Boolean, so it serializes as true or false rather than as a
        ''' number.
        ''' </summary>
        Private isDeliveredField As Boolean

        Private isDeliveredFieldSpecified As Boolean

        Private isEInvoiceField As Integer

        Private isEInvoiceFieldSpecified As Boolean

        Private isMainRecordField As Integer

        Private isMainRecordFieldSpecified As Boolean

        Private isReverseRecordField As Integer

        Private isReverseRecordFieldSpecified As Boolean

        ''' <summary>
        ''' Long rather than Integer, so a register number beyond the 32-bit range, such as
        ''' 3000000000, fits without overflow.
        ''' </summary>
        Private itemRegisterNoField As Long

        Private itemRegisterNoFieldSpecified As Boolean

        Private modifiedByField As String

        Private modifiedDateField As Date

        Private modifiedDateFieldSpecified As Boolean

        Private sourceCodeField As String

        ''' <summary>
        ''' Order values 0 to 24 fix the element sequence. XmlSerializer requires every serialized
        ''' member of a type to carry an Order once any member does, so a new property needs an
        ''' Order of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' The field is assigned before the event fires, so a PropertyChanged handler
                ' reading Area already sees the new value. The event fires even when the value is
                ' unchanged.
                Me.areaField = value
                ' This string must match the property name exactly, because listeners compare
                ' against it. Renaming the property without updating the string stops their
                ' updates.
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CancelledDocumentNo() As String
            Get
                Return Me.cancelledDocumentNoField
            End Get
            Set
                Me.cancelledDocumentNoField = value
                Me.RaisePropertyChanged("CancelledDocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' No IsNullable here, because a Date cannot be Nothing. Whether the element is emitted
        ''' depends solely on CreatedDateSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer links it to CreatedDate
        ''' only through the name pattern PropertyNameSpecified, so renaming either property breaks
        ''' the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Raises its own change event, separate from CreatedDate's. A listener tracking
                ' whether the date will be sent must watch this name too.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: with DetailRowCount = 3 but DetailRowCountSpecified left False, the output has
        ''' no DetailRowCount element at all, while Details is still written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DetailRowCount() As Integer
            Get
                Return Me.detailRowCountField
            End Get
            Set
                Me.detailRowCountField = value
                Me.RaisePropertyChanged("DetailRowCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DetailRowCountSpecified() As Boolean
            Get
                Return Me.detailRowCountFieldSpecified
            End Get
            Set
                Me.detailRowCountFieldSpecified = value
                Me.RaisePropertyChanged("DetailRowCountSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the rows in a single Details element with one child per
        ''' VehicleTransferLocationResponse. Because no XmlArrayItem is given, the child element
        ''' name comes from the item type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As VehicleTransferLocationResponse()
            Get
                Return Me.detailsField
            End Get
            Set
                ' Stores the caller's array reference. Replacing an element inside that array
                ' later raises no PropertyChanged; only assigning a new array does.
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Explanation() As String
            Get
                Return Me.explanationField
            End Get
            Set
                Me.explanationField = value
                Me.RaisePropertyChanged("Explanation")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property FiCancelDocumentNo() As String
            Get
                Return Me.fiCancelDocumentNoField
            End Get
            Set
                Me.fiCancelDocumentNoField = value
                Me.RaisePropertyChanged("FiCancelDocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property FiCancelMessage() As String
            Get
                Return Me.fiCancelMessageField
            End Get
            Set
                Me.fiCancelMessageField = value
                Me.RaisePropertyChanged("FiCancelMessage")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FiDocumentNo() As String
            Get
                Return Me.fiDocumentNoField
            End Get
            Set
                Me.fiDocumentNoField = value
                Me.RaisePropertyChanged("FiDocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FiMessage() As String
            Get
                Return Me.fiMessageField
            End Get
            Set
                Me.fiMessageField = value
                Me.RaisePropertyChanged("FiMessage")
            End Set
        End Property

        ''' <summary>
        ''' Integer status with a Specified pair. A FiStatus of 0 is sent only when
        ''' FiStatusSpecified is True, so a value of 0 and an absent value stay distinguishable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' Unlike the other string properties, IntegrationKey has no IsNullable. A Nothing value
        ''' therefore omits the element entirely instead of writing a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' Example of the Integer-plus-Specified pattern: setting IsCancel = 1 and
        ''' IsCancelSpecified = True writes the element with 1, while setting IsCancel = 1 alone
        ''' writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property IsCancel() As Integer
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsCancelSpecified() As Boolean
            Get
                Return Me.isCancelFieldSpecified
            End Get
            Set
                Me.isCancelFieldSpecified = value
                Me.RaisePropertyChanged("IsCancelSpecified")
            End Set
        End Property

        ''' <summary>
        ''' On input, a missing element leaves both IsDelivered and IsDeliveredSpecified False.
        ''' Check the flag before treating False as a real answer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property IsDelivered() As Boolean
            Get
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
                Me.RaisePropertyChanged("IsDelivered")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeliveredSpecified() As Boolean
            Get
                Return Me.isDeliveredFieldSpecified
            End Get
            Set
                Me.isDeliveredFieldSpecified = value
                Me.RaisePropertyChanged("IsDeliveredSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property IsEInvoice() As Integer
            Get
                Return Me.isEInvoiceField
            End Get
            Set
                Me.isEInvoiceField = value
                Me.RaisePropertyChanged("IsEInvoice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEInvoiceSpecified() As Boolean
            Get
                Return Me.isEInvoiceFieldSpecified
            End Get
            Set
                Me.isEInvoiceFieldSpecified = value
                Me.RaisePropertyChanged("IsEInvoiceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property IsMainRecord() As Integer
            Get
                Return Me.isMainRecordField
            End Get
            Set
                Me.isMainRecordField = value
                Me.RaisePropertyChanged("IsMainRecord")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsMainRecordSpecified() As Boolean
            Get
                Return Me.isMainRecordFieldSpecified
            End Get
            Set
                Me.isMainRecordFieldSpecified = value
                Me.RaisePropertyChanged("IsMainRecordSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property IsReverseRecord() As Integer
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                Me.isReverseRecordField = value
                Me.RaisePropertyChanged("IsReverseRecord")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReverseRecordSpecified() As Boolean
            Get
                Return Me.isReverseRecordFieldSpecified
            End Get
            Set
                Me.isReverseRecordFieldSpecified = value
                Me.RaisePropertyChanged("IsReverseRecordSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 21 sits between IsReverseRecord and ModifiedBy, so moving it changes the element
        ''' sequence the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property ItemRegisterNo() As Long
            Get
                Return Me.itemRegisterNoField
            End Get
            Set
                Me.itemRegisterNoField = value
                Me.RaisePropertyChanged("ItemRegisterNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemRegisterNoSpecified() As Boolean
            Get
                Return Me.itemRegisterNoFieldSpecified
            End Get
            Set
                Me.itemRegisterNoFieldSpecified = value
                Me.RaisePropertyChanged("ItemRegisterNoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
                Me.RaisePropertyChanged("ModifiedBy")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Specified rule as CreatedDate: ModifiedDate is emitted only when
        ''' ModifiedDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
                Me.RaisePropertyChanged("ModifiedDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ModifiedDateSpecified() As Boolean
            Get
                Return Me.modifiedDateFieldSpecified
            End Get
            Set
                Me.modifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("ModifiedDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element, at Order 24. A property appended after it should take Order 25.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SourceCode() As String
            Get
                Return Me.sourceCodeField
            End Get
            Set
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property

        ''' <summary>
        ''' Every property setter in this class raises this event. Handlers run synchronously on the
        ''' thread that assigns the property, including while XmlSerializer fills the object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived types can notify for their own properties. It accepts any string
        ''' and does not check that the string names a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same with
            ' or without listeners. The sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Container holding a single HeaderList array, placed between the base response's Data array
    ''' and the header records. One Data entry can hold several headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfVehicleTransferLocationResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private headerListField() As FiDataHeaderResponseOfVehicleTransferLocationResponsedImvznxy

        ''' <summary>
        ''' HeaderList is written as a wrapper element with one child per header. Because IsNullable
        ''' is True, Nothing produces a nil HeaderList element rather than no element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfVehicleTransferLocationResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Base response for GetDataVehicleTransferLocationResponse1. XmlInclude registers that derived
    ''' type, so XmlSerializer accepts and produces it, marked with xsi:type, wherever this base
    ''' type is expected. The class itself lives in the core model namespace, not the
    ''' financial-services one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataVehicleTransferLocationResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferLocationResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dataField() As FiModelDataResponseOfVehicleTransferLocationResponsedImvznxy

        ''' <summary>
        ''' Boolean with a Specified pair, so an absent IsReCallService element leaves both fields
        ''' False.
        ''' </summary>
        Private isReCallServiceField As Boolean

        Private isReCallServiceFieldSpecified As Boolean

        ''' <summary>
        ''' List of key and message pairs. This class does nothing to keep it consistent with
        ''' Status.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair

        Private statusField As ServiceResponseStatus

        Private statusFieldSpecified As Boolean

        ''' <summary>
        ''' XmlArrayItem places the child elements of Data in the financial-services response
        ''' namespace, while the Data wrapper stays in this class's core namespace. Removing it
        ''' changes the namespace in which the items are written and expected.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfVehicleTransferLocationResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReCallServiceSpecified() As Boolean
            Get
                Return Me.isReCallServiceFieldSpecified
            End Get
            Set
                Me.isReCallServiceFieldSpecified = value
                Me.RaisePropertyChanged("IsReCallServiceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property

        ''' <summary>
        ''' The Status element at Order 3 appears only when StatusSpecified is True. Reading Status
        ''' without checking the flag returns the field's default whenever the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same helper as in the other classes. Each object keeps its own PropertyChanged event, so
        ''' a change inside a nested header does not notify listeners attached to the enclosing
        ''' response.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Concrete response type. TypeName gives it the XML name
    ''' GetDataVehicleTransferLocationResponse in the method-response namespace, while its class
    ''' name carries a trailing 1. It adds no members, so all data and Specified rules come from the
    ''' base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataVehicleTransferLocationResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class GetDataVehicleTransferLocationResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferLocationResponsedImvznxydImvznxy
    End Class

End Namespace
