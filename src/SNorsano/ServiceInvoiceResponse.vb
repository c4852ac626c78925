' Holds one line of a service invoice response as a flat record that XmlSerializer reads and
' writes, with each public property mapped to an element in the namespace named by XmlType on the
' class. Values live in private backing fields. Each property returns its field on get; on set it
' stores the value and then calls RaisePropertyChanged with its own name, so data binding and
' serialization work on the same state. Each Double, Long, Short and Date value is paired with a
' Boolean Specified flag that decides whether its element is written, while strings rely on nil
' handling instead. The element sequence on the wire is fixed by the Order values 0 through 69.
Namespace SNorsano
    
    ''' <summary>
    ''' The XmlType namespace must match the namespace of the elements in the XML being read;
    ''' elements in any other namespace are treated as unknown and skipped, so the properties keep
    ''' their defaults and no error is raised. DebuggerStepThrough makes the debugger step over
    ''' these accessors, so a breakpoint placed inside one is needed to stop there. Serializable
    ''' lets runtime serializers copy the private fields directly, which bypasses the setters and
    ''' raises no change notifications.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class ServiceInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both the properties and any field-level serializer see these backing fields. On a new
        ''' instance, String fields are Nothing, numbers are zero, Date fields hold the Date default
        ''' and every Specified flag is False. Such an instance therefore writes no numeric or date
        ''' elements at all, but it does write each nullable string as a nil element.
        ''' </summary>
        Private adviserNameField As String
        
        Private advisorCodeField As String
        
        ''' <summary>
        ''' A Double cannot tell a real zero apart from an absent value, which is why it travels
        ''' with the Boolean declared after it; the two together form one optional number.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' True means the paired value counts as present. XmlSerializer writes the element only
        ''' when this is True, and sets it to True when it reads the element.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        Private areaField As String
        
        Private branchCodeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date fields hold a System.DateTime and are written in xs:dateTime form; the value's Kind
        ''' affects whether a time zone offset appears in the output.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private customerVendorTypeField As String
        
        Private damageDocumentNoField As String
        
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
        ''' Long maps to xs:long, so line numbers read from the XML may use the full 64-bit range.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private fCCodeField As String
        
        Private headerIdField As String
        
        Private importerCompanyField As String
        
        Private importerOrderNoField As String
        
        Private integrationKeyField As String
        
        Private invoiceMileageField As Double
        
        Private invoiceMileageFieldSpecified As Boolean
        
        ''' <summary>
        ''' The flag-like Is fields are Short rather than Boolean, so the XML carries them as
        ''' xs:short numbers and any value in the Short range is accepted; nothing here limits them
        ''' to two values.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isEInvoiceField As Short
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isGreyMarketField As Short
        
        Private isGreyMarketFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private isTevkifatField As Short
        
        Private isTevkifatFieldSpecified As Boolean
        
        Private isWarrantySplitField As Short
        
        Private isWarrantySplitFieldSpecified As Boolean
        
        Private itemCommentField As String
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private lineTypeField As Short
        
        Private lineTypeFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private modelCodeField As String
        
        Private modelDescriptionField As String
        
        Private modelYearField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private orderDateField As Date
        
        Private orderDateFieldSpecified As Boolean
        
        Private orderNoField As String
        
        Private ownerNameField As String
        
        Private ownerNoField As String
        
        Private partTypeField As String
        
        Private pickupDateField As Date
        
        Private pickupDateFieldSpecified As Boolean
        
        Private plateField As String
        
        Private portionField As Double
        
        Private portionFieldSpecified As Boolean
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private pricePerUnitField As Double
        
        Private pricePerUnitFieldSpecified As Boolean
        
        Private pricePerUnitACYField As Double
        
        Private pricePerUnitACYFieldSpecified As Boolean
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private reasonForVatField As String
        
        Private splitCodeField As String
        
        ''' <summary>
        ''' SplitGroup is an optional Short, while the related SplitCode and SplitGroupText are
        ''' strings, so the group number can be absent while the texts are present, and the reverse.
        ''' </summary>
        Private splitGroupField As Short
        
        Private splitGroupFieldSpecified As Boolean
        
        Private splitGroupTextField As String
        
        Private totalCostField As Double
        
        Private totalCostFieldSpecified As Boolean
        
        Private totalCostACYField As Double
        
        Private totalCostACYFieldSpecified As Boolean
        
        Private totalPriceField As Double
        
        Private totalPriceFieldSpecified As Boolean
        
        Private totalPriceACYField As Double
        
        Private totalPriceACYFieldSpecified As Boolean
        
        Private unitOfMeasureCodeField As String
        
        Private userIDField As String
        
        Private vINField As String
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vehicleMakeCodeField As String
        
        Private vehicleRegistrationDateField As Date
        
        Private vehicleRegistrationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first element. Once any member carries an explicit Order,
        ''' XmlSerializer requires one on every serialized member, so a new property needs the next
        ''' number, 70, or building the serializer fails. IsNullable:=true means this string is
        ''' always emitted: Nothing becomes an element marked xsi:nil="true", and reading such an
        ''' element gives Nothing back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                Return Me.adviserNameField
            End Get
            Set
                Me.adviserNameField = value
                ' The store happens before the notification, so a handler that reads AdviserName
                ' sees the new value. The event fires on every assignment, even when the value is
                ' unchanged, and that includes each assignment XmlSerializer makes while reading.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string and Nothing stay distinct on the wire: "" round-trips as an empty
        ''' element without the nil marker, while Nothing round-trips through xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = value
                ' The literal must match the property name exactly. If the property is renamed
                ' without updating the string, bindings on the new name receive no updates.
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Value-type elements carry no IsNullable because a Double cannot be Nothing;
        ''' AmountIncludingVATSpecified governs whether this element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Assigning the amount does not turn on AmountIncludingVATSpecified, so a caller
                ' building a response must set both or the number is silently left out. For
                ' example, AmountIncludingVAT = 118.0 with the flag still False serializes with no
                ' AmountIncludingVAT element at all.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with
        ''' AmountIncludingVAT through the Specified suffix and uses it on both write and read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' The flag raises its own change event, separate from the value's, so a view can
                ' react when the amount becomes present or absent without its number changing.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The ACY amount has a flag separate from AmountIncludingVAT's, so either can be present
        ''' while the other is omitted; nothing here keeps the two amounts consistent with each
        ''' other or with CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ''' Area, like the other nullable strings, is stored exactly as received, with no trimming,
        ''' case change or length check in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' Unit and total figures arrive in separate elements, and this class computes none of them
        ''' from the others. Changing CostPerUnit or Quantity therefore leaves TotalCost as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        
        ''' <summary>
        ''' CostPerUnitACY is paired with its own Specified flag, so a response may carry the ACY
        ''' unit cost without the plain one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
        ''' When CreationDateSpecified is False the element is skipped on write and the field keeps
        ''' the Date default, so callers should test the flag before trusting CreationDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
        ''' Setting this to True with CreationDate never assigned writes the Date default as a real
        ''' value, since the flag alone decides presence.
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
        ''' Currency is a free string and CurrencyFactor a separate optional Double; neither is
        ''' validated here, and no amount is converted using the factor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
        ''' With CurrencyFactorSpecified False, CurrencyFactor reads as zero, so code that
        ''' multiplies by it must check the flag first or it will turn every amount into zero.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property DamageDocumentNo() As String
            Get
                Return Me.damageDocumentNoField
            End Get
            Set
                Me.damageDocumentNoField = value
                Me.RaisePropertyChanged("DamageDocumentNo")
            End Set
        End Property
        
        ''' <summary>
        ''' DbName is carried as plain text like the other string elements; this class does not
        ''' interpret it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property DepartmentCode() As String
            Get
                Return Me.departmentCodeField
            End Get
            Set
                Me.departmentCodeField = value
                Me.RaisePropertyChanged("DepartmentCode")
            End Set
        End Property
        
        ''' <summary>
        ''' DetailId and HeaderId are plain strings, and this class holds no link to a header
        ''' object, so any grouping of lines by HeaderId is left to the code that consumes them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' DiscountAmount and DiscountRate are independent optional Doubles. Setting one neither
        ''' updates nor checks the other, and each is written only when its own Specified flag is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' Nothing here fixes whether DiscountRate is a fraction or a percentage; the value is
        ''' stored and written exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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
        ''' DocumentLineNo is a Long, so values beyond the Int32 range are carried. A line number of
        ''' zero is written only when DocumentLineNoSpecified is True, which keeps a real zero
        ''' distinct from an absent number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        ''' DocumentNo is nullable, so a line with no document number still produces a nil
        ''' DocumentNo element rather than dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property FCCode() As String
            Get
                Return Me.fCCodeField
            End Get
            Set
                Me.fCCodeField = value
                Me.RaisePropertyChanged("FCCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
        ''' ImporterCompany and ImporterOrderNo are independent strings; one may be nil while the
        ''' other has a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property ImporterCompany() As String
            Get
                Return Me.importerCompanyField
            End Get
            Set
                Me.importerCompanyField = value
                Me.RaisePropertyChanged("ImporterCompany")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property ImporterOrderNo() As String
            Get
                Return Me.importerOrderNoField
            End Get
            Set
                Me.importerOrderNoField = value
                Me.RaisePropertyChanged("ImporterOrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only String element without IsNullable:=true. A Nothing value is therefore
        ''' omitted rather than written as nil, and a missing element on read leaves IntegrationKey
        ''' as Nothing. An empty string is still written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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
        ''' InvoiceMileage is a Double, so fractional readings round-trip; zero is written only when
        ''' InvoiceMileageSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property InvoiceMileage() As Double
            Get
                Return Me.invoiceMileageField
            End Get
            Set
                Me.invoiceMileageField = value
                Me.RaisePropertyChanged("InvoiceMileage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoiceMileageSpecified() As Boolean
            Get
                Return Me.invoiceMileageFieldSpecified
            End Get
            Set
                Me.invoiceMileageFieldSpecified = value
                Me.RaisePropertyChanged("InvoiceMileageSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsCancel is a Short with a Specified flag, which gives three states on the wire: absent,
        ''' present as 0, or present as another number. Code that tests it should check
        ''' IsCancelSpecified first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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
        ''' An IsEInvoice element whose text lies outside the Short range, such as 40000, makes
        ''' deserialization fail rather than clamping the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        ''' IsGreyMarket follows the same Short-plus-flag pattern as IsCancel; no value is treated
        ''' specially here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property IsGreyMarket() As Short
            Get
                Return Me.isGreyMarketField
            End Get
            Set
                Me.isGreyMarketField = value
                Me.RaisePropertyChanged("IsGreyMarket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' IsReverseRecord is stored as given; the class does not negate or otherwise adjust any
        ''' amount when it is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        ''' IsTevkifat follows the same Short-plus-flag pattern as the other Is members and is used
        ''' nowhere else in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property IsTevkifat() As Short
            Get
                Return Me.isTevkifatField
            End Get
            Set
                Me.isTevkifatField = value
                Me.RaisePropertyChanged("IsTevkifat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsTevkifatSpecified() As Boolean
            Get
                Return Me.isTevkifatFieldSpecified
            End Get
            Set
                Me.isTevkifatFieldSpecified = value
                Me.RaisePropertyChanged("IsTevkifatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsWarrantySplit is independent of SplitCode, SplitGroup and SplitGroupText; setting it
        ''' does not require or change them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property IsWarrantySplit() As Short
            Get
                Return Me.isWarrantySplitField
            End Get
            Set
                Me.isWarrantySplitField = value
                Me.RaisePropertyChanged("IsWarrantySplit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsWarrantySplitSpecified() As Boolean
            Get
                Return Me.isWarrantySplitFieldSpecified
            End Get
            Set
                Me.isWarrantySplitFieldSpecified = value
                Me.RaisePropertyChanged("IsWarrantySplitSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ItemComment, ItemDescription and ItemNo are written as three separate nullable elements
        ''' in this order, because Order 34 to 36 fixes their sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property ItemComment() As String
            Get
                Return Me.itemCommentField
            End Get
            Set
                Me.itemCommentField = value
                Me.RaisePropertyChanged("ItemComment")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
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
        ''' No enumeration restricts LineType, so any Short read from the XML is stored unchanged,
        ''' and callers must handle values they do not expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        
        ''' <summary>
        ''' MakeCode and VehicleMakeCode are separate elements at Order 38 and 68; this class never
        ''' copies one into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property ModelDescription() As String
            Get
                Return Me.modelDescriptionField
            End Get
            Set
                Me.modelDescriptionField = value
                Me.RaisePropertyChanged("ModelDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' ModelYear is a string, so it is carried exactly as sent, including leading zeros or
        ''' non-numeric text, and is never parsed as a number here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property ModelYear() As String
            Get
                Return Me.modelYearField
            End Get
            Set
                Me.modelYearField = value
                Me.RaisePropertyChanged("ModelYear")
            End Set
        End Property
        
        ''' <summary>
        ''' NetAmount and AmountIncludingVAT are stored independently, so their difference is not
        ''' guaranteed to match VatRatio unless the sender made it so.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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
        ''' OrderDate, PickupDate and PostingDate each have their own flag, and no order between
        ''' them is checked, so a pickup date earlier than the order date is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
                Me.RaisePropertyChanged("OrderDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OrderDateSpecified() As Boolean
            Get
                Return Me.orderDateFieldSpecified
            End Get
            Set
                Me.orderDateFieldSpecified = value
                Me.RaisePropertyChanged("OrderDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
        ''' OwnerName and OwnerNo are separate nullable strings with no link enforced between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property OwnerName() As String
            Get
                Return Me.ownerNameField
            End Get
            Set
                Me.ownerNameField = value
                Me.RaisePropertyChanged("OwnerName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property OwnerNo() As String
            Get
                Return Me.ownerNoField
            End Get
            Set
                Me.ownerNoField = value
                Me.RaisePropertyChanged("OwnerNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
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
        ''' A PickupDate element that is missing on read leaves PickupDateSpecified False and the
        ''' field at the Date default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property PickupDate() As Date
            Get
                Return Me.pickupDateField
            End Get
            Set
                Me.pickupDateField = value
                Me.RaisePropertyChanged("PickupDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PickupDateSpecified() As Boolean
            Get
                Return Me.pickupDateFieldSpecified
            End Get
            Set
                Me.pickupDateFieldSpecified = value
                Me.RaisePropertyChanged("PickupDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plate is written as text exactly as stored, with no normalisation of spacing or case.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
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
        ''' Portion is an optional Double that this class does not constrain to any range; for
        ''' example, 1.5 or -0.2 is stored and written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property Portion() As Double
            Get
                Return Me.portionField
            End Get
            Set
                Me.portionField = value
                Me.RaisePropertyChanged("Portion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PortionSpecified() As Boolean
            Get
                Return Me.portionFieldSpecified
            End Get
            Set
                Me.portionFieldSpecified = value
                Me.RaisePropertyChanged("PortionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' PostingDate is written in xs:dateTime form like the other dates, so its time part and
        ''' Kind travel with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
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
        ''' PricePerUnit and PricePerUnitACY are independent optional Doubles, each with its own
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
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
        ''' Quantity is a Double, so fractional quantities round-trip. A Quantity of zero is written
        ''' only when QuantitySpecified is True, which keeps a real zero distinct from a missing
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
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
        ''' ReasonForVat is nullable text unrelated in code to VatRatio; either can be present
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
        Public Property ReasonForVat() As String
            Get
                Return Me.reasonForVatField
            End Get
            Set
                Me.reasonForVatField = value
                Me.RaisePropertyChanged("ReasonForVat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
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
        ''' SplitGroup, at Order 58, sits between the two split strings, so the serializer expects
        ''' SplitCode, SplitGroup, SplitGroupText in that order when it writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
        Public Property SplitGroup() As Short
            Get
                Return Me.splitGroupField
            End Get
            Set
                Me.splitGroupField = value
                Me.RaisePropertyChanged("SplitGroup")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SplitGroupSpecified() As Boolean
            Get
                Return Me.splitGroupFieldSpecified
            End Get
            Set
                Me.splitGroupFieldSpecified = value
                Me.RaisePropertyChanged("SplitGroupSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property SplitGroupText() As String
            Get
                Return Me.splitGroupTextField
            End Get
            Set
                Me.splitGroupTextField = value
                Me.RaisePropertyChanged("SplitGroupText")
            End Set
        End Property
        
        ''' <summary>
        ''' Code that expects TotalCost to equal CostPerUnit times Quantity, for example 10 times 3
        ''' giving 30, must check this itself; the setter stores 30 or any other value unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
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
        
        ''' <summary>
        ''' TotalCostACY has its own flag, so it may be present while TotalCost is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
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
        ''' TotalPrice is stored independently of PricePerUnit, Quantity and DiscountAmount; no
        ''' discount is applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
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
        
        ''' <summary>
        ''' TotalPriceACY is the last ACY figure and follows the same independent value-plus-flag
        ''' pattern as the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63)>  _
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
        ''' UnitOfMeasureCode is free text; nothing links it to how Quantity is interpreted here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
        Public Property UnitOfMeasureCode() As String
            Get
                Return Me.unitOfMeasureCodeField
            End Get
            Set
                Me.unitOfMeasureCodeField = value
                Me.RaisePropertyChanged("UnitOfMeasureCode")
            End Set
        End Property
        
        ''' <summary>
        ''' UserID is carried as a nullable string with no format check in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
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
        ''' VIN is written exactly as stored; its length and characters are not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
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
        ''' VatRatio is a plain Double, so whether 18 or 0.18 is sent is up to the sender; nothing
        ''' here scales or checks the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=67)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
        Public Property VehicleMakeCode() As String
            Get
                Return Me.vehicleMakeCodeField
            End Get
            Set
                Me.vehicleMakeCodeField = value
                Me.RaisePropertyChanged("VehicleMakeCode")
            End Set
        End Property
        
        ''' <summary>
        ''' VehicleRegistrationDate holds the highest Order, 69, so a property added after it must
        ''' take Order 70 to keep the element sequence valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=69)>  _
        Public Property VehicleRegistrationDate() As Date
            Get
                Return Me.vehicleRegistrationDateField
            End Get
            Set
                Me.vehicleRegistrationDateField = value
                Me.RaisePropertyChanged("VehicleRegistrationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this flag False while the date holds a value drops the date from the output
        ''' without any warning.
        ''' </summary>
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
        ''' Handlers attached here stay referenced by this object for as long as it lives. The event
        ''' is raised on whatever thread runs a setter, including a thread doing XML
        ''' deserialization, so UI handlers may need to marshal back to their own thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class funnels through this one method. Derived classes can call it
        ''' for names of their own, and the name is passed through unchecked, so a misspelt name
        ''' updates no binding.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built per change, with Me as sender, so a handler
            ' shared by several instances can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
