' Carries one record of invoice-line data (amounts with paired ACY amounts, discount, VAT, cost,
' price, quantity, dates, codes and identifiers) as a flat object that XmlSerializer can read and
' write and that reports every change. XmlSerializer fills it by calling each property setter in
' the declared Order sequence, and on output it reads the getters in the same sequence. Every
' setter stores into its private backing field and then calls RaisePropertyChanged with the
' property's own name. The state shared across members is those fields plus the PropertyChanged
' delegate. Each numeric, Short, Long or Date value has a companion Boolean Specified property
' that alone decides whether its element is written. A caller building a record therefore has to
' set both the value and its flag.
Namespace SNorsano
    
    ''' <summary>
    ''' SerializableAttribute allows runtime serialization of the fields. The XmlType namespace
    ''' places this type, and so its elements, in the response namespace, and a reader matches
    ''' elements only in that namespace. DebuggerStepThrough makes the debugger step over these
    ''' one-line accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class PartsSalesInvoiceReverseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-typed backing fields start at zero, or Date.MinValue for dates, and each is paired
        ''' with a FieldSpecified flag that starts False. A freshly constructed instance therefore
        ''' writes none of these elements until a caller sets the flags.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' This flag is independent of amountIncludingVATField, so assigning the amount alone
        ''' leaves it False and the amount is not written.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner: Nothing is their absent state, and the
        ''' IsNullable setting on each property decides how that state looks in XML.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date field holds Date.MinValue until assigned, and only its Specified flag tells a
        ''' real date from that default.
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
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The line number is a 64-bit integer, written as an xs:long value.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private fCCodeField As String
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other strings, the property over this field lacks IsNullable, so Nothing here
        ''' leaves the element out instead of writing a nil marker.
        ''' </summary>
        Private integrationKeyField As String
        
        Private invoiceDateField As Date
        
        Private invoiceDateFieldSpecified As Boolean
        
        Private invoiceNoField As String
        
        ''' <summary>
        ''' isCancelField, isReverseRecordField and lineTypeField are 16-bit integers, not Booleans.
        ''' Any Short value is stored and written unchanged, and this class gives no particular
        ''' value a meaning.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemNoField As String
        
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
        
        Private splitCodeField As String
        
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
        
        ''' <summary>
        ''' vatRatioField is stored as given, and nothing in this class uses it to derive the
        ''' VAT-inclusive amounts from the net ones.
        ''' </summary>
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 42 fix the sequence in which elements are written and expected on
        ''' read, following the alphabetical order of the property names. XmlSerializer rejects a
        ''' type where some serialized members carry Order and others do not. Any added property
        ''' therefore needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                ' Getters return the field unchanged, with no computation, default substitution or
                ' validation, and the same holds for every property below.
                Return Me.amountIncludingVATField
            End Get
            Set
                ' The value is assigned before the event is raised, so a PropertyChanged handler
                ' that reads AmountIncludingVAT sees the new value. The event fires even when the
                ' new value equals the old one.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer links it to
        ''' AmountIncludingVAT by the Specified suffix. On write, False omits the element:
        ''' AmountIncludingVAT = 250 with this flag False produces no AmountIncludingVAT element at
        ''' all. On read, the serializer sets the flag True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, so listeners can track whether the element
                ' will be written separately from its value.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This second amount has its own Specified flag, so either amount of the pair can be
        ''' written without the other. No setter copies or converts between them.
        ''' </summary>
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
        ''' IsNullable makes a Nothing Area serialize as an element carrying xsi:nil="true" instead
        ''' of being omitted, and reading that marker back yields Nothing.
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
        
        ''' <summary>
        ''' Same nil rule as Area: Nothing is written as a nil element, so the BranchCode element
        ''' appears in the output whether or not a value is set.
        ''' </summary>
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
        ''' No setter links CostPerUnit, Quantity and TotalCost. With Quantity 3 and CostPerUnit 10,
        ''' TotalCost stays whatever was last assigned, so any consistency between them is the
        ''' filler's job.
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
        
        ''' <summary>
        ''' False omits CostPerUnit on write. A reader then sees 0 and can tell "absent" from "zero
        ''' cost" only through this flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' The ACY cost per unit is independent of CostPerUnit and CurrencyFactor, and nothing here
        ''' multiplies one into the other.
        ''' </summary>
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
        ''' Dates are written as xs:dateTime text, and the Kind of the assigned Date decides whether
        ''' a UTC marker, a local offset or neither appears.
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
        ''' If this stays False the element is left out and a reader gets Date.MinValue, so check
        ''' the flag before trusting CreationDate.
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
        
        ''' <summary>
        ''' Currency is free text with no format check, and a Nothing value is written as a nil
        ''' element.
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
        ''' CurrencyFactor is only stored. Changing it does not recompute any ACY amount, and none
        ''' of the ACY setters read it.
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
        ''' CustomerVendorNo and CustomerVendorType are separate strings with no cross-check, so
        ''' either can be set or Nothing without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' DbName is carried as data like any other string, and this class never uses it to choose
        ''' anything.
        ''' </summary>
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
        
        ''' <summary>
        ''' DetailId and HeaderId are plain strings. The class does not check that a detail belongs
        ''' to a header.
        ''' </summary>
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
        ''' DiscountAmount and DiscountRate are stored independently, so setting a rate does not
        ''' produce an amount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
        ''' DiscountRate is a Double with no range check, so any value, including negative values or
        ''' values above 100, is accepted and written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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
        
        ''' <summary>
        ''' Like the other nullable strings, DocumentNo is written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property FCCode() As String
            Get
                Return Me.fCCodeField
            End Get
            Set
                Me.fCCodeField = value
                Me.RaisePropertyChanged("FCCode")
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
        ''' This is the only string property without IsNullable. Nothing leaves the element out
        ''' entirely, while the other strings write nil, so code that tests for a nil IntegrationKey
        ''' element will not find one.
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
        ''' InvoiceDate, PostingDate and CreationDate are unrelated fields with separate flags. No
        ''' ordering between them is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' IsCancel is written as a number, not true or false. Incoming text that is not a 16-bit
        ''' integer makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' IsReverseRecord follows the same Short rule as IsCancel, and the class attaches no
        ''' meaning to its values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' LineType is a Short with its own Specified flag, and any value in the Short range is
        ''' accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
        ''' NetAmount is not derived from price, quantity or discount. It holds only what was
        ''' assigned or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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
        ''' NetAmountACY is independent of NetAmount, with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
        ''' PostingDate is written only when PostingDateSpecified is True. Otherwise a reader sees
        ''' Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        ''' PricePerUnit and TotalPrice are not linked. With Quantity 2 and PricePerUnit 15,
        ''' TotalPrice is not set to 30 by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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
        ''' Quantity is a Double, so fractional and negative quantities are stored and written as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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
        
        ''' <summary>
        ''' SplitCode, like SupplierCode below, is an unchecked string written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property SplitCode() As String
            Get
                Return Me.splitCodeField
            End Get
            Set
                Me.splitCodeField = value
                Me.RaisePropertyChanged("SplitCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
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
        ''' TotalCost has its own flag. Setting TotalCost without TotalCostSpecified leaves the
        ''' element out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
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
        ''' TotalPrice is stored as assigned, and no setter recalculates it when the unit price or
        ''' quantity changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' UserID is a nullable string like the others, written as a nil element when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
        ''' VatRatio takes the last position, Order 42. A property appended after it would take
        ''' Order 43 so that the existing sequence stays unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        ''' The final Specified flag controls whether VatRatio is written. As with the other flags,
        ''' it is set True on read only when the element is present.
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
        ''' Visual Basic backs this event with the hidden field PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. That field is Nothing while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with a literal property name that is never checked. Renaming a
        ''' property without changing its string sends listeners a stale name. The method is
        ''' Protected, so derived classes can raise the event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means a handler removed on another thread between
            ' the test and the call cannot turn the call into a null dereference.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers this does nothing. That is the normal state while XmlSerializer
            ' fills a new instance, because nothing can have subscribed yet.
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread before the assignment returns,
                ' with this instance as sender. An exception from a handler skips the handlers
                ' after it and surfaces from the property set, after the field has already
                ' changed.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
