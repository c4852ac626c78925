' Holds one service invoice return line as a flat data object that XmlSerializer reads and writes,
' with each public property mapped to an XML element at a fixed position. Every numeric, Short,
' Long and Date value is paired with a Boolean Specified property. The serializer reads that flag
' to decide whether to write the element, and sets it when the element is found on input, so a
' missing element can be told apart from a real zero. Each setter stores its value in a private
' backing field and then calls RaisePropertyChanged with the property's name. No member checks,
' converts or derives anything: amounts, rates and totals are kept exactly as assigned.
Namespace SNorsano

    ''' <summary>
    ''' The XmlType attribute gives the type's XML name a namespace, and the serializer uses it to
    ''' match elements on input and to qualify them on output. Serializable lets runtime serializers
    ''' copy the private fields. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") stops designers from treating the class as a visual component.
    ''' INotifyPropertyChanged lets binding code follow changes through the PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")> _
    Public Class ServiceInvoiceReturnResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields start at their type defaults until a setter or the deserializer assigns
        ''' them: 0 for Double, Short and Long, False for Boolean, Date.MinValue for Date, and
        ''' Nothing for String.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' Each Specified field is independent of the value it flags: assigning AmountIncludingVAT
        ''' never sets this to True, and clearing it never resets the amount.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        Private amountIncludingVATACYField As Double

        Private amountIncludingVATACYFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified companion, because Nothing itself marks a missing value
        ''' for reference types.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private costPerUnitField As Double

        Private costPerUnitFieldSpecified As Boolean

        Private costPerUnitACYField As Double

        Private costPerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' Until assigned, this holds Date.MinValue. Whether the date is sent depends only on
        ''' creationDateFieldSpecified, not on whether the date looks meaningful.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        ''' <summary>
        ''' Stored as given; nothing in this class multiplies any amount by this factor or checks it
        ''' against the ACY amounts.
        ''' </summary>
        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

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
        ''' Long is 64-bit and maps to the XML Schema long type, so any Long value round-trips
        ''' without truncation.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private fCCodeField As String

        Private headerIdField As String

        ''' <summary>
        ''' The only string whose element is not marked IsNullable, so Nothing here makes the
        ''' element disappear from output rather than appear as nil.
        ''' </summary>
        Private integrationKeyField As String

        ''' <summary>
        ''' This and the other Is* flags are Short, not Boolean. The class accepts any Short value
        ''' and gives none of them a special meaning.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isEInvoiceField As Short

        Private isEInvoiceFieldSpecified As Boolean

        Private isGreyMarketField As Short

        Private isGreyMarketFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private itemNoField As String

        ''' <summary>
        ''' LineType is a bare Short with no enumeration behind it, so the class rejects no code,
        ''' whatever its value.
        ''' </summary>
        Private lineTypeField As Short

        Private lineTypeFieldSpecified As Boolean

        Private makeCodeField As String

        Private modelCodeField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderNoField As String

        Private partTypeField As String

        Private plateField As String

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private pricePerUnitField As Double

        Private pricePerUnitFieldSpecified As Boolean

        Private pricePerUnitACYField As Double

        Private pricePerUnitACYFieldSpecified As Boolean

        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        Private splitCodeField As String

        Private totalCostField As Double

        Private totalCostFieldSpecified As Boolean

        Private totalCostACYField As Double

        Private totalCostACYFieldSpecified As Boolean

        Private totalPriceField As Double

        Private totalPriceFieldSpecified As Boolean

        Private totalPriceACYField As Double

        Private totalPriceACYFieldSpecified As Boolean

        Private userIDField As String

        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        ''' <summary>
        ''' Order values run from 0 to 46 without gaps and fix the element sequence on output and
        ''' the expected sequence on input. XmlSerializer requires every serialized member to carry
        ''' an Order once any member does, so a new property without one makes the serializer fail
        ''' when it is constructed. Example: AmountIncludingVAT = 118.0 with
        ''' AmountIncludingVATSpecified left False stores 118.0 but writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = value
                ' The literal must match the property name exactly; after a rename, listeners
                ' keyed on the new name would never hear about this property.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer links it to
        ''' AmountIncludingVAT purely by the name pattern member name plus "Specified". If the flag
        ''' is renamed, the link breaks and the amount is then always written, even when it is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' The flag raises its own notification, so a caller that sets both value and flag
                ' produces two PropertyChanged events, in the order of the assignments.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property AmountIncludingVATACY() As Double
            Get
                Return Me.amountIncludingVATACYField
            End Get
            Set
                Me.amountIncludingVATACYField = value
                Me.RaisePropertyChanged("AmountIncludingVATACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' IsNullable means Nothing is written as an empty element marked xsi:nil="true" instead of
        ''' being omitted, and a nil element read back yields Nothing. An empty string, by contrast,
        ''' is written as an ordinary empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)> _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)> _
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
        ''' Cost values and their ACY twins are set separately; CostPerUnit = 10 and CostPerUnitACY
        ''' = 0 is stored as is, with no conversion through CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property CostPerUnit() As Double
            Get
                Return Me.costPerUnitField
            End Get
            Set
                Me.costPerUnitField = value
                Me.RaisePropertyChanged("CostPerUnit")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CostPerUnitSpecified() As Boolean
            Get
                Return Me.costPerUnitFieldSpecified
            End Get
            Set
                Me.costPerUnitFieldSpecified = value
                Me.RaisePropertyChanged("CostPerUnitSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property CostPerUnitACY() As Double
            Get
                Return Me.costPerUnitACYField
            End Get
            Set
                Me.costPerUnitACYField = value
                Me.RaisePropertyChanged("CostPerUnitACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Date values are written as XML Schema dateTime. The DateTime Kind decides whether an
        ''' offset, a trailing Z, or nothing is emitted, so callers should set Kind deliberately
        ''' before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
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
        ''' On input, a present CreationDate element sets this to True. A missing one leaves it
        ''' False and CreationDate at Date.MinValue, which is how a reader can tell "no date sent"
        ''' from a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CreationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)> _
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
        ''' The factor accepts any Double, including 0 or a negative value; nothing divides by it
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                Me.currencyFactorField = value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property

        ''' <summary>
        ''' When this is False, CurrencyFactor is left out of the output even if it holds a non-zero
        ''' factor.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CurrencyFactorSpecified() As Boolean
            Get
                Return Me.currencyFactorFieldSpecified
            End Get
            Set
                Me.currencyFactorFieldSpecified = value
                Me.RaisePropertyChanged("CurrencyFactorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)> _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)> _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)> _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)> _
        Public Property DepartmentCode() As String
            Get
                Return Me.departmentCodeField
            End Get
            Set
                Me.departmentCodeField = value
                Me.RaisePropertyChanged("DepartmentCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)> _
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
        ''' DiscountAmount, DiscountAmountACY and DiscountRate are stored independently. Setting
        ''' DiscountRate = 10 does not recompute DiscountAmount from PricePerUnit or Quantity.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property DiscountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
                Me.RaisePropertyChanged("DiscountAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DiscountAmountSpecified() As Boolean
            Get
                Return Me.discountAmountFieldSpecified
            End Get
            Set
                Me.discountAmountFieldSpecified = value
                Me.RaisePropertyChanged("DiscountAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property DiscountAmountACY() As Double
            Get
                Return Me.discountAmountACYField
            End Get
            Set
                Me.discountAmountACYField = value
                Me.RaisePropertyChanged("DiscountAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DiscountAmountACYSpecified() As Boolean
            Get
                Return Me.discountAmountACYFieldSpecified
            End Get
            Set
                Me.discountAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("DiscountAmountACYSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
        Public Property DiscountRate() As Double
            Get
                Return Me.discountRateField
            End Get
            Set
                Me.discountRateField = value
                Me.RaisePropertyChanged("DiscountRate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Example of the value/flag pair on input: a message containing DocumentLineNo 20000 sets
        ''' this to 20000 and DocumentLineNoSpecified to True. A message without it leaves 0 and
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                Me.documentLineNoField = value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' DocumentNo, HeaderId and DetailId are plain strings. The class neither links them nor
        ''' checks that they identify the same document.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)> _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)> _
        Public Property FCCode() As String
            Get
                Return Me.fCCodeField
            End Get
            Set
                Me.fCCodeField = value
                Me.RaisePropertyChanged("FCCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)> _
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
        ''' No IsNullable here, unlike the neighbouring strings. With Nothing the element is
        ''' skipped, and on input a missing element leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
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
        ''' The Short value is written as an XML Schema short. An incoming value outside the Short
        ''' range makes deserialization fail instead of being clipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property

        ''' <summary>
        ''' This and the other Is*Specified flags follow the same pattern: leaving one False omits
        ''' the matching Short flag even when it holds a non-zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsCancelSpecified() As Boolean
            Get
                Return Me.isCancelFieldSpecified
            End Get
            Set
                Me.isCancelFieldSpecified = value
                Me.RaisePropertyChanged("IsCancelSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
        Public Property IsEInvoice() As Short
            Get
                Return Me.isEInvoiceField
            End Get
            Set
                Me.isEInvoiceField = value
                Me.RaisePropertyChanged("IsEInvoice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsEInvoiceSpecified() As Boolean
            Get
                Return Me.isEInvoiceFieldSpecified
            End Get
            Set
                Me.isEInvoiceFieldSpecified = value
                Me.RaisePropertyChanged("IsEInvoiceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
        Public Property IsGreyMarket() As Short
            Get
                Return Me.isGreyMarketField
            End Get
            Set
                Me.isGreyMarketField = value
                Me.RaisePropertyChanged("IsGreyMarket")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsGreyMarketSpecified() As Boolean
            Get
                Return Me.isGreyMarketFieldSpecified
            End Get
            Set
                Me.isGreyMarketFieldSpecified = value
                Me.RaisePropertyChanged("IsGreyMarketSpecified")
            End Set
        End Property

        ''' <summary>
        ''' IsReverseRecord does not alter the sign of any amount in this class; amounts are stored
        ''' with whatever sign the caller or message supplies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
        Public Property IsReverseRecord() As Short
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                Me.isReverseRecordField = value
                Me.RaisePropertyChanged("IsReverseRecord")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsReverseRecordSpecified() As Boolean
            Get
                Return Me.isReverseRecordFieldSpecified
            End Get
            Set
                Me.isReverseRecordFieldSpecified = value
                Me.RaisePropertyChanged("IsReverseRecordSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)> _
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
        ''' LineType must have LineTypeSpecified = True to be sent; a line type of 0 with the flag
        ''' False and a missing element look identical to a reader.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)> _
        Public Property LineType() As Short
            Get
                Return Me.lineTypeField
            End Get
            Set
                Me.lineTypeField = value
                Me.RaisePropertyChanged("LineType")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LineTypeSpecified() As Boolean
            Get
                Return Me.lineTypeFieldSpecified
            End Get
            Set
                Me.lineTypeFieldSpecified = value
                Me.RaisePropertyChanged("LineTypeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)> _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)> _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property

        ''' <summary>
        ''' NetAmount is not derived from Quantity, PricePerUnit or DiscountAmount. Quantity 2 at
        ''' PricePerUnit 50 keeps whatever NetAmount was assigned, not 100.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Each ACY amount has its own Specified flag. The local and ACY figures can therefore be
        ''' sent one without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = value
                Me.RaisePropertyChanged("NetAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NetAmountACYSpecified() As Boolean
            Get
                Return Me.netAmountACYFieldSpecified
            End Get
            Set
                Me.netAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("NetAmountACYSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)> _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)> _
        Public Property PartType() As String
            Get
                Return Me.partTypeField
            End Get
            Set
                Me.partTypeField = value
                Me.RaisePropertyChanged("PartType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)> _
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
        ''' PostingDate and CreationDate are unrelated here; nothing checks their order or whether
        ''' either is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)> _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PostingDateSpecified() As Boolean
            Get
                Return Me.postingDateFieldSpecified
            End Get
            Set
                Me.postingDateFieldSpecified = value
                Me.RaisePropertyChanged("PostingDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)> _
        Public Property PricePerUnit() As Double
            Get
                Return Me.pricePerUnitField
            End Get
            Set
                Me.pricePerUnitField = value
                Me.RaisePropertyChanged("PricePerUnit")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PricePerUnitSpecified() As Boolean
            Get
                Return Me.pricePerUnitFieldSpecified
            End Get
            Set
                Me.pricePerUnitFieldSpecified = value
                Me.RaisePropertyChanged("PricePerUnitSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
        Public Property PricePerUnitACY() As Double
            Get
                Return Me.pricePerUnitACYField
            End Get
            Set
                Me.pricePerUnitACYField = value
                Me.RaisePropertyChanged("PricePerUnitACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Quantity is a Double, so fractional quantities such as 1.5 are kept. Like the other
        ''' doubles, it uses XmlSerializer's culture-invariant number format, so a comma decimal
        ''' separator in the current culture does not affect the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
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
        ''' Leaving this False omits Quantity entirely. A reader then sees no quantity rather than a
        ''' quantity of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
                Me.RaisePropertyChanged("QuantitySpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)> _
        Public Property SplitCode() As String
            Get
                Return Me.splitCodeField
            End Get
            Set
                Me.splitCodeField = value
                Me.RaisePropertyChanged("SplitCode")
            End Set
        End Property

        ''' <summary>
        ''' TotalCost is stored as assigned. It is not computed from CostPerUnit times Quantity, so
        ''' the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
        Public Property TotalCost() As Double
            Get
                Return Me.totalCostField
            End Get
            Set
                Me.totalCostField = value
                Me.RaisePropertyChanged("TotalCost")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalCostSpecified() As Boolean
            Get
                Return Me.totalCostFieldSpecified
            End Get
            Set
                Me.totalCostFieldSpecified = value
                Me.RaisePropertyChanged("TotalCostSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=41)> _
        Public Property TotalCostACY() As Double
            Get
                Return Me.totalCostACYField
            End Get
            Set
                Me.totalCostACYField = value
                Me.RaisePropertyChanged("TotalCostACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' TotalPrice is likewise independent of PricePerUnit, Quantity and the discount fields;
        ''' any consistency between them must come from whoever fills the object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)> _
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
                Me.RaisePropertyChanged("TotalPrice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalPriceSpecified() As Boolean
            Get
                Return Me.totalPriceFieldSpecified
            End Get
            Set
                Me.totalPriceFieldSpecified = value
                Me.RaisePropertyChanged("TotalPriceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property

        ''' <summary>
        ''' The flag is the last Specified flag before the VatRatio pair. All such flags start
        ''' False, so a freshly constructed object sends only its non-Nothing string elements and
        ''' IntegrationKey if set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' UserID and VIN are the last strings in the sequence; with IsNullable, Nothing still
        ''' produces a nil element at positions 44 and 45.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)> _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)> _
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
        ''' VatRatio is the final element, at Order 46. It is stored as assigned, and nothing checks
        ''' it against NetAmount and AmountIncludingVAT: NetAmount 100 with VatRatio 18 still keeps
        ''' whatever AmountIncludingVAT was set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)> _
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
        ''' On input, a message that ends without a VatRatio element leaves VatRatio at 0 and this
        ''' flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' XmlSerializer does not write events, so attached handlers never appear in the XML. In
        ''' Visual Basic, RaiseEvent with no handlers attached does nothing, so setters work on
        ''' objects nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter funnels through here after its field is already assigned. A handler that
        ''' throws therefore propagates the exception out of the setter while the new value stays
        ''' stored. It is Protected so a derived class can raise the same notifications for its own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, in the order they
            ' were attached. Each call builds fresh event arguments carrying only the property
            ' name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
