' Defines the XML-serializable message shapes for one service call: a DataRequest goes out, and a
' GetDataBOSPResponse1 envelope comes back carrying a Data array of FiModelDataResponse objects.
' Each of those holds a HeaderList of FiDataHeaderResponse records, and each header holds a
' Details array of BOSPResponse rows. XmlSerializer maps each public property to an element in the
' sequence set by its Order value. Value-typed members are paired with an XmlIgnore'd Specified
' flag that decides whether the element is written and records whether it was read. Every setter
' stores the value and then raises PropertyChanged with the property's own name, so listeners see
' each assignment, including those the serializer makes while reading a reply.
Namespace SNorsano

    ''' <summary>
    ''' Header record of the response, one per document: scalar header values, then the Details
    ''' rows. String members marked IsNullable are written as an explicit nil element when Nothing.
    ''' Value-typed members are emitted only through their paired Specified flag. For example, a
    ''' header with CreatedDate set but CreatedDateSpecified left False produces XML with no
    ''' CreatedDate element at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfBOSPResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Within the class, backing fields are touched only through their properties, so every
        ''' change goes through RaisePropertyChanged; assigning a field directly would skip the
        ''' notification.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private cancelledDocumentNoField As String

        Private createdByField As String

        ''' <summary>
        ''' The Date value and its Specified flag travel as a pair. The serializer writes
        ''' CreatedDate only when createdDateFieldSpecified is True. When the element is absent on
        ''' reading, the Date stays at its default value and the flag stays False.
        ''' </summary>
        Private createdDateField As Date

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' DetailRowCount is stored independently of Details; nothing here computes it from the
        ''' array length, so the two can disagree if only one is set.
        ''' </summary>
        Private detailRowCountField As Integer

        Private detailRowCountFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as a Details wrapper element with one child per BOSPResponse. Nothing and a
        ''' zero-length array give different XML: Nothing gives a nil element, an empty array gives
        ''' an empty wrapper.
        ''' </summary>
        Private detailsField() As BOSPResponse

        Private documentNoField As String

        Private explanationField As String

        Private fiCancelDocumentNoField As String

        Private fiCancelMessageField As String

        Private fiDocumentNoField As String

        Private fiMessageField As String

        ''' <summary>
        ''' FiStatus and the Is* flags below other than IsDelivered are plain Integers; the code
        ''' gives no meaning to particular numbers and accepts any value in Integer range.
        ''' </summary>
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

        ''' <summary>
        ''' Declared Long rather than Integer, so register numbers above 2,147,483,647 round-trip
        ''' without overflow.
        ''' </summary>
        Private itemRegisterNoField As Long

        Private itemRegisterNoFieldSpecified As Boolean

        Private modifiedByField As String

        Private modifiedDateField As Date

        Private modifiedDateFieldSpecified As Boolean

        Private sourceCodeField As String

        '''<summary>
        '''Area
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads Area inside
                ' PropertyChanged sees the new value. There is no equality check: assigning the
                ' same string again still raises the event.
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        '''<summary>
        '''BranchCode
        '''</summary>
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

        '''<summary>
        '''CancelledDocumentNo
        '''</summary>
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

        '''<summary>
        '''CreatedBy
        '''</summary>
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

        '''<summary>
        '''CreatedDate
        '''</summary>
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
        ''' through the member name plus the Specified suffix. Code building a header must set it to
        ''' True after setting CreatedDate, or the date is dropped. After deserialization it is True
        ''' only if the element was present.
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

        '''<summary>
        '''DetailRowCount
        '''</summary>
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

        ''' <summary>
        ''' With the flag False, a DetailRowCount of 0 is omitted. With the flag True, it is written
        ''' as an element holding 0, so a receiver can tell "not sent" apart from a real zero.
        ''' </summary>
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

        '''<summary>
        '''Details
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As BOSPResponse()
            Get
                Return Me.detailsField
            End Get
            Set
                ' The array reference is stored as given, without a copy or a check. Later changes
                ' to the caller's array elements therefore show up here without any
                ' PropertyChanged event.
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property

        '''<summary>
        '''DocumentNo
        '''</summary>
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

        '''<summary>
        '''Explanation
        '''</summary>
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

        '''<summary>
        '''FiCancelDocumentNo
        '''</summary>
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

        '''<summary>
        '''FiCancelMessage
        '''</summary>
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

        '''<summary>
        '''FiDocumentNo
        '''</summary>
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

        '''<summary>
        '''FiMessage
        '''</summary>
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

        '''<summary>
        '''FiStatus
        '''</summary>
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

        ''' <summary>
        ''' FiStatus follows the same rule: its element appears in output only when this flag is
        ''' True. A status of 0 set without the flag leaves no trace in the XML.
        ''' </summary>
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

        '''<summary>
        '''HeaderId
        '''</summary>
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

        '''<summary>
        '''IntegrationKey
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property IntegrationKey() As String
            Get
                ' Unlike the other string members, IntegrationKey's element carries no IsNullable.
                ' A Nothing value is therefore left out of the XML rather than written as a nil
                ' element.
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property

        '''<summary>
        '''IsCancel
        '''</summary>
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

        '''<summary>
        '''IsDelivered
        '''</summary>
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

        ''' <summary>
        ''' IsDelivered is a Boolean, so without this flag a False value could not be told apart
        ''' from a missing element. Together they give three states on the wire: absent, false and
        ''' true.
        ''' </summary>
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

        '''<summary>
        '''IsEInvoice
        '''</summary>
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

        ''' <summary>
        ''' IsEInvoice, IsMainRecord and IsReverseRecord each have their own flag, and any mix of
        ''' them may be present. Setting one flag never sets another.
        ''' </summary>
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

        '''<summary>
        '''IsMainRecord
        '''</summary>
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

        '''<summary>
        '''IsReverseRecord
        '''</summary>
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

        '''<summary>
        '''ItemRegisterNo
        '''</summary>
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

        '''<summary>
        '''ModifiedBy
        '''</summary>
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

        '''<summary>
        '''ModifiedDate
        '''</summary>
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

        ''' <summary>
        ''' ModifiedDate has the same rule as CreatedDate. After reading a reply that lacks the
        ''' element, check this flag before trusting the Date, because the default Date is
        ''' indistinguishable from a sent value.
        ''' </summary>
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

        '''<summary>
        '''SourceCode
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SourceCode() As String
            Get
                Return Me.sourceCodeField
            End Get
            Set
                ' SourceCode is the last element, at Order 24. A new member added after it needs a
                ' higher Order so the element sequence stays ascending.
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property

        ''' <summary>
        ''' Backing event for INotifyPropertyChanged; it has no subscribers until a handler is
        ''' attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class uses this method. RaiseEvent does nothing when no handler is
        ''' attached, so setters behave the same with or without listeners. The name passed must
        ''' match the property name exactly for binding code to react to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Middle level of the response. It carries no values of its own, so a reply's rows are reached
    ''' as Data(i).HeaderList(j).Details(k), with each level possibly Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfBOSPResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Serialized as a HeaderList wrapper with one child per header. Nothing becomes a nil
        ''' element because IsNullable is set, which differs from an empty list.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfBOSPResponsedImvznxy

        '''<summary>
        '''HeaderList
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfBOSPResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                ' The setter stores the reference as given and raises the event once for the whole
                ' array, not once per header.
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
    ''' Common envelope for the reply: the Data payload plus IsReCallService, Messages and Status.
    ''' XmlInclude registers GetDataBOSPResponse1, so the serializer can read or write that derived
    ''' type wherever this base type is declared, identifying it with an xsi:type attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataBOSPResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfBOSPResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each Data entry is one FiModelDataResponse. Because the array may be Nothing or empty,
        ''' check it before indexing.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfBOSPResponsedImvznxy

        ''' <summary>
        ''' IsReCallService is carried as received. Nothing in this class acts on it; only its
        ''' Specified flag decides whether it appears on the wire.
        ''' </summary>
        Private isReCallServiceField As Boolean

        Private isReCallServiceFieldSpecified As Boolean

        ''' <summary>
        ''' The Messages items are KeyAndMessagePair values in a nullable wrapper. Nothing here ties
        ''' them to Status or Data.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair

        ''' <summary>
        ''' The Status value is only meaningful when statusFieldSpecified is True. Otherwise it
        ''' holds the type's default, whether or not the service meant that value.
        ''' </summary>
        Private statusField As ServiceResponseStatus

        Private statusFieldSpecified As Boolean

        '''<summary>
        '''Data
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfBOSPResponsedImvznxy()
            Get
                ' Through XmlArrayItem, Data's items are declared in the FI response schema
                ' namespace, while the wrapper element stays in this class's core namespace. If
                ' either namespace changes, incoming elements no longer match and the serializer
                ' skips them, leaving Data empty or Nothing.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        '''<summary>
        '''IsReCallService
        '''</summary>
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

        ''' <summary>
        ''' When this flag is False, IsReCallService is not written, and False may mean either "sent
        ''' as false" or "not sent".
        ''' </summary>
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

        '''<summary>
        '''Messages
        '''</summary>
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

        '''<summary>
        '''Status
        '''</summary>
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
        ''' Code inspecting a reply should check StatusSpecified before Status, since a missing
        ''' element and the default value look the same once read.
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
        ''' Each envelope instance has its own event, so listeners attached to the base part also
        ''' see changes made through GetDataBOSPResponse1.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so the derived reply type reuses this method; it shares the same naming rule
        ''' as the other classes' versions.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Adds no members. TypeName maps the XML type GetDataBOSPResponse onto this class despite the
    ''' differing class name, and it sits in the method-response namespace. Everything it holds
    ''' comes from the base envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataBOSPResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services."& _ 
        "MethodReponse")>  _
    Public Class GetDataBOSPResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfBOSPResponsedImvznxydImvznxy
    End Class

    ''' <summary>
    ''' Request message sent to the service. It filters by BranchCode, DocumentNo and a StartDate to
    ''' EndDate range, and carries UserName and Password as ordinary elements in the body. Elements
    ''' are written in Order 0 to 5: BranchCode, DocumentNo, EndDate, Password, StartDate, UserName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Request")>  _
    Public Class DataRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private branchCodeField As String

        Private documentNoField As String

        ''' <summary>
        ''' Each date reaches the wire only when its Specified flag is True. For example, setting
        ''' StartDate and EndDate but only StartDateSpecified sends a request with a StartDate
        ''' element and no EndDate element.
        ''' </summary>
        Private endDateField As Date

        Private endDateFieldSpecified As Boolean

        ''' <summary>
        ''' When Nothing, Password is sent as a nil element rather than omitted, because IsNullable
        ''' is set, and the same holds for UserName.
        ''' </summary>
        Private passwordField As String

        Private startDateField As Date

        Private startDateFieldSpecified As Boolean

        Private userNameField As String

        '''<summary>
        '''BranchCode
        '''</summary>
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

        '''<summary>
        '''DocumentNo
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        '''<summary>
        '''EndDate
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("EndDate")
            End Set
        End Property

        ''' <summary>
        ''' The EndDate setter does not touch this flag; callers set both, in either order, before
        ''' the request is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
                Me.RaisePropertyChanged("EndDateSpecified")
            End Set
        End Property

        '''<summary>
        '''Password
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property

        '''<summary>
        '''StartDate
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("StartDate")
            End Set
        End Property

        ''' <summary>
        ''' StartDateSpecified has the same rule: the flag is not set implicitly by assigning
        ''' StartDate. Nothing here checks that StartDate precedes EndDate.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
                Me.RaisePropertyChanged("StartDateSpecified")
            End Set
        End Property

        '''<summary>
        '''UserName
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
                Me.RaisePropertyChanged("UserName")
            End Set
        End Property

        ''' <summary>
        ''' DataRequest has its own PropertyChanged event, independent of the response classes'
        ''' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by all six DataRequest setters after the store, and once per assignment, even
        ''' when the value is unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
