' Holds a cash register journal reply read from XML: an outer object carries a list of headers,
' each header carries its own array of detail lines, and each line carries amounts, dates and
' document references. The XmlSerializer fills this tree from the top down: first the outer
' HeaderList, then each header's fields and its Details array, then every line's fields, in the
' element order set by the Order values. The three classes share no state, and each keeps its own
' backing fields and its own PropertyChanged event. Every property setter stores the value and
' then raises PropertyChanged, so a bound view sees each assignment.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    ''' <summary>
    ''' One journal line. Value-typed members (Long, Double, Short, Integer, Date) cannot be
    ''' Nothing, so each is paired with a Boolean XxxSpecified flag that tells the XmlSerializer
    ''' whether the element is present. String members instead carry IsNullable, so a Nothing value
    ''' travels as an element marked xsi:nil. The XmlType namespace decides which XML namespace this
    ''' type is matched against. DebuggerStepThrough makes the debugger step over these accessors
    ''' rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class CashRegisterJournalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for Area, starting as Nothing. Because its property has IsNullable, a
        ''' Nothing value is written as an empty element marked xsi:nil rather than being left out
        ''' of the output.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' Holds Date's default value when the element never arrived. Only CreationDateSpecified
        ''' tells an absent date from one that was really sent, so read the flag before trusting
        ''' this value.
        ''' </summary>
        Private creationDateField As Date
        
        ''' <summary>
        ''' False by default, so a freshly built line leaves CreationDate out of its output until
        ''' the flag is set. On input, the serializer sets it True when the element appears.
        ''' </summary>
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' A Double defaulting to 0.0. A factor that really is 0 and a factor that was never sent
        ''' look identical here, so CurrencyFactorSpecified is the only way to tell them apart.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' A 64-bit Long, so line numbers beyond Integer's range of about 2.1 billion still fit.
        ''' Like the other value fields, it reads as 0 when absent.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private entryNoField As Long
        
        Private entryNoFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Held as a 16-bit Short, while the header keeps its IsCancel as an Integer. A value such
        ''' as 40000 fits the header field but lies outside Short's range of -32768 to 32767, so the
        ''' line field cannot hold it.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' NetAmount, NetAmountACY and NetAmountLCY are stored side by side. Nothing in this class
        ''' converts one into another or applies CurrencyFactor, so each must be supplied by the XML
        ''' or by the caller.
        ''' </summary>
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private netAmountLCYField As Double
        
        Private netAmountLCYFieldSpecified As Boolean
        
        Private orderNoField As String
        
        ''' <summary>
        ''' OrderType is a number, while ToOrderType is a String. Under Option Strict On, comparing
        ''' the two needs an explicit conversion, because implicit narrowing between them will not
        ''' compile.
        ''' </summary>
        Private orderTypeField As Integer
        
        Private orderTypeFieldSpecified As Boolean
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private toCustomerVendorNoField As String
        
        Private toOrderTypeField As String
        
        Private userIDField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                ' Returns the stored value as it is, with no default substituted, so an absent
                ' Area reads as Nothing.
                Return Me.areaField
            End Get
            Set
                ' The value is stored before notifying, so a PropertyChanged handler that reads
                ' Area already sees the new value.
                Me.areaField = value
                ' Raised on every assignment, even when the value is unchanged, because the setter
                ' makes no comparison with the old value.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                ' Assigning a date does not touch CreationDateSpecified. A caller building a line
                ' for output must set both, or the element is dropped even though the date is
                ' filled in.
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
                ' The flag raises its own change notification under the name
                ' CreationDateSpecified, separate from the one for the date, so a listener
                ' watching presence must subscribe to this name.
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                ' No range check is made, so zero, negative or NaN factors are stored as given.
                ' Any validation belongs to the caller.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                ' Setting a line number here leaves DocumentLineNoSpecified unchanged. For
                ' example, assigning 5 while the flag is False still writes no DocumentLineNo
                ' element on output.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' IntegrationKey is the only String on the line without IsNullable, so a Nothing
                ' value is omitted from the XML rather than written as nil. A reader then cannot
                ' tell an absent key from an empty one by the element alone.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                ' Values arrive as Short, so code that compares this field with the header's
                ' Integer IsCancel widens it implicitly. Going from Integer back to Short needs
                ' CShort under Option Strict and fails outside Short's range.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property IsReverseRecord() As Short
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                ' Like IsCancel, this is a Short flag held as a number rather than a Boolean.
                ' Whatever values the XML sends are kept as they are, with no mapping onto True or
                ' False.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                ' Double is binary floating point, so 0.1 + 0.2 stored here equals
                ' 0.30000000000000004, not exactly 0.3. Sums of these amounts should be compared
                ' with a tolerance or rounded first.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                ' Stored independently of NetAmount. Setting one does not recompute the other, so
                ' after a change the two can disagree until both are assigned.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property NetAmountLCY() As Double
            Get
                Return Me.netAmountLCYField
            End Get
            Set
                ' Also independent. Raising PropertyChanged for NetAmountLCY does not notify
                ' NetAmount or NetAmountACY listeners.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property OrderType() As Integer
            Get
                Return Me.orderTypeField
            End Get
            Set
                ' Values arrive as plain Integer codes, and no set of allowed codes is enforced
                ' here, so any Integer in the XML is accepted.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                ' As with CreationDate, an absent posting date reads as Date's default value.
                ' PostingDateSpecified is the flag to check first.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ToCustomerVendorNo() As String
            Get
                Return Me.toCustomerVendorNoField
            End Get
            Set
                ' The name pairs with CustomerVendorNo, but the two are separate Strings. Nothing
                ' here copies one into the other or checks them against each other.
                Me.toCustomerVendorNoField = value
                Me.RaisePropertyChanged("ToCustomerVendorNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property ToOrderType() As String
            Get
                Return Me.toOrderTypeField
            End Get
            Set
                Me.toOrderTypeField = value
                Me.RaisePropertyChanged("ToOrderType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                ' UserID is the last element on the line, with Order 22. An element added after it
                ' would need Order 23 so the serializer keeps a single fixed sequence.
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' holds the current handler delegate. RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test, so a handler removed on another
            ' thread between the test and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the sub simply returns.
            If (Not (propertyChanged) Is Nothing) Then
                ' The name passed must match the property name exactly. A misspelt name raises no
                ' error, but listeners waiting for the real name will not react.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfCashRegisterJournalResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Header of one journal document, owning its detail lines through Details. Its members
        ''' follow the same Specified and IsNullable rules as the line type, with Order values 0
        ''' through 24 setting the sequence in which elements are read and written.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored apart from Details, and nothing here keeps it equal to Details.Length. A header
        ''' read with three lines and a DetailRowCount of 2 keeps both values exactly as given.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing until it is set or read. With IsNullable on the property, Nothing is written as
        ''' a nil wrapper element, while an empty array is written as an empty wrapper, so the two
        ''' stay distinguishable in the XML.
        ''' </summary>
        Private detailsField() As CashRegisterJournalResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' An Integer status kept as received. No mapping of its values to meanings appears in this
        ''' class, and FiStatusSpecified tells whether it was sent.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' An Integer here, while each detail line holds IsCancel as a Short. Copying this value
        ''' down to a line therefore needs an explicit narrowing conversion.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Even a Boolean gets a Specified flag, giving three states: absent, True and False. An
        ''' absent element reads as False, the same as a real False, unless IsDeliveredSpecified is
        ''' checked.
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
        ''' A 64-bit number, read as 0 when absent. ItemRegisterNoSpecified separates a real 0 from
        ''' a missing value.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        ''' <summary>
        ''' Paired with ModifiedDateSpecified in the same way as CreatedDate. Neither date is set
        ''' automatically when other fields change.
        ''' </summary>
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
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
                Return Me.createdDateField
            End Get
            Set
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
                ' Assigning a count does not resize Details, and resizing Details does not update
                ' this count.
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
        Public Property Details() As CashRegisterJournalResponse()
            Get
                ' The getter hands out the array itself. Changing an element through it raises no
                ' PropertyChanged; only assigning a whole new array notifies listeners.
                Return Me.detailsField
            End Get
            Set
                ' Each item inside the wrapper is serialized as a CashRegisterJournalResponse
                ' element, the default item name for that type. Assigning Nothing clears every
                ' line at once.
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
                Return Me.integrationKeyField
            End Get
            Set
                ' As on the line type, IntegrationKey is the only String here without IsNullable,
                ' so a Nothing key leaves the element out entirely.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property IsCancel() As Integer
            Get
                Return Me.isCancelField
            End Get
            Set
                ' Accepts any Integer. Nothing links this flag to CancelledDocumentNo or
                ' FiCancelDocumentNo, so a caller must keep them consistent.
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
                Return Me.isDeliveredField
            End Get
            Set
                ' Setting False explicitly still leaves IsDeliveredSpecified False, so the element
                ' is omitted on output unless the flag is also set.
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
                Return Me.isMainRecordField
            End Get
            Set
                ' Stored as an Integer code rather than a Boolean, with no check on its range.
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
                Return Me.itemRegisterNoField
            End Get
            Set
                ' A Long, unlike the Integer DetailRowCount. Values above about 2.1 billion fit
                ' here but could not be copied into an Integer without overflow.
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
                Return Me.modifiedDateField
            End Get
            Set
                ' The setter records only what it is given. Nothing stamps the current time or
                ' updates ModifiedBy alongside it.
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
                Return Me.sourceCodeField
            End Get
            Set
                ' SourceCode is the last element, with Order 24. An element added after it would
                ' need Order 25 to keep the sequence unbroken.
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class keeps its own event, so a listener on a header hears nothing when a field
            ' inside one of its Details lines changes.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfCashRegisterJournalResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Top of the reply, holding the list of headers. A reply with no headers may arrive as
        ''' Nothing or as an empty array, so callers must check for both before looping.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfCashRegisterJournalResponsedImvznxy
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfCashRegisterJournalResponsedImvznxy()
            Get
                ' Returns the array reference itself, so replacing one header inside it raises no
                ' notification.
                Return Me.headerListField
            End Get
            Set
                ' Only assigning a whole new array raises HeaderList. Listeners on the individual
                ' headers are not moved to the new ones.
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' This class raises its event only for HeaderList. Changes deeper in the tree are reported
        ''' by each header or line on its own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local copy guards against a handler being removed between the Nothing test
            ' and the call that follows.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
