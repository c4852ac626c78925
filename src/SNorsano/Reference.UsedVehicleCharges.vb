' Declares the XML shapes of a used vehicle charges response as plain serializable classes that
' XmlSerializer reads and writes. Data nests downward: GetDataUsedVehicleChargesResponse1 inherits
' a response base whose Data array holds model entries, each model's HeaderList holds header
' records, and each header's Details array holds UsedVehicleChargesResponse rows. Every class
' implements INotifyPropertyChanged, and each property setter stores the value and then raises
' PropertyChanged with its own name. For value-type members, a paired XmlIgnore Boolean named with
' a Specified suffix tells the serializer whether the element is present. No class checks values
' or keeps members consistent with each other.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano

    ''' <summary>
    ''' Header record of the response, placed in the FI Response XML namespace. Its serialized
    ''' members carry Order values 0 to 24, which fix the element sequence. XmlSerializer rejects a
    ''' type where only some serialized members have an Order, so any new serialized property here
    ''' needs one too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfUsedVehicleChargesResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private areaField As String

        Private branchCodeField As String

        Private cancelledDocumentNoField As String

        Private createdByField As String

        ''' <summary>
        ''' Holds Date's default value (0001-01-01 00:00) until it is assigned or deserialized. On
        ''' its own it cannot show whether the element was present; createdDateFieldSpecified
        ''' records that.
        ''' </summary>
        Private createdDateField As Date

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as a separate value with no link to detailsField. Assigning Details leaves this
        ''' count unchanged, and assigning DetailRowCount leaves the array unchanged.
        ''' </summary>
        Private detailRowCountField As Integer

        Private detailRowCountFieldSpecified As Boolean

        ''' <summary>
        ''' Holds whatever array reference was assigned or deserialized. Changing an element in
        ''' place raises no PropertyChanged; only assigning a new array through Details does.
        ''' </summary>
        Private detailsField() As UsedVehicleChargesResponse

        Private documentNoField As String

        Private explanationField As String

        Private fiCancelDocumentNoField As String

        Private fiCancelMessageField As String

        Private fiDocumentNoField As String

        Private fiMessageField As String

        Private fiStatusField As Integer

        Private fiStatusFieldSpecified As Boolean

        Private headerIdField As String

        Private integrationKeyField As String

        Private isCancelField As Integer

        Private isCancelFieldSpecified As Boolean

        Private isDeliveredField As Boolean

        Private isDeliveredFieldSpecified As Boolean

        Private isEInvoiceField As Integer

        Private isEInvoiceFieldSpecified As Boolean

        Private isMainRecordField As Integer

        Private isMainRecordFieldSpecified As Boolean

        Private isReverseRecordField As Integer

        Private isReverseRecordFieldSpecified As Boolean

        Private itemRegisterNoField As Long

        Private itemRegisterNoFieldSpecified As Boolean

        Private modifiedByField As String

        Private modifiedDateField As Date

        Private modifiedDateFieldSpecified As Boolean

        Private sourceCodeField As String

        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as an empty element marked xsi:nil="true"
        ''' rather than being left out. On input, such an element deserializes back to Nothing.
        ''' Every string property here follows this rule except IntegrationKey.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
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
        ''' Written only when CreatedDateSpecified is True. A caller who sets just CreatedDate and
        ''' leaves the flag False sends no element, and the value is lost on the wire.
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
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer instead uses the name pattern:
        ''' it reads the flag to decide whether CreatedDate is written, and sets it True when
        ''' CreatedDate appears in incoming XML. An absent element leaves it False and CreatedDate
        ''' at its default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Paired with DetailRowCountSpecified in the same way as CreatedDate. The class does not
        ''' derive it from Details: a header with three Details rows and a count of 5 serializes
        ''' both values exactly as set.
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
        ''' XmlArray wraps the rows in a Details element, with one child element per
        ''' UsedVehicleChargesResponse. With IsNullable, a Nothing array is written as a nil Details
        ''' element. An empty array gives an empty wrapper element instead, so the two cases stay
        ''' distinct on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As UsedVehicleChargesResponse()
            Get
                Return Me.detailsField
            End Get
            Set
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
        ''' Unlike the other strings, this one has no IsNullable. A Nothing value therefore drops
        ''' the element completely rather than writing a nil element, and a missing element on input
        ''' leaves the property Nothing.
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
        ''' Held as an Integer rather than a Boolean, so any integer value round-trips unchanged;
        ''' the class does not limit it to 0 or 1. It is emitted only when IsCancelSpecified is
        ''' True, and IsEInvoice, IsMainRecord and IsReverseRecord follow the same rules.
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
        ''' The only flag here typed as Boolean. If IsDeliveredSpecified is False the element is
        ''' left out, so a receiver cannot tell an intended False from an absent value.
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
        ''' Long (64-bit) value, written only while ItemRegisterNoSpecified is True. Like the other
        ''' value-type members, it stays at its default of 0 when absent on input.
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
        ''' Follows the same Specified pairing as CreatedDate. Setting ModifiedDate alone does not
        ''' set ModifiedDateSpecified.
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
        ''' Raised after every property assignment, including assignments of an equal value, because
        ''' no setter compares the old value with the new one. Deserialization goes through the same
        ''' setters, so listeners attached to an existing instance are notified during
        ''' deserialization as well.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can raise the same event. RaiseEvent does nothing when
        ''' no handler is attached, so setters work on an instance with no listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Middle level of the nesting. It holds only the array of header records and sits in the same
    ''' FI Response namespace as its items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfUsedVehicleChargesResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private headerListField() As FiDataHeaderResponseOfUsedVehicleChargesResponsedImvznxy

        ''' <summary>
        ''' A Nothing array serializes as a nil HeaderList element, while an empty array serializes
        ''' as an empty HeaderList element. Consumers walking Data, then HeaderList, then Details
        ''' must handle Nothing at each level, since any of the three arrays can deserialize to
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfUsedVehicleChargesResponsedImvznxy()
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
    ''' Generic-style envelope carrying the payload plus status information, declared in the Core
    ''' namespace. XmlInclude registers GetDataUsedVehicleChargesResponse1 with the serializer. That
    ''' lets a base-typed member hold the derived type, which is then written with an xsi:type
    ''' attribute, and read back as the derived type when one appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataUsedVehicleChargesResponse1)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleChargesResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Top of the data chain: each entry holds its own HeaderList. Nothing and an empty array
        ''' are kept apart on the wire in the same way as HeaderList.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfUsedVehicleChargesResponsedImvznxy

        Private isReCallServiceField As Boolean

        Private isReCallServiceFieldSpecified As Boolean

        ''' <summary>
        ''' Array of KeyAndMessagePair entries carried alongside Data. This class does not read or
        ''' check them.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair

        ''' <summary>
        ''' Written only when statusFieldSpecified is True. When the Status element is missing on
        ''' input, the field keeps the default value of ServiceResponseStatus.
        ''' </summary>
        Private statusField As ServiceResponseStatus

        Private statusFieldSpecified As Boolean

        ''' <summary>
        ''' The envelope lives in the Core namespace, but the items come from the FI Response
        ''' namespace. XmlArrayItem therefore qualifies each child with that namespace, while the
        ''' Data wrapper element stays in the envelope's namespace. Dropping that setting would
        ''' expect the items in the Core namespace and break matching against the service's XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfUsedVehicleChargesResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' Written only when IsReCallServiceSpecified is True. Leaving the flag False drops the
        ''' element, even if the value is True.
        ''' </summary>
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
        ''' Needs StatusSpecified set to True to appear in the output. This class reads no meaning
        ''' from the value; it only stores it and raises the change notification.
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
        ''' Declared separately in each class because the classes share no base type except the
        ''' envelope and its one subclass. The subclass inherits this method and the PropertyChanged
        ''' event rather than declaring its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Concrete response type, adding no members to the envelope. TypeName gives it the XML type
    ''' name GetDataUsedVehicleChargesResponse in the MethodReponse namespace, so the 1 in the class
    ''' name never appears in XML. Its inherited elements keep the order set by their Order values
    ''' on the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataUsedVehicleChargesResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class GetDataUsedVehicleChargesResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleChargesResponsedImvznxydImvznxy
    End Class
End Namespace
