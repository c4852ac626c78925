' Defines the XML-serializable response tree for a cash-register customer data query.
' GetDataCashRegisterCustomerResponse1 carries a status, messages and a Data array; each Data
' entry holds a HeaderList, and each header holds document fields plus a Details array of
' CashRegisterCustomerResponse rows. XmlSerializer fills the tree by setting each property from
' elements expected in the declared Order, and writes it back by reading the getters in that same
' order. Every setter stores its backing field first and then calls its class's own
' RaisePropertyChanged, so listeners see the new value. Value-typed members are paired with
' Specified flags that decide whether their element appears at all.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiDataHeaderResponseOfCashRegisterCustomerResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold all of the header's state. Only the matching getter and setter
        ''' touch each one, so writing a field directly from inside the class would skip the
        ''' PropertyChanged notification.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' A Date can never be Nothing, so when the element is absent this field keeps
        ''' Date.MinValue. That is why a separate Specified flag is needed to tell "not sent" apart
        ''' from a real date.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Specified fields start False. A freshly constructed header therefore writes none of its
        ''' value-typed elements until the matching flag is set.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class ties this count to detailsField: setting Details leaves
        ''' DetailRowCount unchanged, so a count of 3 can sit beside an array of any length.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing. It is replaced as a whole through the Details setter and never
        ''' resized here.
        ''' </summary>
        Private detailsField() As CashRegisterCustomerResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' The default 0 cannot be told apart from a real status 0 without fiStatusFieldSpecified.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' This is the only string member declared without IsNullable, so it serializes differently
        ''' from its neighbours when it holds Nothing (see the IntegrationKey property).
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' isCancelField, isEInvoiceField, isMainRecordField and isReverseRecordField are Integers,
        ''' not Booleans, so they accept any Integer value rather than only 0 and 1.
        ''' isDeliveredField is the one true Boolean flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Long (64-bit) register number, not an Integer; values above Integer.MaxValue must stay
        ''' in a Long when copied out.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value be written as an empty element marked
        ''' xsi:nil="true" instead of being left out. Order 0 puts it first. Every serialized member
        ''' here carries an Order, which XmlSerializer requires once any member of a type uses one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' Assigning before raising means a handler that reads Area inside the event
                ' already gets the new value. The event fires even when the value is unchanged:
                ' setting Area to "X" twice raises two notifications.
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
        ''' There is no IsNullable because a Date cannot be Nothing. Whether this element is written
        ''' depends only on CreatedDateSpecified.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer uses the
        ''' "&lt;Name&gt;Specified" pairing: on writing, False omits CreatedDate; on reading, it is
        ''' set True when the element is present. For example, setting CreatedDate while leaving
        ''' this False sends no CreatedDate element at all.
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
        ''' Serialized only when DetailRowCountSpecified is True; otherwise a receiver sees no count
        ''' rather than 0.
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
        ''' XmlArray writes a Details wrapper element with one child per row. Nothing becomes a nil
        ''' wrapper, while a zero-length array becomes an empty wrapper. On reading, an empty
        ''' wrapper yields a zero-length array rather than Nothing, so callers should handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As CashRegisterCustomerResponse()
            Get
                Return Me.detailsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing an element
                ' inside the existing array goes through no setter and notifies nobody.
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
        ''' Worked case: FiStatus = 2 with FiStatusSpecified left False serializes no FiStatus
        ''' element, and the receiver keeps its own default. Both must be set for the value to
        ''' travel.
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
        ''' Without IsNullable, a Nothing IntegrationKey is omitted entirely rather than written as
        ''' xsi:nil, unlike the other string members of this header.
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
        ''' An Integer flag serialized as a number; the class places no range on it, so any Integer
        ''' round-trips unchanged.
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
        ''' Boolean default False; IsDeliveredSpecified distinguishes "not delivered" from "not
        ''' sent".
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
        ''' Written only when ItemRegisterNoSpecified is True, like every other value-typed member
        ''' here.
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
        ''' Mirrors CreatedDate: Date.MinValue when absent, and emitted only when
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
        ''' VB creates a hidden PropertyChangedEvent field for this event; RaisePropertyChanged
        ''' reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications too. Callers pass the public
        ''' property name as a string, which must match the property exactly for name-based
        ''' listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local means a handler removed by another thread between
            ' the Nothing check and the call cannot turn the invocation into a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, nothing is raised and no event-args object is allocated.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiModelDataResponseOfCashRegisterCustomerResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry is a full header with its own Details rows; the array is Nothing until set or
        ''' deserialized.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfCashRegisterCustomerResponsedImvznxy
        
        ''' <summary>
        ''' Serialized as a HeaderList wrapper with one child per header. Nothing becomes a nil
        ''' wrapper, as with Details.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfCashRegisterCustomerResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                ' Like Details, only replacing the array notifies; editing a contained header
                ' raises that header's own event, not this one.
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class keeps its own event and its own copy of the raise routine, so subscribing to
        ''' a parent object does not relay changes from its child objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-check-then-invoke pattern as in the header class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataCashRegisterCustomerResponse1)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterCustomerResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the base of GetDataCashRegisterCustomerResponse1. The XmlInclude on this class
        ''' lets XmlSerializer accept that subclass wherever this base type is expected, marking it
        ''' with xsi:type. The subclass adds no members and maps to the XML type name without its
        ''' trailing 1.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfCashRegisterCustomerResponsedImvznxy
        
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Pairs with IsReCallService; while False, that Boolean is left out of the XML.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Messages are kept as KeyAndMessagePair entries; the array is Nothing until set or read.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' Pairs with Status: while False, Status is left out however it was set.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlArrayItem puts each child of the Data wrapper in a namespace different from this
        ''' class's own, matching the namespace that the FiModelData type declares. Dropping it
        ''' would write children that a reader bound to that namespace would not match.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfCashRegisterCustomerResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when IsReCallServiceSpecified is True; a False value and a missing element
        ''' look the same in the property.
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
        ''' IsNullable:=true: Nothing is written as a nil Messages wrapper, and an empty array as an
        ''' empty wrapper.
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
        ''' Written only when StatusSpecified is True, so a receiver reading an unflagged response
        ''' sees no status element at all.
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
        
        ''' <summary>
        ''' Set True by XmlSerializer when a Status element is read. Callers building a response
        ''' must set it themselves for Status to be sent.
        ''' </summary>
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
        
        ''' <summary>
        ''' Notifications from this base class also cover GetDataCashRegisterCustomerResponse1
        ''' instances, since that subclass inherits every property and this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy guard as the other classes, so the Nothing check and the call use
            ' one delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataCashRegisterCustomerResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Partial Public Class GetDataCashRegisterCustomerResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterCustomerResponsedImvznxydImvznxy
    End Class
    
End Namespace
