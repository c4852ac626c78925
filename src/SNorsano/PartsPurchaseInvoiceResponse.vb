' Holds one flat record of invoice-line values (amounts, unit prices, quantities, dates, flags and
' identifying codes) that XmlSerializer reads from or writes to XML elements in a fixed sequence.
' Each value lives in a private backing field behind a public property. Every setter stores the
' value and then calls RaisePropertyChanged, so listeners on PropertyChanged see each change.
' Numeric, date and Short values each have a Boolean Specified companion that the serializer reads
' to decide whether to write the element, and sets when it reads one. String values need no
' companion, because Nothing already marks them as absent.
Namespace SNorsano
    
    ''' <summary>
    ''' XmlType places the type in the namespace named here, so incoming XML must use that namespace
    ''' or the elements will not bind. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") makes the designer open the class as code. Serializable
    ''' permits runtime serialization of the private fields, which is separate from the XML mapping
    ''' the property attributes control.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class PartsPurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type field is paired with a Boolean flag declared just after it. A Double
        ''' starts at 0, so without the flag the serializer could not tell a real zero from a
        ''' missing element.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' Starts False, so a fresh instance writes no AmountIncludingVAT element until a caller or
        ''' the serializer sets this to True.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified flag. Nothing is their only "absent" state, and the
        ''' property attribute decides how that state appears in XML.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. CreationDateSpecified, not this value, tells
        ''' whether the element actually arrived.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private customerVendorTypeField As String
        
        Private dbNameField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' Long here, while orderLineNoField is Integer. Values that fit the XML element may still
        ''' overflow if they are copied into the narrower type.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        Private invoiceDateField As Date
        
        Private invoiceDateFieldSpecified As Boolean
        
        Private invoiceNoField As String
        
        ''' <summary>
        ''' Kept as Short rather than Boolean, so any number in the element's range is accepted on
        ''' read and nothing here restricts it to 0 or 1.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private lineTypeField As Short
        
        Private lineTypeFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private orderLineNoField As Integer
        
        Private orderLineNoFieldSpecified As Boolean
        
        Private partTypeField As String
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private pricePerUnitField As Double
        
        Private pricePerUnitFieldSpecified As Boolean
        
        Private pricePerUnitACYField As Double
        
        Private pricePerUnitACYFieldSpecified As Boolean
        
        Private printedInvoiceNoField As String
        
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
        ''' Order:=0 puts this element first. Every element property in the class carries an Order
        ''' from 0 to 40. XmlSerializer writes the elements in that sequence and expects that
        ''' sequence when reading. Adding a property without an Order, or reusing a number, makes
        ''' the serializer reject the type when it is constructed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Storing a value does not set AmountIncludingVATSpecified. For example, setting
                ' AmountIncludingVAT = 12.5 while the flag stays False leaves the element out of
                ' the serialized XML, and the receiver sees no amount at all.
                Me.amountIncludingVATField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one. Listeners must therefore tolerate repeated events.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. Because its name is the element
        ''' property's name plus "Specified", XmlSerializer uses it to control that element. It
        ''' writes the element only when the flag is True, and sets the flag to True when the
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' This raises its own PropertyChanged under the flag's name, separate from the
                ' value's notification. Setting both value and flag therefore produces two events.
                Me.amountIncludingVATFieldSpecified = value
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
        ''' IsNullable:=true makes a Nothing string serialize as an empty element marked xsi:nil
        ''' instead of being left out. On read, a nil element yields Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' No trimming, length check or null check is done here. Whatever the caller or the
                ' XML supplies is stored as is.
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
        ''' A Date element is written and read in the XML dateTime form. Its value only matters when
        ''' CreationDateSpecified is True.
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
        
        ''' <summary>
        ''' If the serializer reads a document with no CreationDate element, this flag stays False
        ''' and CreationDate keeps Date.MinValue. Readers should test the flag before trusting the
        ''' date.
        ''' </summary>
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
        ''' CurrencyFactor is stored exactly as received. No code in the class recalculates any of
        ''' the amounts from it.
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
        ''' Together with DocumentNo and HeaderId, this element follows the same Order sequence.
        ''' Moving it in the list would change where the serializer expects it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        ''' This is the only string element without IsNullable. A Nothing value here is simply
        ''' omitted on write, instead of being written as a nil element like the other strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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
        ''' InvoiceDate follows the same Specified rule as the other dates. Assigning it alone
        ''' leaves the element unwritten until InvoiceDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
        ''' A read document that omits IsCancel leaves this at 0 with IsCancelSpecified False. An
        ''' explicit 0 in the XML gives the same value but with the flag True.
        ''' </summary>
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
        ''' The same Short-plus-flag pattern as IsCancel. Only the flag distinguishes an element
        ''' that was sent as 0 from one that was never sent.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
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
        ''' LineType is stored as a raw Short. No range or set of allowed codes is checked here.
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
        
        ''' <summary>
        ''' Integer, unlike DocumentLineNo, which is Long. A value outside the Integer range makes
        ''' deserialization of the element fail rather than wrap.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property OrderLineNo() As Integer
            Get
                Return Me.orderLineNoField
            End Get
            Set
                Me.orderLineNoField = value
                Me.RaisePropertyChanged("OrderLineNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OrderLineNoSpecified() As Boolean
            Get
                Return Me.orderLineNoFieldSpecified
            End Get
            Set
                Me.orderLineNoFieldSpecified = value
                Me.RaisePropertyChanged("OrderLineNoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
        ''' PostingDate has its own flag, independent of CreationDate and InvoiceDate. Any
        ''' combination of the three may be present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property PrintedInvoiceNo() As String
            Get
                Return Me.printedInvoiceNoField
            End Get
            Set
                Me.printedInvoiceNoField = value
                Me.RaisePropertyChanged("PrintedInvoiceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is a Double, so fractional amounts pass through unchanged. The class does not
        ''' relate it to TotalPrice or TotalCost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property SupplierCode() As String
            Get
                Return Me.supplierCodeField
            End Get
            Set
                Me.supplierCodeField = value
                Me.RaisePropertyChanged("SupplierCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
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
        ''' Order:=40 is the last position. A new element appended after this one needs Order:=41 to
        ''' keep the sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' This is the last Specified flag. As with the others, clearing it to False drops VatRatio
        ''' from the written XML even when VatRatio holds a nonzero value.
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
        ''' This is the only event the class exposes. It is declared to satisfy
        ''' INotifyPropertyChanged, so binding code that works through that interface subscribes
        ''' here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every property setter in the class routes through this method with its own property name
        ''' as a literal string. Renaming a property without updating that literal makes listeners
        ''' receive a name that no longer matches any property. The method is Protected so derived
        ''' classes can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed before raising. Handlers run synchronously on the caller's thread before the
            ' setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
