' Describes the XML form of a used-vehicle purchase invoice response, so that XmlSerializer can
' read it into objects and write it back out. The outermost object is
' GetDataUsedVehiclePurchaseInvoiceResponse1, which takes Data, IsReCallService, Messages and
' Status from its base class. Data holds FiModelDataResponse objects, each HeaderList holds
' FiDataHeaderResponse objects, and each header's Details holds UsedVehiclePurchaseInvoiceResponse
' items. Every property setter stores the value first and then raises PropertyChanged with the
' property's name, so listeners also see values assigned during deserialization. Each value-typed
' element has a paired Specified flag marked XmlIgnore, which decides whether the element is
' written and records whether it was read.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiDataHeaderResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold raw values only; outside the class, reads and writes go through the
        ''' properties below, which add the change notification.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private cancelledDocumentNoField As String

        Private createdByField As String

        ''' <summary>
        ''' Starts as Date.MinValue; while createdDateFieldSpecified is False no CreatedDate element
        ''' is written, so that default never reaches the output.
        ''' </summary>
        Private createdDateField As Date

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Travels as its own element; nothing in this class ties it to the length of detailsField,
        ''' so the two can differ, for example DetailRowCount 3 with Details set to Nothing.
        ''' </summary>
        Private detailRowCountField As Integer

        Private detailRowCountFieldSpecified As Boolean

        ''' <summary>
        ''' Detail rows for this header; Nothing and an empty array serialize differently, as a nil
        ''' Details element versus an empty Details wrapper with no children.
        ''' </summary>
        Private detailsField() As UsedVehiclePurchaseInvoiceResponse

        Private documentNoField As String

        Private explanationField As String

        Private fiCancelDocumentNoField As String

        Private fiCancelMessageField As String

        Private fiDocumentNoField As String

        Private fiMessageField As String

        Private fiStatusField As Integer

        Private fiStatusFieldSpecified As Boolean

        Private headerIdField As String

        ''' <summary>
        ''' Unlike the other string fields, its property has no IsNullable setting, so Nothing here
        ''' means the IntegrationKey element is left out entirely rather than written as nil.
        ''' </summary>
        Private integrationKeyField As String

        Private isCancelField As Integer

        Private isCancelFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean, while IsCancel, IsEInvoice, IsMainRecord and IsReverseRecord are Integers;
        ''' XmlSerializer parses each element by its declared type, so switching one between Boolean
        ''' and Integer changes which element text it accepts.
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
        ''' A Long, so register numbers above 2,147,483,647 (the Integer limit) parse without
        ''' overflow.
        ''' </summary>
        Private itemRegisterNoField As Long

        Private itemRegisterNoFieldSpecified As Boolean

        Private modifiedByField As String

        Private modifiedDateField As Date

        Private modifiedDateFieldSpecified As Boolean

        Private sourceCodeField As String

        ''' <summary>
        ''' IsNullable:=true writes Nothing as an empty element marked xsi:nil instead of dropping
        ''' it; Order values 0 through 24 fix the element sequence for the whole class, and
        ''' XmlSerializer rejects the class if one serialized member has an Order and another does
        ''' not, so any new member needs one too.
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
        ''' No IsNullable here because a Date cannot be Nothing; whether the element is present is
        ''' decided by CreatedDateSpecified instead.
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
        ''' XmlIgnore keeps this flag from becoming an element. XmlSerializer links it to
        ''' CreatedDate through the Specified suffix: it writes CreatedDate only when the flag is
        ''' True, and sets the flag True when it reads a CreatedDate element. Setting CreatedDate
        ''' alone leaves the flag False, so the date is not sent.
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
        ''' XmlArray wraps one child element per UsedVehiclePurchaseInvoiceResponse inside a Details
        ''' element; the getter returns the stored array itself, so changing one of its elements
        ''' raises no notification, and only assigning a new array does.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As UsedVehiclePurchaseInvoiceResponse()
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

        ''' <summary>
        ''' Assigning FiStatus does not set FiStatusSpecified; for example, FiStatus = 3 with the
        ''' flag False writes no element, so anything reading that XML gets FiStatus 0 and
        ''' FiStatusSpecified False.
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
        ''' When present, the element still falls at position 15, between HeaderId and IsCancel;
        ''' when the value is Nothing no element appears.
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
        ''' Paired with IsDeliveredSpecified; reading a false value still sets that flag True, so
        ''' the flag, not this Boolean, shows whether the element was sent.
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
        ''' Written only when ItemRegisterNoSpecified is True, like the other numeric elements in
        ''' this class.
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
        ''' Follows the same Specified pairing as CreatedDate; an unset value stays at Date.MinValue
        ''' and is not written.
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
        ''' Order 24 makes this the last element; a member added after it needs Order 25 or higher
        ''' to be written at the end.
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
        ''' Implements the interface event so binding code can subscribe; each of the first three
        ''' classes declares its own event and raiser, because none of them inherits from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Runs after the field is stored, so handlers that read the property see the new value. It
        ''' fires on every set, even when the value is unchanged. RaiseEvent does nothing when no
        ''' handler is attached. It is Protected so subclasses can raise notifications for members
        ''' they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each entry is one header record with its own Details array, giving two levels of nesting
        ''' under every FiModelDataResponse.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy

        ''' <summary>
        ''' A Nothing list is written as a nil HeaderList element; an empty list is written as a
        ''' HeaderList element with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as the header class: one event per setter call, carrying the
        ''' property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataUsedVehiclePurchaseInvoiceResponse1))>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The top-level payload: each FiModelDataResponse here carries its own HeaderList.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy

        Private isReCallServiceField As Boolean

        Private isReCallServiceFieldSpecified As Boolean

        Private messagesField() As KeyAndMessagePair

        ''' <summary>
        ''' Holds an enum value; if the element text matches no ServiceResponseStatus member name,
        ''' XmlSerializer throws while reading.
        ''' </summary>
        Private statusField As ServiceResponseStatus

        Private statusFieldSpecified As Boolean

        ''' <summary>
        ''' XmlArrayItem puts the item elements in the FI response namespace while the Data wrapper
        ''' stays in this class's own namespace. Without it, item elements would be expected in the
        ''' wrapper's namespace, and FI-qualified items would not be matched.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' Written only when IsReCallServiceSpecified is True; a False value with the flag set is
        ''' still written as an element.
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

        ''' <summary>
        ''' Stays Nothing both when the response has a nil Messages element and when it has none at
        ''' all, so those two cases cannot be told apart after reading.
        ''' </summary>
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
        ''' Check StatusSpecified before relying on Status: an absent element leaves the enum at its
        ''' default underlying value 0, the same as a sent member with value 0.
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
        ''' The derived GetDataUsedVehiclePurchaseInvoiceResponse1 inherits this raiser and event,
        ''' so notifications from its inherited properties come from here. XmlInclude on this base
        ''' lets the serializer accept that subclass, marked with xsi:type, wherever the base is
        ''' declared. The subclass's XmlType maps it to the schema name without the trailing 1.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataUsedVehiclePurchaseInvoiceResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Partial Public Class GetDataUsedVehiclePurchaseInvoiceResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxydImvznxy
    End Class

End Namespace
