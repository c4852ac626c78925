' Defines the XML data shapes for a cash register service: a response envelope holding an array of
' result items, a re-call flag, messages and a status; a journal response class that inherits the
' envelope and only gives it its own XML type name; and a flat record of cash register customer
' entry fields. XmlInclude on the envelope names the derived class, so a base-typed reference can
' be written and read with an xsi:type. Every setter stores into a private field and then raises
' PropertyChanged. Each value-typed element is paired with an XmlIgnore'd ...Specified flag that
' controls whether it is written and records whether it was read.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataCashRegisterJournalResponse1))>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterJournalResponsedImvznxydImvznxy
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for Data. Because the property is IsNullable, Nothing is written as a nil
        ''' Data element, while an empty array is written as a Data element with no items, so the
        ''' two cases stay distinct on the wire.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfCashRegisterJournalResponsedImvznxy
        
        ''' <summary>
        ''' A Boolean defaults to False, so an element that was never set or never read looks the
        ''' same as an explicit False unless the companion flag below is checked.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' XmlSerializer finds IsReCallServiceSpecified by its name. It writes IsReCallService only
        ''' while this flag is True, and it sets the flag to True when the element is present in the
        ''' input.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Message items have no XmlArrayItem namespace, unlike Data items. They therefore take the
        ''' default namespace rather than the Response namespace used for Data items.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Until it is assigned, this holds the enum's zero value, which is also what a reader sees
        ''' when the Status element was absent. Check statusFieldSpecified before relying on it.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfCashRegisterJournalResponsedImvznxy()
            Get
                ' Order values 0 to 3 fix the element sequence as Data, IsReCallService, Messages,
                ' Status. Once any member uses Order, XmlSerializer requires every serialized
                ' member of the type to carry one, so an added property needs an Order as well.
                Return Me.dataField
            End Get
            Set
                ' Only the array reference is stored. Changing elements inside the array raises no
                ' notification; only replacing the whole array does.
                Me.dataField = value
                ' The string must match the property name exactly, because listeners compare it.
                ' Renaming the property without updating this literal silently breaks bindings.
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
                ' The notification fires on every assignment, even when the new value equals the
                ' old one, because nothing compares them first.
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
                ' Example: IsReCallService = True on its own still produces no IsReCallService
                ' element. This flag must also be True for the value to be written.
                Me.isReCallServiceFieldSpecified = value
                Me.RaisePropertyChanged("IsReCallServiceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                ' Like Data, a Nothing array here is written as a nil element rather than being
                ' left out.
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' Status is the last element of the envelope sequence, and StatusSpecified governs
                ' whether it is written, in the same way as IsReCallServiceSpecified.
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
                ' Setting a Specified flag raises its own PropertyChanged under the flag's name,
                ' separate from the notification for the Status value it guards.
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is raised only through RaisePropertyChanged. XmlSerializer sets properties on
        ''' instances it creates itself, before any caller can subscribe, so reading XML produces no
        ''' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes such as GetDataCashRegisterJournalResponse1, which
        ''' adds no members, can report changes to anything they add. The sender passed is always
        ''' the instance itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. A
            ' new PropertyChangedEventArgs is created on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataCashRegisterJournalResponse", Namespace:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodR"& _ 
        "eponse")>  _
    Partial Public Class GetDataCashRegisterJournalResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterJournalResponsedImvznxydImvznxy
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class CashRegisterCustomerResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This record is independent of the envelope above. Its 35 elements run from Order 0
        ''' (Area) to Order 34 (VendorOrderNo), and the Order numbers, not the order of declaration,
        ''' decide the sequence in the XML.
        ''' </summary>
        Private areaField As String
        
        Private bankCodeField As String
        
        Private bankDescriptionField As String
        
        ''' <summary>
        ''' Date fields default to Date.MinValue, so BankDueDate reads back as that value when the
        ''' element was missing, with bankDueDateFieldSpecified left False.
        ''' </summary>
        Private bankDueDateField As Date
        
        Private bankDueDateFieldSpecified As Boolean
        
        Private branchCodeField As String
        
        Private cashierNoField As String
        
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' A missing CurrencyFactor element and a real factor of 0 both leave this at 0.0. Only
        ''' currencyFactorFieldSpecified tells them apart.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private dbNameField As String
        
        Private descriptionField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' DocumentLineNo and EntryNo are 64-bit Longs. Unlike the string identifiers such as
        ''' DocumentNo, they have no nil form: they are either written with a value or left out
        ''' through their Specified flag.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private entryNoField As Long
        
        Private entryNoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Short, so a number in the XML outside -32768 to 32767 makes deserialization
        ''' fail instead of being truncated.
        ''' </summary>
        Private fIIntegrationTypeField As Short
        
        Private fIIntegrationTypeFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' IntegrationKey is the only String element in this class without IsNullable, so Nothing
        ''' here is left out of the output instead of being written as nil.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Stored as a Short, not a Boolean, so any value in the Short range round-trips. Nothing
        ''' in this class limits it to particular values; the same holds for isReverseRecordField.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' MainArea is an Integer element and Area is a separate String element (Orders 21 and 0).
        ''' Nothing in this class relates the two.
        ''' </summary>
        Private mainAreaField As Integer
        
        Private mainAreaFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private modelCodeField As String
        
        ''' <summary>
        ''' NetAmount, NetAmountACY and NetAmountLCY are independent Doubles, each with its own
        ''' Specified flag. Nothing here computes one from another or from CurrencyFactor.
        ''' </summary>
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private netAmountLCYField As Double
        
        Private netAmountLCYFieldSpecified As Boolean
        
        Private orderNoField As String
        
        Private orderTypeField As Integer
        
        Private orderTypeFieldSpecified As Boolean
        
        Private paymentTypeField As String
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private reverseOfField As String
        
        Private splitCodeField As String
        
        Private userIDField As String
        
        Private vendorOrderNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                ' Example: Area = Nothing is written as an Area element marked xsi:nil, which
                ' reads back as Nothing, while an empty Area element reads back as an empty
                ' string.
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BankCode() As String
            Get
                Return Me.bankCodeField
            End Get
            Set
                Me.bankCodeField = value
                Me.RaisePropertyChanged("BankCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property BankDescription() As String
            Get
                Return Me.bankDescriptionField
            End Get
            Set
                Me.bankDescriptionField = value
                Me.RaisePropertyChanged("BankDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property BankDueDate() As Date
            Get
                ' Example: setting BankDueDate to a date while BankDueDateSpecified is still False
                ' writes no BankDueDate element at all, so callers must set both.
                Return Me.bankDueDateField
            End Get
            Set
                Me.bankDueDateField = value
                Me.RaisePropertyChanged("BankDueDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BankDueDateSpecified() As Boolean
            Get
                Return Me.bankDueDateFieldSpecified
            End Get
            Set
                ' Flipping this flag raises a notification of its own, so a view bound to
                ' BankDueDate is not told when only its presence changes.
                Me.bankDueDateFieldSpecified = value
                Me.RaisePropertyChanged("BankDueDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CashierNo() As String
            Get
                Return Me.cashierNoField
            End Get
            Set
                Me.cashierNoField = value
                Me.RaisePropertyChanged("CashierNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property CreationDate() As Date
            Get
                ' CreationDate follows the same rule as BankDueDate: the value is ignored on
                ' output unless CreationDateSpecified is True.
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
                Me.RaisePropertyChanged("CreationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                ' No range check is made, so negative, zero or NaN factors are stored and
                ' serialized as given.
                Me.currencyFactorField = value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CurrencyFactorSpecified() As Boolean
            Get
                Return Me.currencyFactorFieldSpecified
            End Get
            Set
                Me.currencyFactorFieldSpecified = value
                Me.RaisePropertyChanged("CurrencyFactorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                ' Assigning DocumentLineNo does not set DocumentLineNoSpecified, so the value
                ' stays invisible in the XML until that flag is set separately.
                Me.documentLineNoField = value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentLineNoSpecified() As Boolean
            Get
                Return Me.documentLineNoFieldSpecified
            End Get
            Set
                Me.documentLineNoFieldSpecified = value
                Me.RaisePropertyChanged("DocumentLineNoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property EntryNo() As Long
            Get
                Return Me.entryNoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property FIIntegrationType() As Short
            Get
                Return Me.fIIntegrationTypeField
            End Get
            Set
                Me.fIIntegrationTypeField = value
                Me.RaisePropertyChanged("FIIntegrationType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FIIntegrationTypeSpecified() As Boolean
            Get
                Return Me.fIIntegrationTypeFieldSpecified
            End Get
            Set
                Me.fIIntegrationTypeFieldSpecified = value
                Me.RaisePropertyChanged("FIIntegrationTypeSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property IntegrationKey() As String
            Get
                ' Example: IntegrationKey = Nothing writes no IntegrationKey element at all,
                ' whereas HeaderId = Nothing writes a nil HeaderId element just before it in the
                ' sequence.
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property IsCancel() As Short
            Get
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property IsReverseRecord() As Short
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
        Public Property MainArea() As Integer
            Get
                Return Me.mainAreaField
            End Get
            Set
                Me.mainAreaField = value
                Me.RaisePropertyChanged("MainArea")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MainAreaSpecified() As Boolean
            Get
                Return Me.mainAreaFieldSpecified
            End Get
            Set
                Me.mainAreaFieldSpecified = value
                Me.RaisePropertyChanged("MainAreaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property NetAmount() As Double
            Get
                ' Example: reading a NetAmount element containing 12.5 sets NetAmount to 12.5 and
                ' NetAmountSpecified to True. When the element is missing, they stay at 0 and
                ' False.
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetAmountSpecified() As Boolean
            Get
                Return Me.netAmountFieldSpecified
            End Get
            Set
                Me.netAmountFieldSpecified = value
                Me.RaisePropertyChanged("NetAmountSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = value
                Me.RaisePropertyChanged("NetAmountACY")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetAmountACYSpecified() As Boolean
            Get
                Return Me.netAmountACYFieldSpecified
            End Get
            Set
                Me.netAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("NetAmountACYSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property NetAmountLCY() As Double
            Get
                Return Me.netAmountLCYField
            End Get
            Set
                Me.netAmountLCYField = value
                Me.RaisePropertyChanged("NetAmountLCY")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetAmountLCYSpecified() As Boolean
            Get
                Return Me.netAmountLCYFieldSpecified
            End Get
            Set
                Me.netAmountLCYFieldSpecified = value
                Me.RaisePropertyChanged("NetAmountLCYSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property OrderType() As Integer
            Get
                ' OrderType is an Integer, so a value read from the XML that is outside the
                ' Integer range fails deserialization. When the element is absent, OrderType stays
                ' 0 with OrderTypeSpecified False.
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("OrderType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OrderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = value
                Me.RaisePropertyChanged("OrderTypeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property PaymentType() As String
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
                Me.RaisePropertyChanged("PaymentType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property PostingDate() As Date
            Get
                ' PostingDate is the last Date element. Like the other two, it reads back as
                ' Date.MinValue with PostingDateSpecified False when absent.
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PostingDateSpecified() As Boolean
            Get
                Return Me.postingDateFieldSpecified
            End Get
            Set
                Me.postingDateFieldSpecified = value
                Me.RaisePropertyChanged("PostingDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property ReverseOf() As String
            Get
                Return Me.reverseOfField
            End Get
            Set
                Me.reverseOfField = value
                Me.RaisePropertyChanged("ReverseOf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property SplitCode() As String
            Get
                Return Me.splitCodeField
            End Get
            Set
                Me.splitCodeField = value
                Me.RaisePropertyChanged("SplitCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property VendorOrderNo() As String
            Get
                ' VendorOrderNo carries the highest Order, 34. A new element meant to follow it
                ' needs Order 35 or higher to keep its position.
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = value
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the envelope class, only RaisePropertyChanged raises this event, and it fires once
        ''' per property assignment, including assignments that do not change the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own name as a literal string, so renaming a property means
        ''' updating that string too. Specified flags report under their own names, apart from the
        ''' value they guard.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
