' Defines the XML data contracts for a SOAP-style service: request objects for customer lookup and
' data updates, a per-record update result, a generic response wrapper holding an array of those
' results with messages and a status, and a key/message pair. XmlSerializer reads and writes them
' through public properties. It emits elements in each property's Order, skips nullable strings
' and arrays as xsi:nil when Nothing, and writes value-type elements only when the matching
' XxxSpecified flag is True. Every setter stores the value and then raises PropertyChanged with
' the property's name, so bound views see changes made in code and during deserialization.
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace SNorsano

    ''' <summary>
    ''' Key/message pair that appears as an item of the response wrapper's Messages array. Both
    ''' elements are nillable strings, so a Nothing value is written as an xsi:nil element rather
    ''' than being left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Class KeyAndMessagePair
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for Key; only the Key property reads or writes it, so every change goes
        ''' through the notifying setter.
        ''' </summary>
        Private keyField As String
        
        Private messageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads Key back
                ' inside PropertyChanged already sees the new value.
                Me.keyField = value
                ' No equality check is made: assigning the same string again still raises
                ' PropertyChanged. Handlers must tolerate repeated notifications.
                Me.RaisePropertyChanged("Key")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Message() As String
            Get
                ' Returns whatever was last assigned or deserialized, including Nothing when the
                ' element arrived as xsi:nil.
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                ' The literal "Message" must match the property name exactly; renaming the
                ' property without this string leaves listeners filtering by name silently
                ' unnotified.
                Me.RaisePropertyChanged("Message")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive Me as sender and the changed property's name in the event arguments;
        ''' the same event also fires for the XxxSpecified flags in other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can raise notifications for their own members using the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters are
            ' safe to call on objects nobody is listening to, including during deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Incadea.Services.Meth"& _
        "odResponse")>  _
    Public Class GetCustomerDataResponse
        Inherits ServiceResponseBaseOfArrayOfCustomerDataResponseWTUmGHoB
        
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Incadea.Services.Requ"& _
        "est")>  _
    Public Class CustomerDataRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Branch code sent with a customer-data request; serialized first (Order 0) and written as
        ''' xsi:nil when Nothing.
        ''' </summary>
        Private branchCodeField As String
        
        ''' <summary>
        ''' Customer number, serialized second (Order 1); like BranchCode it is a nillable string,
        ''' so leaving it unset still produces an element.
        ''' </summary>
        Private customerNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                ' Raised after the store, matching every other setter in this file.
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CustomerNo() As String
            Get
                Return Me.customerNoField
            End Get
            Set
                Me.customerNoField = value
                Me.RaisePropertyChanged("CustomerNo")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class UpdateDataResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for one update result. String fields are written as nil when Nothing.
        ''' Value-type fields pair with a Boolean XxxFieldSpecified that records whether the element
        ''' was present.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private documentNoField As String
        
        ''' <summary>
        ''' Entry number; an Integer defaults to 0, so a 0 here is ambiguous unless
        ''' entryNoFieldSpecified is checked.
        ''' </summary>
        Private entryNoField As Integer
        
        ''' <summary>
        ''' Set to True by XmlSerializer when an EntryNo element is read; when False on output, the
        ''' EntryNo element is omitted entirely.
        ''' </summary>
        Private entryNoFieldSpecified As Boolean
        
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the other strings, IntegrationKey carries no IsNullable, so a Nothing value is
        ''' omitted from the XML instead of written as nil.
        ''' </summary>
        Private integrationKeyField As String
        
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        Private isMainRecordField As Integer
        
        Private isMainRecordFieldSpecified As Boolean
        
        Private isReverseRecordField As Integer
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' Success indicator carried as an Integer, not a Boolean, so any integer value can arrive;
        ''' the code attaches no meaning to particular values.
        ''' </summary>
        Private isSuccessField As Integer
        
        ''' <summary>
        ''' Example: a response with no IsSuccess element leaves isSuccessField at 0 and this flag
        ''' False. A response containing IsSuccess 0 also gives 0, but with this flag True, so the
        ''' flag is the only way to tell them apart.
        ''' </summary>
        Private isSuccessFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared Long here but Integer in UpdateDataRequest, so copying a result into a request
        ''' needs a conversion. CInt throws OverflowException for values above 2147483647.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EntryNo() As Integer
            Get
                ' The getter ignores EntryNoSpecified; callers must check that flag themselves
                ' before trusting a 0.
                Return Me.entryNoField
            End Get
            Set
                ' Assigning EntryNo does not set EntryNoSpecified. To send the value, code must
                ' also set EntryNoSpecified to True or the element is dropped on output.
                Me.entryNoField = value
                Me.RaisePropertyChanged("EntryNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EntryNoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; XmlSerializer uses the
                ' Name+Specified naming pattern to link it to EntryNo.
                Return Me.entryNoFieldSpecified
            End Get
            Set
                Me.entryNoFieldSpecified = value
                Me.RaisePropertyChanged("EntryNoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FiStatus() As Integer
            Get
                Return Me.fiStatusField
            End Get
            Set
                ' Same pairing as EntryNo: set FiStatusSpecified as well, or this value is never
                ' written.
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
                Me.fiStatusFieldSpecified = value
                Me.RaisePropertyChanged("FiStatusSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' No Specified companion exists for this string; presence is decided only by
                ' whether the value is Nothing.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property IsCancel() As Integer
            Get
                Return Me.isCancelField
            End Get
            Set
                ' Flags such as IsCancel, IsMainRecord and IsReverseRecord are Integers with
                ' Specified companions, following the same write-only-if-specified rule.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property IsMainRecord() As Integer
            Get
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property IsSuccess() As Integer
            Get
                Return Me.isSuccessField
            End Get
            Set
                ' Raised even during deserialization, because XmlSerializer assigns through this
                ' public setter.
                Me.isSuccessField = value
                Me.RaisePropertyChanged("IsSuccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsSuccessSpecified() As Boolean
            Get
                Return Me.isSuccessFieldSpecified
            End Get
            Set
                Me.isSuccessFieldSpecified = value
                Me.RaisePropertyChanged("IsSuccessSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property ItemRegisterNo() As Long
            Get
                Return Me.itemRegisterNoField
            End Get
            Set
                ' The Long range passes through unchanged here; narrowing happens only if a caller
                ' copies it into the request type.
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
                ' Deserialization sets this True when ItemRegisterNo is present, raising
                ' PropertyChanged for "ItemRegisterNoSpecified" as well as for the value.
                Me.itemRegisterNoFieldSpecified = value
                Me.RaisePropertyChanged("ItemRegisterNoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One event carries notifications for both the value properties and their Specified
            ' flags; listeners distinguish them only by the name string.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateStatusResponse1)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Class ResponseBaseOfArrayOfUpdateDataResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result records. XmlArray with IsNullable writes a nil Data element when Nothing, and an
        ''' empty array writes an empty element. XmlArrayItem places each item element in the result
        ''' type's XML namespace instead of the wrapper's.
        ''' </summary>
        Private dataField() As UpdateDataResponse
        
        ''' <summary>
        ''' Boolean flag whose element is written only when isReCallServiceFieldSpecified is True;
        ''' the code itself does not act on it.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' As with the Integer fields, False here means IsReCallService was absent on input or will
        ''' be omitted on output.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Messages array; its item elements take the KeyAndMessagePair type's own XML namespace
        ''' because no item namespace is given here.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Status value of the ServiceResponseStatus type, paired with statusFieldSpecified below.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' Must be True for Status to be serialized; after deserialization it shows whether a
        ''' Status element was received.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Res"& _
            "ponse")>  _
        Public Property Data() As UpdateDataResponse()
            Get
                ' Returns the stored array reference itself, so changing elements of the returned
                ' array changes this object without raising PropertyChanged.
                Return Me.dataField
            End Get
            Set
                ' Only replacing the whole array raises "Data"; edits to items inside it are
                ' reported, if at all, by each item's own PropertyChanged.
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
                ' Same as Data: only whole-array assignment notifies.
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                Return Me.statusField
            End Get
            Set
                ' Setting Status does not set StatusSpecified; both must be assigned for the
                ' status to appear in the output.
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
            ' XmlInclude on this class lets the serializer accept the derived wire type named
            ' UpdateStatusResponse (xsi:type) wherever this base type is expected, and write it
            ' that way.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="UpdateStatusResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class UpdateStatusResponse1
        Inherits ResponseBaseOfArrayOfUpdateDataResponsedImvznxy
        
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Request")>  _
    Public Class UpdateDataRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for an update request. Nullable strings such as Area, DetailId,
        ''' FiDocumentNo and HeaderId are written as nil when Nothing. Integer fields are written
        ''' only when their Specified flag is True.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' Detail identifier, serialized at Order 2; element order here differs from
        ''' UpdateDataResponse because DetailId, FiDocumentNo, FiMessage and HeaderId are
        ''' interleaved.
        ''' </summary>
        Private detailIdField As String
        
        Private documentNoField As String
        
        Private entryNoField As Integer
        
        Private entryNoFieldSpecified As Boolean
        
        ''' <summary>
        ''' FI document number and message (next field) exist only on the request, not on the
        ''' response record.
        ''' </summary>
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Header identifier, serialized at Order 8 between FiStatus and IntegrationKey.
        ''' </summary>
        Private headerIdField As String
        
        ''' <summary>
        ''' Not nillable, unlike the other strings: Nothing omits the element.
        ''' </summary>
        Private integrationKeyField As String
        
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        Private isMainRecordField As Integer
        
        Private isMainRecordFieldSpecified As Boolean
        
        Private isReverseRecordField As Integer
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer here versus Long in UpdateDataResponse; a response value must be narrowed to
        ''' fit.
        ''' </summary>
        Private itemRegisterNoField As Integer
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property EntryNo() As Integer
            Get
                Return Me.entryNoField
            End Get
            Set
                ' As in the response type, EntryNoSpecified must be set to True separately or
                ' EntryNo is not sent.
                Me.entryNoField = value
                Me.RaisePropertyChanged("EntryNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EntryNoSpecified() As Boolean
            Get
                Return Me.entryNoFieldSpecified
            End Get
            Set
                Me.entryNoFieldSpecified = value
                Me.RaisePropertyChanged("EntryNoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property FiDocumentNo() As String
            Get
                Return Me.fiDocumentNoField
            End Get
            Set
                ' Nullable string: leaving it Nothing still emits an FiDocumentNo element marked
                ' nil.
                Me.fiDocumentNoField = value
                Me.RaisePropertyChanged("FiDocumentNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property FiStatus() As Integer
            Get
                Return Me.fiStatusField
            End Get
            Set
                ' Example: setting FiStatus = 2 without FiStatusSpecified = True sends no FiStatus
                ' element at all; setting both sends 2.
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
                Me.fiStatusFieldSpecified = value
                Me.RaisePropertyChanged("FiStatusSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' Because it has no Specified flag and no IsNullable, an empty string is still
                ' written as an empty element while Nothing writes nothing.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property IsCancel() As Integer
            Get
                Return Me.isCancelField
            End Get
            Set
                ' IsCancel, IsMainRecord and IsReverseRecord each need their Specified flag set
                ' before they appear in the request.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property IsMainRecord() As Integer
            Get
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property ItemRegisterNo() As Integer
            Get
                Return Me.itemRegisterNoField
            End Get
            Set
                ' Values come in as Integer; the setter performs no range or sign check.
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
                ' XmlIgnore keeps this flag off the wire; it only controls whether ItemRegisterNo
                ' is emitted.
                Me.itemRegisterNoFieldSpecified = value
                Me.RaisePropertyChanged("ItemRegisterNoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification path as the other classes; each class declares its own event and
            ' raiser because they share no common base.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
