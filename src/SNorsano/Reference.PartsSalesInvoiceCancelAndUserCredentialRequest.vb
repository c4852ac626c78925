' Defines the XML shapes for a parts-sales-invoice cancel-data service call and for a user
' credential payload, laid out for XmlSerializer and WCF message contracts. A reply travels inward
' from GetCancelDataPartsSalesInvoiceResponse2, whose body member holds
' GetCancelDataPartsSalesInvoiceResponse. That holds a GetCancelDataPartsSalesInvoiceResponse1,
' which inherits Data, Messages, Status and a recall flag from the response base. Data is an array
' of FiModelDataResponse objects, each with a HeaderList of header records that carry their own
' Details rows. Each data class other than the two message wrappers keeps plain backing fields and
' raises PropertyChanged from every setter. Value-type members pair with a Specified flag that
' decides whether their element is written, and Order numbers fix element sequence.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    ''' <summary>
    ''' One header record of the cancel result, holding document numbers, FI status and messages,
    ''' integer flags, audit stamps and the Details rows. Serializable lets it go through runtime
    ''' serializers besides XmlSerializer, and DebuggerStepThrough makes the debugger step over its
    ''' accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfPartsSalesInvoiceCancelResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each String field starts as Nothing; most of their properties carry IsNullable, so
        ''' Nothing is written as an explicit nil element instead of being left out.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue, so an unset date reads as the first day of year one, not as
        ''' "no date"; CreatedDateSpecified is what records absence.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' False on a new instance, so CreatedDate is not written even after a date is stored;
        ''' XmlSerializer sets it True on read only when the element was present.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing here ties this count to the length of detailsField; the two are set
        ''' independently and may disagree.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing until assigned; an empty array and Nothing serialize differently, the first as
        ''' an empty wrapper element and the second as a nil wrapper.
        ''' </summary>
        Private detailsField() As PartsSalesInvoiceCancelResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        ''' <summary>
        ''' The Fi* fields sit beside DocumentNo and CancelledDocumentNo as separate values; no code
        ''' here copies or checks one against another.
        ''' </summary>
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' An Integer code with no range check, so any number the service sends is kept as is; 0 is
        ''' also the value when the element was absent.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other strings, its property lacks IsNullable, so Nothing makes the element
        ''' vanish from the XML instead of appearing as nil.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Stored as Integer rather than Boolean, like the other Is* flags except IsDelivered, so
        ''' values beyond 0 and 1 pass through untouched.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only Boolean among the Is* flags; with its Specified flag False, False and "not
        ''' sent" look the same to a caller.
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
        ''' A 64-bit number, so register values above Integer.MaxValue (2147483647) fit without
        ''' overflow.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        ''' <summary>
        ''' Like createdDateField, defaults to Date.MinValue and is written only when
        ''' ModifiedDateSpecified is True.
        ''' </summary>
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                ' Returns the stored reference directly; no trimming or default substitution
                ' happens on read.
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                ' Raised after the field is stored, so a handler that reads Area sees the new
                ' value; it fires even when the new value equals the old one.
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                ' Each setter passes its own property name as a literal, so renaming a property
                ' without editing this string sends handlers the old name.
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CreatedDate() As Date
            Get
                ' Yields Date.MinValue when nothing was received, whatever CreatedDateSpecified
                ' says, so check the flag before trusting this value.
                Return Me.createdDateField
            End Get
            Set
                ' Storing a date does not set CreatedDateSpecified; a caller building a request
                ' must set both, or the date is silently dropped on write.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting this True with no date assigned makes the serializer write Date.MinValue
                ' as CreatedDate.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DetailRowCount() As Integer
            Get
                Return Me.detailRowCountField
            End Get
            Set
                ' Order 5 places this element after CreatedDate; XmlSerializer needs Order on all
                ' members once any member uses it, so new properties need an Order too.
                Me.detailRowCountField = value
                Me.RaisePropertyChanged("DetailRowCount")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As PartsSalesInvoiceCancelResponse()
            Get
                ' Returns the array itself, so writing into its elements raises no PropertyChanged
                ' here; only assigning a new array does.
                Return Me.detailsField
            End Get
            Set
                ' Replaces the reference without copying, so the caller's array and this object
                ' share the same elements afterwards.
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property FiStatus() As Integer
            Get
                ' Reads 0 both when the service sent 0 and when it sent nothing; FiStatusSpecified
                ' tells the two apart.
                Return Me.fiStatusField
            End Get
            Set
                Me.fiStatusField = value
                Me.RaisePropertyChanged("FiStatus")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FiStatusSpecified() As Boolean
            Get
                Return Me.fiStatusFieldSpecified
            End Get
            Set
                ' For a received object this flag shows whether FiStatus came in the XML; for an
                ' outgoing one it decides whether FiStatus is written.
                Me.fiStatusFieldSpecified = value
                Me.RaisePropertyChanged("FiStatusSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property IntegrationKey() As String
            Get
                ' Nothing here is written as a missing element, not as nil, because the attribute
                ' has no IsNullable.
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property IsCancel() As Integer
            Get
                ' The cancel marker is read as a raw integer, so callers decide which values count
                ' as cancelled.
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property IsDelivered() As Boolean
            Get
                ' Returns False when the element was absent, the same as an explicit False; use
                ' IsDeliveredSpecified to tell them apart.
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
                Me.RaisePropertyChanged("IsDelivered")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property IsMainRecord() As Integer
            Get
                ' IsMainRecord and IsReverseRecord are independent integers; nothing here stops
                ' both being set on one header.
                Return Me.isMainRecordField
            End Get
            Set
                Me.isMainRecordField = value
                Me.RaisePropertyChanged("IsMainRecord")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property ItemRegisterNo() As Long
            Get
                ' Defaults to 0 until set or read from XML; ItemRegisterNoSpecified governs
                ' whether it is written.
                Return Me.itemRegisterNoField
            End Get
            Set
                Me.itemRegisterNoField = value
                Me.RaisePropertyChanged("ItemRegisterNo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property ModifiedDate() As Date
            Get
                ' Same pattern as CreatedDate: Date.MinValue until set, and written only when
                ' ModifiedDateSpecified is True.
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
                Me.RaisePropertyChanged("ModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SourceCode() As String
            Get
                ' Order 24 makes this the last element of a header; a new property placed after it
                ' needs Order 25 or higher.
                Return Me.sourceCodeField
            End Get
            Set
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach to this instance alone; with none attached, RaiseEvent does nothing and
        ''' raises no error.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event for their own properties; each setter
        ''' above routes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a fresh PropertyChangedEventArgs on each call and passes Me as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One group of header records; the response base's Data array holds these, so a whole
        ''' result is an array of groups, each an array of headers. Nothing until assigned, and
        ''' written as a nil wrapper element in that case.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfPartsSalesInvoiceCancelResponsedImvznxy
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfPartsSalesInvoiceCancelResponsedImvznxy()
            Get
                ' Returns the live array; editing its elements does not raise HeaderList change
                ' notifications.
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                ' Fires on every assignment, including assigning the same array again.
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the header class, creating a new event args object for each
            ' notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCancelDataPartsSalesInvoiceResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base envelope for the cancel-data result, carrying Data, Messages and Status; XmlInclude
        ''' lets the serializer accept the GetCancelDataPartsSalesInvoiceResponse1 subclass where
        ''' this base type is declared. The field holds groups of header records and stays Nothing
        ''' when the service sends none.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxy
        
        ''' <summary>
        ''' Defaults to False; read together with IsReCallServiceSpecified, because an absent
        ''' element also gives False.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' The service's key and message pairs, kept as sent; Nothing and empty stay distinct as
        ''' with the other arrays.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Holds the reply status as a ServiceResponseStatus value; a new instance starts at that
        ''' type's default until set or read from XML.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' Status is written only when this is True, and on read it shows whether the reply carried
        ''' a Status element at all.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxy()
            Get
                ' Elements inside this array are qualified with the FI response namespace through
                ' XmlArrayItem, while the wrapper element stays in this class's own namespace.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                ' Order 1 fixes this element right after Data, ahead of Messages and Status.
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                Return Me.messagesField
            End Get
            Set
                ' Stores the reference as given; PropertyChanged reports "Messages" whether the
                ' new array is Nothing, empty or filled.
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' Returns the stored value even when StatusSpecified is False, so an absent status
                ' reads as the type's default.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<remarks/>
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Subclasses such as GetCancelDataPartsSalesInvoiceResponse1 inherit this raiser and
            ' the event, adding no members of their own.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetCancelDataPartsSalesInvoiceResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodRepon"& _ 
        "se")>  _
    Public Class GetCancelDataPartsSalesInvoiceResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxydImvznxy
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Services.User.Services")>  _
    Public Class UserCredentialRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A flat credential payload of application id, password, program name, token and user
        ''' name, with no validation or checks here; the field defaults to 0 and is written only
        ''' when ApplicationIdSpecified is True.
        ''' </summary>
        Private applicationIdField As Integer
        
        Private applicationIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept and serialized as an ordinary string element; nothing here transforms the value,
        ''' and Nothing is written as nil.
        ''' </summary>
        Private passwordField As String
        
        Private programNameField As String
        
        ''' <summary>
        ''' Sent alongside UserName and Password as a separate element; no rule here requires one
        ''' form of credential over the other.
        ''' </summary>
        Private tokenField As String
        
        Private userNameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ApplicationId() As Integer
            Get
                Return Me.applicationIdField
            End Get
            Set
                ' Setting the id does not set ApplicationIdSpecified; without that flag the id is
                ' left out of the XML.
                Me.applicationIdField = value
                Me.RaisePropertyChanged("ApplicationId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ApplicationIdSpecified() As Boolean
            Get
                Return Me.applicationIdFieldSpecified
            End Get
            Set
                ' On read, True means the incoming XML held an ApplicationId element.
                Me.applicationIdFieldSpecified = value
                Me.RaisePropertyChanged("ApplicationIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Password() As String
            Get
                ' Returns exactly what was stored or received.
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ProgramName() As String
            Get
                Return Me.programNameField
            End Get
            Set
                Me.programNameField = value
                Me.RaisePropertyChanged("ProgramName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
                Me.RaisePropertyChanged("Token")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
                ' The PropertyChanged event passes the property name only, not the value, so
                ' handlers must read the property to see the new value.
                Me.RaisePropertyChanged("UserName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataPartsSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Anonymous wrapper element for the service reply that holds the result object; its type
        ''' is the empty subclass GetCancelDataPartsSalesInvoiceResponse1, whose XmlType gives the
        ''' XML type name GetCancelDataPartsSalesInvoiceResponse in the method-response namespace.
        ''' </summary>
        Private getCancelDataPartsSalesInvoiceResultField As GetCancelDataPartsSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataPartsSalesInvoiceResult() As GetCancelDataPartsSalesInvoiceResponse1
            Get
                ' Nothing when the reply held no result, or a nil result since IsNullable is set;
                ' check for Nothing before reading Data or Status.
                Return Me.getCancelDataPartsSalesInvoiceResultField
            End Get
            Set
                Me.getCancelDataPartsSalesInvoiceResultField = value
                ' Notifies only when the whole result object is replaced, not when its inner Data
                ' or Messages change.
                Me.RaisePropertyChanged("GetCancelDataPartsSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification pattern as the other data classes here, with Me as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataPartsSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataPartsSalesInvoice As GetCancelDataPartsSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Request message contract with IsWrapped False, so the single body member is written
            ' into the SOAP body with no extra wrapper element; EditorBrowsable Advanced hides it
            ' from default IntelliSense lists. This constructor leaves the body member as Nothing
            ' for the caller or the serializer to fill.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataPartsSalesInvoice As GetCancelDataPartsSalesInvoice)
            ' Calls the Object constructor before the body member is assigned.
            MyBase.New
            ' Keeps the reference passed in, with no copy or null check; passing Nothing gives the
            ' same state as the parameterless constructor.
            Me.GetCancelDataPartsSalesInvoice = GetCancelDataPartsSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataPartsSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataPartsSalesInvoiceResponse As GetCancelDataPartsSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply message contract mirroring the request: unwrapped, with one body member that
            ' holds the GetCancelDataPartsSalesInvoiceResponse element. The parameterless
            ' constructor leaves that member as Nothing until set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataPartsSalesInvoiceResponse As GetCancelDataPartsSalesInvoiceResponse)
            ' Calls the Object constructor first, matching the request contract's two-step setup.
            MyBase.New
            ' Stores the given response reference as the body member; to reach the header records,
            ' follow GetCancelDataPartsSalesInvoiceResult, then Data, then HeaderList.
            Me.GetCancelDataPartsSalesInvoiceResponse = GetCancelDataPartsSalesInvoiceResponse
        End Sub
    End Class
    
End Namespace
