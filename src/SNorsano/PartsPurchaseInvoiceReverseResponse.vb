' Holds one record of a parts purchase invoice reverse response as plain properties that
' XmlSerializer maps to and from XML elements in the namespace given on the type. Each property
' setter stores its value in a private field and then raises PropertyChanged, so bound UI or other
' listeners see every assignment. Every numeric and date element is paired with a Boolean
' Specified property that tells the serializer whether that element was present or should be
' written. String elements have no such pair and use Nothing instead. The class computes nothing:
' totals, VAT and currency values are carried exactly as received or assigned.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' The attributes make the type usable by XmlSerializer under the namespace in XmlType, let the
    ''' debugger step over its members, and open it in code view rather than a designer. Element
    ''' order is fixed by the Order values 0 through 38 on the properties, so a new serialized
    ''' property must also carry an Order or serializer construction fails. The explicit Inherits
    ''' Object changes nothing, and INotifyPropertyChanged is met by the event and
    ''' RaisePropertyChanged at the end of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class PartsPurchaseInvoiceReverseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for AmountIncludingVAT; it starts at 0.0, which cannot be told apart from
        ''' a real zero unless amountIncludingVATFieldSpecified is also checked.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' Presence flag paired with amountIncludingVATField; it stays False until the serializer
        ''' reads the element or a caller sets AmountIncludingVATSpecified, and nothing in this
        ''' class ties it to the value.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' String backing fields such as this one need no presence flag, because Nothing already
        ''' marks a missing value and the property's IsNullable setting decides how Nothing is
        ''' written.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date backing field defaults to Date.MinValue, so an unset creation date reads as that
        ''' minimum value; creationDateFieldSpecified is the only way to tell it from a real date.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Stored on its own like every other number here; the class never multiplies amounts by
        ''' this factor or derives the ACY fields from it.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customReceiptNoField As String
        
        Private customerVendorNoField As String
        
        Private customerVendorTypeField As String
        
        Private dbNameField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' Held as a 64-bit Long, unlike the Short flag fields, so line numbers beyond the Short
        ''' range of 32767 round-trip without overflow.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Backs the one string element declared without IsNullable, so a Nothing value here is
        ''' dropped from the XML entirely instead of being written as a nil element.
        ''' </summary>
        Private integrationKeyField As String
        
        Private invoiceDateField As Date
        
        Private invoiceDateFieldSpecified As Boolean
        
        Private invoiceNoField As String
        
        ''' <summary>
        ''' Kept as a Short rather than a Boolean, so any 16-bit value the XML carries is preserved;
        ''' the class gives no meaning to particular values.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Short storage and presence-flag pattern as isCancelField; the two flags are
        ''' independent and nothing here checks them against each other.
        ''' </summary>
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemNoField As String
        
        ''' <summary>
        ''' Short code with its own presence flag; no range or allowed values are enforced on
        ''' assignment.
        ''' </summary>
        Private lineTypeField As Short
        
        Private lineTypeFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private partTypeField As String
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private pricePerUnitField As Double
        
        Private pricePerUnitFieldSpecified As Boolean
        
        Private pricePerUnitACYField As Double
        
        Private pricePerUnitACYFieldSpecified As Boolean
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private supplierCodeField As String
        
        Private totalCostField As Double
        
        Private totalCostFieldSpecified As Boolean
        
        Private totalCostACYField As Double
        
        Private totalCostACYFieldSpecified As Boolean
        
        Private totalPriceField As Double
        
        Private totalPriceFieldSpecified As Boolean
        
        Private totalPriceACYField As Double
        
        Private totalPriceACYFieldSpecified As Boolean
        
        Private userIDField As String
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        ''' <summary>
        ''' First element in serialized order. Assigning this property does not set
        ''' AmountIncludingVATSpecified, so a caller building a response by hand must set both, or
        ''' XmlSerializer leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' The field is written before the event is raised, so any handler that reads
                ' AmountIncludingVAT during notification already sees the new value.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer finds it by its name, the
        ''' property name plus Specified. On reading, an element such as
        ''' &lt;AmountIncludingVAT&gt;12.5&lt;/AmountIncludingVAT&gt; gives AmountIncludingVAT =
        ''' 12.5 and this flag True, while a missing element leaves 0.0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' The flag change raises its own notification under its own name, separate from
                ' the value's notification, so listeners can watch presence and value apart.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AmountIncludingVATACY() As Double
            Get
                Return Me.amountIncludingVATACYField
            End Get
            Set
                Me.amountIncludingVATACYField = value
                Me.RaisePropertyChanged("AmountIncludingVATACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATACYSpecified() As Boolean
            Get
                Return Me.amountIncludingVATACYFieldSpecified
            End Get
            Set
                Me.amountIncludingVATACYFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True means a Nothing Area is written as an empty element marked xsi:nil
        ''' rather than omitted, and a nil element read back yields Nothing.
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
        ''' Per-unit cost and CostPerUnitACY are separate elements with separate presence flags;
        ''' setting one never updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CostPerUnit() As Double
            Get
                Return Me.costPerUnitField
            End Get
            Set
                Me.costPerUnitField = value
                Me.RaisePropertyChanged("CostPerUnit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CostPerUnitSpecified() As Boolean
            Get
                Return Me.costPerUnitFieldSpecified
            End Get
            Set
                Me.costPerUnitFieldSpecified = value
                Me.RaisePropertyChanged("CostPerUnitSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CostPerUnitACY() As Double
            Get
                Return Me.costPerUnitACYField
            End Get
            Set
                Me.costPerUnitACYField = value
                Me.RaisePropertyChanged("CostPerUnitACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CostPerUnitACYSpecified() As Boolean
            Get
                Return Me.costPerUnitACYFieldSpecified
            End Get
            Set
                Me.costPerUnitACYFieldSpecified = value
                Me.RaisePropertyChanged("CostPerUnitACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' If CreationDateSpecified is False, serialization omits this element even when a real
        ''' date has been assigned here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        
        ''' <summary>
        ''' Nullable string element; the class does not check that this currency code matches
        ''' CurrencyFactor or any ACY amount.
        ''' </summary>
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
        
        ''' <summary>
        ''' A received factor of 0.0 and a missing factor both read as 0.0 here; only
        ''' CurrencyFactorSpecified tells them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
        
        ''' <summary>
        ''' Nullable like the other string elements at Order 9 through 16, so each of them survives
        ''' a round trip as nil rather than vanishing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property CustomReceiptNo() As String
            Get
                Return Me.customReceiptNoField
            End Get
            Set
                Me.customReceiptNoField = value
                Me.RaisePropertyChanged("CustomReceiptNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as plain text; nothing in this class opens, checks or uses the name it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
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
        
        ''' <summary>
        ''' Order 14 places this element between DetailId and DocumentNo in the XML; moving the
        ''' Order value changes the element sequence the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                Me.documentLineNoField = value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, a DocumentLineNo of 0 and an absent line number serialize
        ''' the same way, by leaving the element out.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' Order 17 with no IsNullable, so assigning Nothing removes the element from output while
        ''' an empty string still writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' InvoiceDate, CreationDate and PostingDate are independent; no ordering between the three
        ''' dates is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("InvoiceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Short value with a presence flag; for example an element holding 1 sets IsCancel to 1
        ''' and IsCancelSpecified to True, and a missing element leaves 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        
        ''' <summary>
        ''' Same Short-plus-flag handling as IsCancel; assignment accepts any Short and raises
        ''' IsReverseRecord only.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' Setting LineType raises only LineType; LineTypeSpecified must be set on its own for the
        ''' element to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property LineType() As Short
            Get
                Return Me.lineTypeField
            End Get
            Set
                Me.lineTypeField = value
                Me.RaisePropertyChanged("LineType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LineTypeSpecified() As Boolean
            Get
                Return Me.lineTypeFieldSpecified
            End Get
            Set
                Me.lineTypeFieldSpecified = value
                Me.RaisePropertyChanged("LineTypeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        ''' <summary>
        ''' NetAmount, AmountIncludingVAT and VatRatio are stored apart, so nothing here keeps
        ''' AmountIncludingVAT equal to NetAmount plus VAT; for 100.0 net at a ratio of 18, any of
        ''' the three can hold any value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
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
        
        ''' <summary>
        ''' The ACY amount is an independent element; converting NetAmount with CurrencyFactor is
        ''' not done anywhere in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property PartType() As String
            Get
                Return Me.partTypeField
            End Get
            Set
                Me.partTypeField = value
                Me.RaisePropertyChanged("PartType")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other dates, it falls back to Date.MinValue when absent and relies on
        ''' PostingDateSpecified to show that.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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
        ''' PricePerUnit, Quantity and TotalPrice are not linked; setting Quantity to 3 and
        ''' PricePerUnit to 10.0 leaves TotalPrice unchanged until it is assigned itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property PricePerUnit() As Double
            Get
                Return Me.pricePerUnitField
            End Get
            Set
                Me.pricePerUnitField = value
                Me.RaisePropertyChanged("PricePerUnit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricePerUnitSpecified() As Boolean
            Get
                Return Me.pricePerUnitFieldSpecified
            End Get
            Set
                Me.pricePerUnitFieldSpecified = value
                Me.RaisePropertyChanged("PricePerUnitSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property PricePerUnitACY() As Double
            Get
                Return Me.pricePerUnitACYField
            End Get
            Set
                Me.pricePerUnitACYField = value
                Me.RaisePropertyChanged("PricePerUnitACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricePerUnitACYSpecified() As Boolean
            Get
                Return Me.pricePerUnitACYFieldSpecified
            End Get
            Set
                Me.pricePerUnitACYFieldSpecified = value
                Me.RaisePropertyChanged("PricePerUnitACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double, so fractional and negative quantities are accepted as given with no check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer whenever a Quantity element is read, even if its value is
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
                Me.RaisePropertyChanged("QuantitySpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property SupplierCode() As String
            Get
                Return Me.supplierCodeField
            End Get
            Set
                Me.supplierCodeField = value
                Me.RaisePropertyChanged("SupplierCode")
            End Set
        End Property
        
        ''' <summary>
        ''' TotalCost is not computed from CostPerUnit and Quantity; each is serialized from its own
        ''' field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property TotalCost() As Double
            Get
                Return Me.totalCostField
            End Get
            Set
                Me.totalCostField = value
                Me.RaisePropertyChanged("TotalCost")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalCostSpecified() As Boolean
            Get
                Return Me.totalCostFieldSpecified
            End Get
            Set
                Me.totalCostFieldSpecified = value
                Me.RaisePropertyChanged("TotalCostSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property TotalCostACY() As Double
            Get
                Return Me.totalCostACYField
            End Get
            Set
                Me.totalCostACYField = value
                Me.RaisePropertyChanged("TotalCostACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalCostACYSpecified() As Boolean
            Get
                Return Me.totalCostACYFieldSpecified
            End Get
            Set
                Me.totalCostACYFieldSpecified = value
                Me.RaisePropertyChanged("TotalCostACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' TotalPrice and TotalPriceACY each keep their own value and flag, in the same pattern as
        ''' the cost pair above.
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
        
        ''' <summary>
        ''' Last string element; nullable, so a Nothing user ID is written as a nil element.
        ''' </summary>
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
        ''' Highest Order, 38, so VatRatio is always the final element written for this type.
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
        
        ''' <summary>
        ''' Last of the presence flags; like all of them it is XmlIgnore and raises its own change
        ''' notification.
        ''' </summary>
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
        ''' Handlers attach here through INotifyPropertyChanged; each property setter raises it
        ''' through RaisePropertyChanged after every assignment, including one that stores the value
        ''' already held.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notifier called by every setter with that property's own name, so a renamed
        ''' property must also have its string argument changed or listeners will see the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the event's backing delegate into a local once, so a handler removed on
            ' another thread between the check and the call cannot leave a Nothing delegate to be
            ' invoked.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns quietly, so
            ' setters can be used freely during deserialization or before any binding exists.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Invokes every subscribed handler with this instance as sender and a new
                ' PropertyChangedEventArgs carrying the given name; an exception thrown by a
                ' handler surfaces through the property setter that triggered it.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
