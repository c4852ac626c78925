' Defines XML-serializable data classes for a journal query response and for an extended warranty
' record. A GetDataJournalResponse1 inherits its envelope from the response base class: a Data
' array of FiModelDataResponseOfJournalResponsedImvznxy items, each holding a HeaderList array,
' plus a recall flag, messages and a status. Every property setter stores its value and then
' raises PropertyChanged with the property's name. Value-type members are paired with an
' XmlIgnore'd Specified flag, which decides whether XmlSerializer writes the element and which
' XmlSerializer sets when it reads one.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    ''' <summary>
    ''' One item of the response's Data array, wrapping a nullable array of header records. The
    ''' XmlType namespace must match the incoming XML exactly. If it does not, XmlSerializer treats
    ''' the elements as unknown, ignores them, and leaves HeaderList as Nothing without throwing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfJournalResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is assigned or until deserialization meets a HeaderList element,
        ''' so callers must check for Nothing before looping over it.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfJournalResponsedImvznxy
        
        ''' <summary>
        ''' IsNullable:=true writes a Nothing array as an element marked xsi:nil instead of omitting
        ''' it. An empty array is written as an empty HeaderList element, so the two cases can be
        ''' told apart on the wire and come back the same way when read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfJournalResponsedImvznxy()
            Get
                ' Returns the stored array reference itself. Changing its items in place raises no
                ' PropertyChanged; only assigning a new array through the setter notifies
                ' listeners.
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                ' Raised after the field is assigned, so a handler that reads HeaderList sees the
                ' new array. There is no equality check, so assigning the same array again still
                ' raises the event.
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' Because this implements INotifyPropertyChanged.PropertyChanged, a listener holding the
        ''' object through that interface receives the notifications that every setter in this class
        ''' raises.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise notifications too. RaiseEvent does nothing
        ''' when no handler is attached, so setters also work on objects nobody listens to,
        ''' including while XmlSerializer fills them through their setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shared response envelope holding the payload array, a recall flag, messages and a status.
    ''' XmlInclude registers GetDataJournalResponse1, so an XmlSerializer built for this base type
    ''' can write that subclass with an xsi:type attribute and read it back as the subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataJournalResponse1)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfJournalResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned or read. With IsNullable on its property, an absent or nil Data
        ''' element leaves it Nothing, while an empty element gives a zero-length array.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfJournalResponsedImvznxy
        
        ''' <summary>
        ''' A Boolean alone cannot separate "element absent" from "element present with false",
        ''' because both leave it False; isReCallServiceFieldSpecified carries that difference.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element type KeyAndMessagePair is used as received; this class neither inspects, counts
        ''' nor orders the messages.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' The companion statusFieldSpecified flag, not this value, shows whether the XML actually
        ''' contained a Status element.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Data container element belongs to the Core namespace taken from this class's
        ''' XmlType. XmlArrayItem places each item element in the Response namespace instead.
        ''' Changing either string would stop existing XML from mapping onto the items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfJournalResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                ' Replacing Data swaps the whole array reference; items inside the old array are
                ' not copied or cleared.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order values 0 to 3 fix the element sequence Data, IsReCallService, Messages,
        ''' Status. XmlSerializer requires Order on every serialized member once any member has it,
        ''' so a new serialized property here needs an Order as well.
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
        
        ''' <summary>
        ''' When False, XmlSerializer leaves the IsReCallService element out when writing, even if
        ''' IsReCallService is True. When reading, it sets this flag to True if the element is
        ''' present. For example, setting IsReCallService = True alone produces XML without that
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReCallServiceSpecified() As Boolean
            Get
                Return Me.isReCallServiceFieldSpecified
            End Get
            Set
                ' Setting this flag raises its own notification, IsReCallServiceSpecified,
                ' separately from the value's notification.
                Me.isReCallServiceFieldSpecified = value
                Me.RaisePropertyChanged("IsReCallServiceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable array in the same way as Data: Nothing is written as xsi:nil, and a zero-length
        ''' array is written as an empty Messages element.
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
        ''' Written only when StatusSpecified is True. A response read without a Status element
        ''' leaves Status at its type's default value with StatusSpecified False, so check the flag
        ''' before relying on Status.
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
        ''' XmlSerializer pairs this flag with Status only through the name pattern "property name
        ''' plus Specified", so renaming either property silently breaks the pairing.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class here declares its own PropertyChanged event and helper.
        ''' GetDataJournalResponse1 has no members of its own, so its notifications come from this
        ''' one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds no members. Its role is to map the XML type named GetDataJournalResponse in the
    ''' MethodReponse namespace to a CLR type. TypeName lets the XML name differ from the CLR class
    ''' name, and an incoming xsi:type naming that type resolves here through the base class's
    ''' XmlInclude. The namespace string must match the service's text character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataJournalResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class GetDataJournalResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfJournalResponsedImvznxydImvznxy
    End Class
    
    ''' <summary>
    ''' A flat record of 40 serialized elements, numbered Order 0 to 39 in ordinal name order, where
    ''' uppercase sorts before lowercase (hence VATAmount, VIN, VatRatio). The class computes
    ''' nothing: no amount is derived from CurrencyFactor, VatRatio or DiscountRate. Every value
    ''' stays exactly as it was read or assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class ExtendedWarrantyResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Double fields start at 0 and stay 0 when their element is absent; only the matching
        ''' Specified flag separates "absent" from a real zero.
        ''' </summary>
        Private amountIncludingVatField As Double
        
        Private amountIncludingVatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each amount has an ACY twin with its own Specified flag. The two may be present or
        ''' absent independently, and nothing here keeps them consistent.
        ''' </summary>
        Private amountIncludingVatACYField As Double
        
        Private amountIncludingVatACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields stay Nothing when their element is absent. An empty element instead yields
        ''' a zero-length string, so the two cases differ after reading.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private currencyField As String
        
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private detailIdField As String
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other string fields, IntegrationKey's property has no IsNullable. A Nothing
        ''' value therefore omits the element on write rather than writing xsi:nil.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' An unset Date holds the type's default value. Since invoiceDateFieldSpecified also
        ''' starts False, that default is never written unless the flag is set.
        ''' </summary>
        Private invoiceDateField As Date
        
        Private invoiceDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The flag-like and type-like members are Short rather than Boolean or an enum, so any
        ''' value in the Short range is accepted and none is checked against a list.
        ''' </summary>
        Private invoiceTypeField As Short
        
        Private invoiceTypeFieldSpecified As Boolean
        
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isEInvoiceField As Short
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isMainRecordField As Short
        
        Private isMainRecordFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private makeCodeField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private orderNoField As String
        
        ''' <summary>
        ''' Held as String, so no numeric parsing or range check happens when it is read; any
        ''' element text arrives unchanged.
        ''' </summary>
        Private packageExpiresInMonthField As String
        
        Private packageKMField As String
        
        ''' <summary>
        ''' Same pattern as invoiceDateField: the paired Specified flag alone shows whether a parent
        ''' invoice date was present.
        ''' </summary>
        Private parentInvoiceDateField As Date
        
        Private parentInvoiceDateFieldSpecified As Boolean
        
        Private parentRecordIdField As String
        
        Private plateField As String
        
        Private recordIdField As String
        
        Private totalPriceField As Double
        
        Private totalPriceFieldSpecified As Boolean
        
        Private totalPriceACYField As Double
        
        Private totalPriceACYFieldSpecified As Boolean
        
        Private userIDField As String
        
        Private vATAmountField As Double
        
        Private vATAmountFieldSpecified As Boolean
        
        Private vATAmountACYField As Double
        
        Private vATAmountACYFieldSpecified As Boolean
        
        Private vINField As String
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vehicleRegistrationDateField As Date
        
        Private vehicleRegistrationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting AmountIncludingVat = 118.0 raises PropertyChanged("AmountIncludingVat") but
        ''' writes nothing to XML until AmountIncludingVatSpecified is also set to True. Reading an
        ''' element containing 118 sets both the value and the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVat() As Double
            Get
                Return Me.amountIncludingVatField
            End Get
            Set
                Me.amountIncludingVatField = value
                Me.RaisePropertyChanged("AmountIncludingVat")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element itself. XmlSerializer links it to
        ''' AmountIncludingVat purely by name, so both names must stay in step.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVatSpecified() As Boolean
            Get
                Return Me.amountIncludingVatFieldSpecified
            End Get
            Set
                Me.amountIncludingVatFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized right after AmountIncludingVat because of Order 1, and governed only by its
        ''' own Specified flag, not by AmountIncludingVatSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AmountIncludingVatACY() As Double
            Get
                Return Me.amountIncludingVatACYField
            End Get
            Set
                Me.amountIncludingVatACYField = value
                Me.RaisePropertyChanged("AmountIncludingVatACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVatACYSpecified() As Boolean
            Get
                Return Me.amountIncludingVatACYFieldSpecified
            End Get
            Set
                Me.amountIncludingVatACYFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVatACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true writes a Nothing Area as an element marked xsi:nil, so the element
        ''' appears even when it has no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as a plain number. No other property is multiplied or divided by it inside this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                Me.currencyFactorField = value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property
        
        ''' <summary>
        ''' When DiscountAmount is read as 15 and DiscountRate as 10, both are stored as read. No
        ''' check ties them to NetAmount or TotalPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property DiscountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
                Me.RaisePropertyChanged("DiscountAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountAmountSpecified() As Boolean
            Get
                Return Me.discountAmountFieldSpecified
            End Get
            Set
                Me.discountAmountFieldSpecified = value
                Me.RaisePropertyChanged("DiscountAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property DiscountAmountACY() As Double
            Get
                Return Me.discountAmountACYField
            End Get
            Set
                Me.discountAmountACYField = value
                Me.RaisePropertyChanged("DiscountAmountACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountAmountACYSpecified() As Boolean
            Get
                Return Me.discountAmountACYFieldSpecified
            End Get
            Set
                Me.discountAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("DiscountAmountACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The class places no range check on the rate, so negative values or values above 100 pass
        ''' through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property DiscountRate() As Double
            Get
                Return Me.discountRateField
            End Get
            Set
                Me.discountRateField = value
                Me.RaisePropertyChanged("DiscountRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountRateSpecified() As Boolean
            Get
                Return Me.discountRateFieldSpecified
            End Get
            Set
                Me.discountRateFieldSpecified = value
                Me.RaisePropertyChanged("DiscountRateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        ''' Without IsNullable, reading an explicit xsi:nil here is not mapped the way it is for the
        ''' nullable strings. Keep the attribute as it is unless the service's XML changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
        ''' XmlSerializer writes Date values as xs:dateTime text. Reading one sets
        ''' InvoiceDateSpecified to True alongside the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property InvoiceDate() As Date
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("InvoiceDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoiceDateSpecified() As Boolean
            Get
                Return Me.invoiceDateFieldSpecified
            End Get
            Set
                Me.invoiceDateFieldSpecified = value
                Me.RaisePropertyChanged("InvoiceDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An element value outside the Short range, -32768 to 32767, cannot be converted, and
        ''' deserialization fails with an exception rather than truncating the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property InvoiceType() As Short
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                Me.RaisePropertyChanged("InvoiceType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoiceTypeSpecified() As Boolean
            Get
                Return Me.invoiceTypeFieldSpecified
            End Get
            Set
                Me.invoiceTypeFieldSpecified = value
                Me.RaisePropertyChanged("InvoiceTypeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stores whatever Short value arrives; the class does not limit it to 0 and 1 or to any
        ''' other set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property IsCancel() As Short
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property IsEInvoice() As Short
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
        
        ''' <summary>
        ''' Same Short-plus-Specified pattern as IsCancel: with IsMainRecordSpecified False, the
        ''' value is left out of written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property IsMainRecord() As Short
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
        
        ''' <summary>
        ''' Independent of IsCancel and IsMainRecord; nothing here prevents contradictory
        ''' combinations of these flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property IsReverseRecord() As Short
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
        ''' Nullable string like Area: Nothing is written as xsi:nil and is read back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = value
                Me.RaisePropertyChanged("NetAmountACY")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Text, not a number: "12" and "012" are distinct values here, and an empty element reads
        ''' back as a zero-length string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property PackageExpiresInMonth() As String
            Get
                Return Me.packageExpiresInMonthField
            End Get
            Set
                Me.packageExpiresInMonthField = value
                Me.RaisePropertyChanged("PackageExpiresInMonth")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as String like PackageExpiresInMonth, so callers must parse it themselves and
        ''' handle empty or non-numeric text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property PackageKM() As String
            Get
                Return Me.packageKMField
            End Get
            Set
                Me.packageKMField = value
                Me.RaisePropertyChanged("PackageKM")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when ParentInvoiceDateSpecified is True, so an unset parent date never
        ''' reaches the XML as the default Date value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property ParentInvoiceDate() As Date
            Get
                Return Me.parentInvoiceDateField
            End Get
            Set
                Me.parentInvoiceDateField = value
                Me.RaisePropertyChanged("ParentInvoiceDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ParentInvoiceDateSpecified() As Boolean
            Get
                Return Me.parentInvoiceDateFieldSpecified
            End Get
            Set
                Me.parentInvoiceDateFieldSpecified = value
                Me.RaisePropertyChanged("ParentInvoiceDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain nullable string; the class never checks it against RecordId or any other record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property ParentRecordId() As String
            Get
                Return Me.parentRecordIdField
            End Get
            Set
                Me.parentRecordIdField = value
                Me.RaisePropertyChanged("ParentRecordId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property Plate() As String
            Get
                Return Me.plateField
            End Get
            Set
                Me.plateField = value
                Me.RaisePropertyChanged("Plate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property RecordId() As String
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("RecordId")
            End Set
        End Property
        
        ''' <summary>
        ''' Not recomputed from NetAmount, VATAmount or DiscountAmount; it keeps whatever value was
        ''' assigned or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
                Me.RaisePropertyChanged("TotalPrice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalPriceSpecified() As Boolean
            Get
                Return Me.totalPriceFieldSpecified
            End Get
            Set
                Me.totalPriceFieldSpecified = value
                Me.RaisePropertyChanged("TotalPriceSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalPriceACYSpecified() As Boolean
            Get
                Return Me.totalPriceACYFieldSpecified
            End Get
            Set
                Me.totalPriceACYFieldSpecified = value
                Me.RaisePropertyChanged("TotalPriceACYSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property
        
        ''' <summary>
        ''' Its Order 35 places it before VIN and VatRatio because ordinal comparison sorts "VA"
        ''' ahead of "VI" and "Va".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property VATAmount() As Double
            Get
                Return Me.vATAmountField
            End Get
            Set
                Me.vATAmountField = value
                Me.RaisePropertyChanged("VATAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VATAmountSpecified() As Boolean
            Get
                Return Me.vATAmountFieldSpecified
            End Get
            Set
                Me.vATAmountFieldSpecified = value
                Me.RaisePropertyChanged("VATAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property VATAmountACY() As Double
            Get
                Return Me.vATAmountACYField
            End Get
            Set
                Me.vATAmountACYField = value
                Me.RaisePropertyChanged("VATAmountACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VATAmountACYSpecified() As Boolean
            Get
                Return Me.vATAmountACYFieldSpecified
            End Get
            Set
                Me.vATAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("VATAmountACYSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                Me.vINField = value
                Me.RaisePropertyChanged("VIN")
            End Set
        End Property
        
        ''' <summary>
        ''' Its Order 38 comes after VIN; moving it would change the element sequence that XML
        ''' written from this class follows.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property VatRatio() As Double
            Get
                Return Me.vatRatioField
            End Get
            Set
                Me.vatRatioField = value
                Me.RaisePropertyChanged("VatRatio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VatRatioSpecified() As Boolean
            Get
                Return Me.vatRatioFieldSpecified
            End Get
            Set
                Me.vatRatioFieldSpecified = value
                Me.RaisePropertyChanged("VatRatioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, at Order 39. Like the other dates, it is written only when
        ''' VehicleRegistrationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property VehicleRegistrationDate() As Date
            Get
                Return Me.vehicleRegistrationDateField
            End Get
            Set
                Me.vehicleRegistrationDateField = value
                Me.RaisePropertyChanged("VehicleRegistrationDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VehicleRegistrationDateSpecified() As Boolean
            Get
                Return Me.vehicleRegistrationDateFieldSpecified
            End Get
            Set
                Me.vehicleRegistrationDateFieldSpecified = value
                Me.RaisePropertyChanged("VehicleRegistrationDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class, including the Specified flags, so a listener gets
        ''' two separate notifications when a value and its flag are both set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. The PropertyChangedEventArgs
        ''' carries only the property's name, so handlers read the new value back through the
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
