' Holds one cash-register transaction record as a flat set of XML-serializable properties, each
' backed by a private field, with PropertyChanged raised after every assignment. XmlSerializer
' reads and writes the elements in the sequence fixed by each Order value, from Area at 0 through
' VendorOrderNo at 35, which is alphabetical by element name. Every value-typed member (Date,
' Double, Long, Short, Integer) is paired with an XmlIgnore'd ...Specified flag. The value is
' written only when its flag is True, and on reading, the flag becomes True when the element is
' present. Setting a value never touches its flag, so callers must set both.
Imports System.ComponentModel

Namespace SNorsano
    ''' <summary>
    ''' The namespace in XmlType is part of the type's XML identity, so it has to match the
    ''' namespace of the XML being read or written. DebuggerStepThrough makes the debugger step over
    ''' these accessors rather than into them.
    ''' </summary>
    <Global.System.SerializableAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),
    Global.System.Diagnostics.DebuggerStepThroughAttribute(),
    Global.System.ComponentModel.DesignerCategoryAttribute("code"),
    Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>
    Public Class CashRegisterTransactionResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields start as Nothing. For members declared with IsNullable:=True, Nothing is
        ''' written as an element marked xsi:nil="true" rather than the element being left out.
        ''' </summary>
        Private areaField As String
        Private bankCodeField As String
        Private bankDescriptionField As String
        ''' <summary>
        ''' Date fields hold DateTime.MinValue (0001-01-01 00:00:00) until set. The paired
        ''' ...FieldSpecified Boolean starts False, so an untouched date is not sent.
        ''' </summary>
        Private bankDueDateField As Date
        Private bankDueDateFieldSpecified As Boolean
        Private branchCodeField As String
        Private cashierNoField As String
        Private creationDateField As Date
        Private creationDateFieldSpecified As Boolean
        Private currencyField As String
        Private currencyFactorField As Double
        Private currencyFactorFieldSpecified As Boolean
        Private customerVendorNoField As String
        Private dbNameField As String
        Private descriptionField As String
        Private detailIdField As String
        ''' <summary>
        ''' DocumentLineNo and EntryNo are Long (64-bit), so a value such as 3,000,000,000 fits here
        ''' but throws OverflowException if converted with CInt into an Integer.
        ''' </summary>
        Private documentLineNoField As Long
        Private documentLineNoFieldSpecified As Boolean
        Private documentNoField As String
        Private entryNoField As Long
        Private entryNoFieldSpecified As Boolean
        ''' <summary>
        ''' FIIntegrationType, IsCancel and IsReverseRecord are Short, covering -32768 to 32767.
        ''' Converting a wider number into them, for example CShort(40000), throws
        ''' OverflowException.
        ''' </summary>
        Private fIIntegrationTypeField As Short
        Private fIIntegrationTypeFieldSpecified As Boolean
        Private headerIdField As String
        Private integrationKeyField As String
        ''' <summary>
        ''' IsCancel is a Short rather than a Boolean, so whatever number the element carries
        ''' round-trips unchanged; nothing in this class limits it to particular values.
        ''' </summary>
        Private isCancelField As Short
        Private isCancelFieldSpecified As Boolean
        Private isReverseRecordField As Short
        Private isReverseRecordFieldSpecified As Boolean
        ''' <summary>
        ''' MainArea is an Integer while Area is a String, so they are separate elements with
        ''' different content rules. A MainArea element with non-numeric text makes deserialization
        ''' fail instead of yielding a value.
        ''' </summary>
        Private mainAreaField As Integer
        Private mainAreaFieldSpecified As Boolean
        Private makeCodeField As String
        ''' <summary>
        ''' Amounts are Double, not Decimal, so they hold binary approximations: adding 0.1 and 0.2
        ''' gives 0.30000000000000004, and totals built from many amounts can drift by such
        ''' fractions.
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
        Private transAreaField As Integer
        Private transAreaFieldSpecified As Boolean
        Private userIDField As String
        Private vINField As String
        Private vendorOrderNoField As String

        ''' <summary>
        ''' Each property follows one pattern: the getter returns its backing field, and the setter
        ''' stores the value and then raises PropertyChanged with the property's own name. Order:=0
        ''' makes Area the first element written.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' The event is raised only after the store, so a handler that reads Area back sees
                ' the new value. There is no equality check, so assigning the same value again
                ' still raises the event.
                Me.areaField = Value
                RaisePropertyChanged("Area")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>
        Public Property BankCode() As String
            Get
                Return Me.bankCodeField
            End Get
            Set
                Me.bankCodeField = Value
                RaisePropertyChanged("BankCode")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>
        Public Property BankDescription() As String
            Get
                Return Me.bankDescriptionField
            End Get
            Set
                Me.bankDescriptionField = Value
                RaisePropertyChanged("BankDescription")
            End Set
        End Property

        ''' <summary>
        ''' BankDueDate is written only when BankDueDateSpecified is True. An untouched instance
        ''' with the flag set to True writes the default 0001-01-01T00:00:00. The same instance with
        ''' the flag False writes no BankDueDate element at all.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property BankDueDate() As Date
            Get
                Return Me.bankDueDateField
            End Get
            Set
                Me.bankDueDateField = Value
                RaisePropertyChanged("BankDueDate")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by name,
        ''' the property name plus "Specified", so renaming either member breaks the pairing.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BankDueDateSpecified() As Boolean
            Get
                Return Me.bankDueDateFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for
                ' BankDueDate.
                Me.bankDueDateFieldSpecified = Value
                RaisePropertyChanged("BankDueDateSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = Value
                RaisePropertyChanged("BranchCode")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>
        Public Property CashierNo() As String
            Get
                Return Me.cashierNoField
            End Get
            Set
                Me.cashierNoField = Value
                RaisePropertyChanged("CashierNo")
            End Set
        End Property

        ''' <summary>
        ''' When XML is read with a CreationDate element present, CreationDate is set and
        ''' CreationDateSpecified becomes True. If the element is absent, both keep their defaults,
        ''' MinValue and False, which is how an absent date is told apart from one that was sent.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = Value
                RaisePropertyChanged("CreationDate")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CreationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                Me.creationDateFieldSpecified = Value
                RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = Value
                RaisePropertyChanged("Currency")
            End Set
        End Property

        ''' <summary>
        ''' Reading a CurrencyFactor element containing 0 gives 0 with the flag True, while a
        ''' missing element gives 0 with the flag False. Code that must know whether a factor was
        ''' supplied has to test CurrencyFactorSpecified, not the value.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                Me.currencyFactorField = Value
                RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CurrencyFactorSpecified() As Boolean
            Get
                Return Me.currencyFactorFieldSpecified
            End Get
            Set
                Me.currencyFactorFieldSpecified = Value
                RaisePropertyChanged("CurrencyFactorSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = Value
                RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = Value
                RaisePropertyChanged("DbName")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
                RaisePropertyChanged("Description")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = Value
                RaisePropertyChanged("DetailId")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=13)>
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                Me.documentLineNoField = Value
                RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DocumentLineNoSpecified() As Boolean
            Get
                Return Me.documentLineNoFieldSpecified
            End Get
            Set
                Me.documentLineNoFieldSpecified = Value
                RaisePropertyChanged("DocumentLineNoSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = Value
                RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        ''' <summary>
        ''' An EntryNo of 0 with EntryNoSpecified False means the element was not sent, not that the
        ''' entry number is zero.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=15)>
        Public Property EntryNo() As Long
            Get
                Return Me.entryNoField
            End Get
            Set
                Me.entryNoField = Value
                RaisePropertyChanged("EntryNo")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property EntryNoSpecified() As Boolean
            Get
                Return Me.entryNoFieldSpecified
            End Get
            Set
                Me.entryNoFieldSpecified = Value
                RaisePropertyChanged("EntryNoSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=16)>
        Public Property FIIntegrationType() As Short
            Get
                Return Me.fIIntegrationTypeField
            End Get
            Set
                Me.fIIntegrationTypeField = Value
                RaisePropertyChanged("FIIntegrationType")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property FIIntegrationTypeSpecified() As Boolean
            Get
                Return Me.fIIntegrationTypeFieldSpecified
            End Get
            Set
                Me.fIIntegrationTypeFieldSpecified = Value
                RaisePropertyChanged("FIIntegrationTypeSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)>
        Public Property HeaderId() As String
            Get
                Return Me.headerIdField
            End Get
            Set
                Me.headerIdField = Value
                RaisePropertyChanged("HeaderId")
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other String members, IntegrationKey has no IsNullable setting. When it is
        ''' Nothing, the element is left out entirely rather than written as nil, while an empty
        ''' string is still written as an empty element.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=18)>
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = Value
                RaisePropertyChanged("IntegrationKey")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=19)>
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = Value
                RaisePropertyChanged("IsCancel")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property IsCancelSpecified() As Boolean
            Get
                Return Me.isCancelFieldSpecified
            End Get
            Set
                Me.isCancelFieldSpecified = Value
                RaisePropertyChanged("IsCancelSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=20)>
        Public Property IsReverseRecord() As Short
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                Me.isReverseRecordField = Value
                RaisePropertyChanged("IsReverseRecord")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property IsReverseRecordSpecified() As Boolean
            Get
                Return Me.isReverseRecordFieldSpecified
            End Get
            Set
                Me.isReverseRecordFieldSpecified = Value
                RaisePropertyChanged("IsReverseRecordSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=21)>
        Public Property MainArea() As Integer
            Get
                Return Me.mainAreaField
            End Get
            Set
                Me.mainAreaField = Value
                RaisePropertyChanged("MainArea")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property MainAreaSpecified() As Boolean
            Get
                Return Me.mainAreaFieldSpecified
            End Get
            Set
                Me.mainAreaFieldSpecified = Value
                RaisePropertyChanged("MainAreaSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=22)>
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = Value
                RaisePropertyChanged("MakeCode")
            End Set
        End Property

        ''' <summary>
        ''' Setting NetAmount = 125.5 without also setting NetAmountSpecified = True sends no
        ''' NetAmount element, because the flag starts False.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=23)>
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = Value
                RaisePropertyChanged("NetAmount")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NetAmountSpecified() As Boolean
            Get
                Return Me.netAmountFieldSpecified
            End Get
            Set
                Me.netAmountFieldSpecified = Value
                RaisePropertyChanged("NetAmountSpecified")
            End Set
        End Property

        ''' <summary>
        ''' NetAmountACY and NetAmountLCY are stored independently of NetAmount. Nothing here
        ''' derives one from another or from CurrencyFactor; each is kept and sent exactly as
        ''' assigned.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=24)>
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = Value
                RaisePropertyChanged("NetAmountACY")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NetAmountACYSpecified() As Boolean
            Get
                Return Me.netAmountACYFieldSpecified
            End Get
            Set
                Me.netAmountACYFieldSpecified = Value
                RaisePropertyChanged("NetAmountACYSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=25)>
        Public Property NetAmountLCY() As Double
            Get
                Return Me.netAmountLCYField
            End Get
            Set
                Me.netAmountLCYField = Value
                RaisePropertyChanged("NetAmountLCY")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NetAmountLCYSpecified() As Boolean
            Get
                Return Me.netAmountLCYFieldSpecified
            End Get
            Set
                Me.netAmountLCYFieldSpecified = Value
                RaisePropertyChanged("NetAmountLCYSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=26)>
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = Value
                RaisePropertyChanged("OrderNo")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=27)>
        Public Property OrderType() As Integer
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = Value
                RaisePropertyChanged("OrderType")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OrderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = Value
                RaisePropertyChanged("OrderTypeSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)>
        Public Property PaymentType() As String
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = Value
                RaisePropertyChanged("PaymentType")
            End Set
        End Property

        ''' <summary>
        ''' PostingDate is a Date, so it carries a time of day as well as the day. A caller that
        ''' wants only the day must supply a value whose time part is midnight.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=29)>
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = Value
                RaisePropertyChanged("PostingDate")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PostingDateSpecified() As Boolean
            Get
                Return Me.postingDateFieldSpecified
            End Get
            Set
                Me.postingDateFieldSpecified = Value
                RaisePropertyChanged("PostingDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' ReverseOf and IsReverseRecord are stored separately, and nothing here checks that one is
        ''' set when the other is.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=30)>
        Public Property ReverseOf() As String
            Get
                Return Me.reverseOfField
            End Get
            Set
                Me.reverseOfField = Value
                RaisePropertyChanged("ReverseOf")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=31)>
        Public Property SplitCode() As String
            Get
                Return Me.splitCodeField
            End Get
            Set
                Me.splitCodeField = Value
                RaisePropertyChanged("SplitCode")
            End Set
        End Property

        ''' <summary>
        ''' The Order numbers themselves fix the element sequence. A member inserted between
        ''' TransArea (32) and UserID (33) means renumbering every later member.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=32)>
        Public Property TransArea() As Integer
            Get
                Return Me.transAreaField
            End Get
            Set
                Me.transAreaField = Value
                RaisePropertyChanged("TransArea")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TransAreaSpecified() As Boolean
            Get
                Return Me.transAreaFieldSpecified
            End Get
            Set
                Me.transAreaFieldSpecified = Value
                RaisePropertyChanged("TransAreaSpecified")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=33)>
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = Value
                RaisePropertyChanged("UserID")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=34)>
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                Me.vINField = Value
                RaisePropertyChanged("VIN")
            End Set
        End Property

        ''' <summary>
        ''' Order:=35 makes VendorOrderNo the last element written.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=35)>
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = Value
                RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property

        ''' <summary>
        ''' Handlers run synchronously inside each setter on the caller's thread. An exception
        ''' thrown by a handler propagates out of the property assignment after the field has
        ''' already changed.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the same event. The name is passed as a plain
        ''' string and must match the property name exactly, because listeners compare it to find
        ''' which property changed; renaming a property without updating its string silences that
        ''' notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Each call creates a new PropertyChangedEventArgs.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
