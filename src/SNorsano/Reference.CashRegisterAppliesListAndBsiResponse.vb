' Defines XML-serializable data shapes for a service response. The first is a base envelope that
' holds an array of data items, a list of key-and-message pairs, a recall flag and a status. The
' second is an empty subclass that only gives that envelope another XML type name and namespace.
' The third is a flat record of one document line's amounts, dates, codes and party and vehicle
' fields. Each public property writes one private backing field and then raises PropertyChanged
' with its own name. Value-typed members have Specified flags that the XmlSerializer reads to
' decide whether the element is written, so callers must set a value and its flag together.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' The XmlType namespace puts this envelope in the core model's data-contract namespace.
    ''' XmlInclude lets the serializer accept and emit GetDataCashRegisterAppliesResponse1 wherever
    ''' this base type is declared, tagging it with xsi:type. Without the include, serializing a
    ''' subclass instance through a base-typed reference throws. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataCashRegisterAppliesResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterAppliesResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for Data. It is Nothing until assigned or deserialized. Changing its
        ''' elements in place raises no PropertyChanged, because only assigning a new array goes
        ''' through the setter.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfCashRegisterAppliesResponsedImvznxy
        
        ''' <summary>
        ''' Backing value for IsReCallService. It defaults to False, and the serializer writes it
        ''' only while isReCallServiceFieldSpecified is True.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Presence flag paired with isReCallServiceField. It is False on a new instance, so the
        ''' IsReCallService element is omitted even after the value is set to True, until this flag
        ''' is also set.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing array for Messages. Because the property uses IsNullable, a Nothing array is
        ''' written as an element marked xsi:nil rather than being left out.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Backing value for Status. It is emitted only when statusFieldSpecified is True, and
        ''' holds the type's default when the element was absent.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' The serializer sets this flag to True when it reads a Status element. After
        ''' deserialization, False therefore means the element was missing and statusField holds
        ''' only its default.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts Data first in the element sequence. Once any member of a type sets Order,
        ''' every serialized member must carry one, so a new property here needs an Order as well.
        ''' The item namespace differs from the type's namespace, so each array item is written and
        ''' matched in the services response namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfCashRegisterAppliesResponsedImvznxy()
            Get
                ' Returns the stored array reference itself, so the caller and this object share
                ' the same array.
                Return Me.dataField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads Data sees
                ' the new array.
                Me.dataField = value
                ' This fires on every assignment, even when the same array reference is assigned
                ' again.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps IsReCallService directly after Data in the sequence the serializer writes
        ''' and reads.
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
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer still finds it through
        ''' the Specified suffix and uses it to decide whether IsReCallService is written. For
        ''' example, IsReCallService = True with this flag left False produces no IsReCallService
        ''' element.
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
        
        ''' <summary>
        ''' Order 2 with no item namespace means message items use this type's own namespace, unlike
        ''' the Data items above.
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
        ''' Order 3 makes Status the last element of the envelope.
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
        ''' Controls whether Status is serialized, just as IsReCallServiceSpecified does for
        ''' IsReCallService. Assigning Status never touches this flag.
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
        ''' Handlers attach here to learn, by property name, which member was assigned. The base
        ''' class and its subclass share this one event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can raise the same event. Any string is passed through,
        ''' including one that matches no property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run synchronously inside the setter, and an exception from one escapes the
            ' setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This subclass adds no members. It maps the XML type name GetDataCashRegisterAppliesResponse
    ''' in the method-response namespace onto the envelope, so a payload tagged with that xsi:type
    ''' deserializes into this class with every base property filled. The namespace is split across
    ''' two literals joined with &amp;, which gives one unbroken string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataCashRegisterAppliesResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodR"& _ 
        "eponse")>  _
    Public Class GetDataCashRegisterAppliesResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterAppliesResponsedImvznxydImvznxy
    End Class
    
    ''' <summary>
    ''' This is a flat record in the services response namespace with forty-two elements, numbered
    ''' by Order from 0 to 41, each a property over one private field. Twenty-one members are
    ''' Double, Date, Long or Short, and each has a Specified flag. The other twenty-one are strings
    ''' with no flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class BsiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored as received. Nothing in this class derives it from NetAmount and VATAmount, so
        ''' the three can disagree if they are set separately.
        ''' </summary>
        Private amountIncludingVatField As Double
        
        ''' <summary>
        ''' Presence flag for AmountIncludingVat. All twenty-one flags start False, so serializing a
        ''' fresh BsiResponse writes no numeric or date elements. Only the string elements are
        ''' written, and twenty of them come out as nil.
        ''' </summary>
        Private amountIncludingVatFieldSpecified As Boolean
        
        Private amountIncludingVatACYField As Double
        
        Private amountIncludingVatACYFieldSpecified As Boolean
        
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. That is what CancellationDate returns whenever its element
        ''' was absent, so check CancellationDateSpecified before treating it as a real date.
        ''' </summary>
        Private cancellationDateField As Date
        
        Private cancellationDateFieldSpecified As Boolean
        
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Held exactly as given. Nothing here uses it to convert between the plain and ACY
        ''' amounts, so those pairs stay consistent only if whoever fills the record keeps them so.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNameField As String
        
        Private customerVendorNoField As String
        
        Private customerVendorTypeField As String
        
        Private dbNameField As String
        
        Private departmentCodeField As String
        
        Private detailIdField As String
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long, so line numbers may use the full 64-bit range.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Stored as a Short rather than a Boolean, so any 16-bit value round-trips through the XML
        ''' unchanged. The class does not limit which values appear.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isEInvoiceField As Short
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemMileageField As String
        
        Private itemNoField As String
        
        Private mainDealerIdField As Short
        
        Private mainDealerIdFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private ownerNameField As String
        
        Private ownerNoField As String
        
        Private plateField As String
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Order 0 opens the sequence, and the rest continue in case-sensitive alphabetical order
        ''' up to VatRatio at 41. A new member needs an Order that places it where the service's
        ''' element sequence expects it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVat() As Double
            Get
                Return Me.amountIncludingVatField
            End Get
            Set
                ' Assigning the amount does not change AmountIncludingVatSpecified. For example,
                ' setting 118.0 on a new instance still serializes no AmountIncludingVat element
                ' until that flag is set True.
                Me.amountIncludingVatField = value
                Me.RaisePropertyChanged("AmountIncludingVat")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML by XmlIgnore, yet read by the serializer through its Specified
        ''' suffix. It is set True automatically when an AmountIncludingVat element is deserialized.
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
        ''' IsNullable True means a Nothing Area is written as an element marked xsi:nil. The
        ''' receiver therefore sees the element present with no value rather than missing.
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
        
        ''' <summary>
        ''' Returns Date.MinValue when the element was absent. A real date is written in the
        ''' serializer's dateTime form, which reflects the value's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CancellationDate() As Date
            Get
                Return Me.cancellationDateField
            End Get
            Set
                Me.cancellationDateField = value
                Me.RaisePropertyChanged("CancellationDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CancellationDateSpecified() As Boolean
            Get
                Return Me.cancellationDateFieldSpecified
            End Get
            Set
                Me.cancellationDateFieldSpecified = value
                Me.RaisePropertyChanged("CancellationDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
                Me.RaisePropertyChanged("CreationDate")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Like every numeric member here, it keeps its default of zero when absent, so a zero
        ''' factor cannot be told from a missing one without CurrencyFactorSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property CustomerVendorName() As String
            Get
                Return Me.customerVendorNameField
            End Get
            Set
                Me.customerVendorNameField = value
                Me.RaisePropertyChanged("CustomerVendorName")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property DepartmentCode() As String
            Get
                Return Me.departmentCodeField
            End Get
            Set
                Me.departmentCodeField = value
                Me.RaisePropertyChanged("DepartmentCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property DiscountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                ' The value is stored unchecked. A negative or larger-than-total discount is
                ' accepted and passed on as is.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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
        
        ''' <summary>
        ''' The value must fit in a Long. An element too large for it makes deserialization fail
        ''' instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                Me.documentLineNoField = value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
        ''' IntegrationKey is the only string element without IsNullable. A Nothing value omits the
        ''' element entirely instead of writing a nil one, and a reader gets Nothing in both cases.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        ''' Short flags like this one have their own Specified companions. Zero with
        ''' IsCancelSpecified False means the element was absent, not that the value zero was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property ItemMileage() As String
            Get
                Return Me.itemMileageField
            End Get
            Set
                Me.itemMileageField = value
                Me.RaisePropertyChanged("ItemMileage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Bounded to -32768 through 32767. A larger number in the XML makes deserialization throw
        ''' rather than wrap.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property MainDealerId() As Short
            Get
                Return Me.mainDealerIdField
            End Get
            Set
                Me.mainDealerIdField = value
                Me.RaisePropertyChanged("MainDealerId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MainDealerIdSpecified() As Boolean
            Get
                Return Me.mainDealerIdFieldSpecified
            End Get
            Set
                Me.mainDealerIdFieldSpecified = value
                Me.RaisePropertyChanged("MainDealerIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property OwnerName() As String
            Get
                Return Me.ownerNameField
            End Get
            Set
                Me.ownerNameField = value
                Me.RaisePropertyChanged("OwnerName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property OwnerNo() As String
            Get
                Return Me.ownerNoField
            End Get
            Set
                Me.ownerNoField = value
                Me.RaisePropertyChanged("OwnerNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property Plate() As String
            Get
                Return Me.plateField
            End Get
            Set
                Me.plateField = value
                Me.RaisePropertyChanged("Plate")
            End Set
        End Property
        
        ''' <summary>
        ''' PostingDate keeps Date.MinValue when absent, like CancellationDate and CreationDate.
        ''' Only its Specified flag shows whether a date arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' TotalPrice is never recomputed from the line's amounts or discount. It is carried
        ''' exactly as received or assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
        ''' VATAmount is stored independently of VatRatio and NetAmount. For example, a net of 100
        ''' with ratio 18 and a VAT amount of 20 is accepted without complaint.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        
        ''' <summary>
        ''' Serialized as nil when Nothing. The record places no length or format check on the
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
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
        ''' VatRatio closes the sequence at Order 41. A new property placed after it needs an Order
        ''' above 41.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        ''' The same property-name notification as the envelope's event. Every setter in this record
        ''' raises it, including the Specified flag setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected like the envelope's version. Each of the eighty-four properties calls it after
        ''' writing its field, with its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached this is a no-op. With handlers, each one runs synchronously
            ' before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
