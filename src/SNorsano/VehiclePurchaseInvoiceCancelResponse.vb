Namespace SNorsano

    ''' <summary>
    ''' Reply line for a cancelled vehicle purchase invoice, shaped for XmlSerializer rather than
    ''' for DataContractSerializer, even though it uses a data-contract namespace. The attribute
    ''' marks it as emitted by the System.Xml code generator, so hand edits are replaced when the
    ''' service reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class VehiclePurchaseInvoiceCancelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each Double, Long, Integer, Short and Date field below is paired with a FieldSpecified
        ''' flag. Strings have no flag because a null string already marks a missing value.
        ''' </summary>
        Private adviserNameField As String

        ''' <summary>
        ''' Only public properties reach the XML. XmlSerializer never reads private fields such as
        ''' this one, so renaming a backing field changes nothing on the wire, while renaming its
        ''' property renames the element.
        ''' </summary>
        Private advisorCodeField As String

        ''' <summary>
        ''' No code in the class ties this value to its Specified flag. Setting the amount back to 0
        ''' leaves the flag as it was, so if the flag is still True an explicit 0 element is sent
        ''' rather than nothing.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' Every Specified flag starts as False. A freshly constructed instance therefore
        ''' serializes none of its number, date or short elements until the matching flags are set.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        Private amountIncludingVATACYField As Double

        Private amountIncludingVATACYFieldSpecified As Boolean

        Private areaField As String

        Private branchCodeField As String

        ''' <summary>
        ''' CostPerUnit, Quantity and TotalCost are kept in separate fields, and nothing here
        ''' computes one from the others. A caller that changes one must update the rest itself if
        ''' the three are to agree.
        ''' </summary>
        Private costPerUnitField As Double

        Private costPerUnitFieldSpecified As Boolean

        Private costPerUnitACYField As Double

        Private costPerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' Besides its value, a Date carries a Kind, and XmlSerializer formats it by that Kind when
        ''' writing. Utc gets a trailing Z, Local gets the machine's offset such as +02:00, and
        ''' Unspecified gets no zone at all, so the same clock time can produce three different
        ''' strings.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        ''' <summary>
        ''' The class never converts between the plain amounts and their ACY counterparts. Each is
        ''' stored as received, so CurrencyFactor is carried along as data and has no effect on any
        ''' other property here.
        ''' </summary>
        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        Private customEntryDateField As Date

        Private customEntryDateFieldSpecified As Boolean

        ''' <summary>
        ''' Customs numbers are strings, so a value such as 00123 keeps its leading zeros through
        ''' both the setter and serialization. A numeric type would drop them.
        ''' </summary>
        Private customEntryNoField As String

        Private customReceiptDateField As Date

        Private customReceiptDateFieldSpecified As Boolean

        Private customReceiptNoField As String

        Private customReceiptOfficeField As String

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

        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private headerIdField As String

        Private integrationKeyField As String

        ''' <summary>
        ''' Because this is a Short and not a Boolean, any value in range is accepted. A 2 or a -1
        ''' is stored and written as it is, and nothing here narrows the field to 0 and 1.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        ''' <summary>
        ''' This value is independent of isCancelField. The class never checks the two values
        ''' against each other, so every combination, including both non-zero, can arrive and be
        ''' sent back unchanged.
        ''' </summary>
        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private itemDescriptionField As String

        Private itemNoField As String

        Private makeCodeField As String

        Private modelCodeField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderLineNoField As Integer

        Private orderLineNoFieldSpecified As Boolean

        Private orderNoField As String

        Private partTypeField As String

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private pricePerUnitField As Double

        Private pricePerUnitFieldSpecified As Boolean

        Private pricePerUnitACYField As Double

        Private pricePerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' This is a Double, so a fractional quantity such as 0.5 passes through unchanged. No
        ''' check rejects 0 or a negative quantity either.
        ''' </summary>
        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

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

        ''' <summary>
        ''' The ratio is stored as sent. Nothing here fixes its scale or ties it to NetAmount and
        ''' AmountIncludingVAT, so those three can disagree without any error being raised.
        ''' </summary>
        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vendorInvoiceNoField As String

        ''' <summary>
        ''' Field declaration order has no effect on the XML. Only the Order values on the
        ''' properties decide the sequence of elements, so these fields may be rearranged freely but
        ''' the Order numbers may not.
        ''' </summary>
        Private vendorOrderNoField As String

        ''' <summary>
        ''' The Order values run 0 through 50 in ordinal alphabetical order of the element names,
        ''' which is why VIN (47) comes before VatRatio (48). Once any element has an Order,
        ''' XmlSerializer requires one on every element, so a new element must take a number that
        ''' keeps the sequence the service expects. IsNullable:=True makes a null string go out as
        ''' an empty element marked xsi:nil instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                ' Returns the stored reference as it is. The result is Nothing until a value is
                ' set, and also Nothing after deserialization when the element was missing or
                ' marked xsi:nil.
                Return Me.adviserNameField
            End Get
            Set
                ' Strings are stored as given, including null and empty. Null goes out as xsi:nil,
                ' while an empty string goes out as an empty element without nil.
                Me.adviserNameField = value
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property

        ''' <summary>
        ''' No ElementName is given, so the element is named exactly AdvisorCode, spelled
        ''' differently from AdviserName above. XML names are matched on exact spelling and case, so
        ''' changing either spelling changes the wire name that the other side must match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = value
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property

        ''' <summary>
        ''' Double elements carry no IsNullable, so whether AmountIncludingVAT appears in the XML
        ''' depends only on AmountIncludingVATSpecified. For example, with the value 1250.5 and the
        ''' flag False, no AmountIncludingVAT element is written at all. On read, a missing element
        ''' leaves the value at 0 and the flag False, so a 0 alone cannot tell "absent" from "zero".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                ' The getter ignores AmountIncludingVATSpecified and returns whatever is stored.
                ' Code that reads the amount directly must consult the flag itself.
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Setters do no range or sign checks. Negative, NaN or infinite doubles are
                ' stored, raised and serialized exactly as received.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer pairs a member with the
        ''' member named after it plus "Specified" by convention. It writes AmountIncludingVAT only
        ''' while this flag is True, and sets the flag True when that element is read. Renaming
        ''' either member silently breaks the pairing, and the value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' Setting the flag True while the value is still 0 makes the next serialization
                ' write an explicit 0 element. Setting it False drops the element without clearing
                ' the stored value, which the getter still returns.
                Me.amountIncludingVATFieldSpecified = value
                ' Flag changes are raised under their own name, with the Specified suffix. A
                ' binding on AmountIncludingVAT is therefore not refreshed when only this flag
                ' changes.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The ACY value has its own Specified flag, separate from AmountIncludingVAT. Setting one
        ''' pair never sets the other, so each must be flagged on its own to be written.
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

        ''' <summary>
        ''' This flag governs AmountIncludingVATACY alone. XmlSerializer matches the full member
        ''' name plus Specified, so the shorter AmountIncludingVATSpecified never affects this
        ''' element despite the shared prefix.
        ''' </summary>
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
        ''' Area sits at Order 4, between AmountIncludingVATACY (3) and BranchCode (5), because at
        ''' the second character 'm' sorts before 'r'.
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
        ''' When CostPerUnitSpecified is False, the element is simply skipped and the rest keep
        ''' their order. For example, BranchCode (5) is then followed directly by CostPerUnitACY
        ''' (7), or by CreationDate (8) if that flag is False too.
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
        ''' When CreationDateSpecified is False, the value is Date.MinValue (0001-01-01 00:00:00)
        ''' rather than a received date. Check the flag before displaying, sorting or comparing it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CreationDate() As Date
            Get
                ' Returns the stored value even when CreationDateSpecified is False. Date.MinValue
                ' is earlier than any real date, so a test such as CreationDate < cutoff comes out
                ' True for every missing date.
                Return Me.creationDateField
            End Get
            Set
                ' The Kind is stored as given. Two values for the same instant, one Local and one
                ' Utc, therefore serialize to different strings, so callers that compare output
                ' should settle on one Kind before assigning.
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
        ''' A free string with no check against any list of codes. Its relation to CurrencyFactor is
        ''' not enforced anywhere in this class.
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

        ''' <summary>
        ''' A CurrencyFactor of 0 with CurrencyFactorSpecified False means the element was missing,
        ''' not a factor of zero. Check the flag before using the number in any arithmetic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property CurrencyFactor() As Double
            Get
                ' Double division by 0 does not throw in .NET. Dividing by this value when the
                ' element was absent yields infinity rather than an exception: 100 / 0 gives
                ' +Infinity, and 0 / 0 gives NaN.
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
        ''' Same rule as CreationDate: an absent customs entry or receipt date reads as
        ''' Date.MinValue with its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property CustomEntryDate() As Date
            Get
                Return Me.customEntryDateField
            End Get
            Set
                Me.customEntryDateField = value
                Me.RaisePropertyChanged("CustomEntryDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomEntryDateSpecified() As Boolean
            Get
                Return Me.customEntryDateFieldSpecified
            End Get
            Set
                Me.customEntryDateFieldSpecified = value
                Me.RaisePropertyChanged("CustomEntryDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property CustomEntryNo() As String
            Get
                Return Me.customEntryNoField
            End Get
            Set
                Me.customEntryNoField = value
                Me.RaisePropertyChanged("CustomEntryNo")
            End Set
        End Property

        ''' <summary>
        ''' CustomReceiptDate (13) follows CustomEntryNo (12) and precedes CustomReceiptNo (14).
        ''' After the shared CustomReceipt prefix, 'D' sorts before 'N'.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property CustomReceiptDate() As Date
            Get
                Return Me.customReceiptDateField
            End Get
            Set
                Me.customReceiptDateField = value
                Me.RaisePropertyChanged("CustomReceiptDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomReceiptDateSpecified() As Boolean
            Get
                Return Me.customReceiptDateFieldSpecified
            End Get
            Set
                Me.customReceiptDateFieldSpecified = value
                Me.RaisePropertyChanged("CustomReceiptDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property CustomReceiptNo() As String
            Get
                Return Me.customReceiptNoField
            End Get
            Set
                Me.customReceiptNoField = value
                Me.RaisePropertyChanged("CustomReceiptNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property CustomReceiptOffice() As String
            Get
                Return Me.customReceiptOfficeField
            End Get
            Set
                Me.customReceiptOfficeField = value
                Me.RaisePropertyChanged("CustomReceiptOffice")
            End Set
        End Property

        ''' <summary>
        ''' Order 16 follows CustomReceiptOffice (15) because the comparison is ordinal: at the
        ''' seventh character, 'R' (0x52) sorts before 'e' (0x65). A case-insensitive sort would put
        ''' CustomerVendorNo first, so anyone renumbering by hand must keep case in mind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        ''' DiscountRate and DiscountAmount are kept apart. The class does not derive one from the
        ''' other or from NetAmount, so a rate of 10 with an amount of 0 is accepted and written as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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
        ''' DocumentLineNo maps to xs:long and OrderLineNo to xs:int. An incoming order line number
        ''' above 2,147,483,647 makes deserialization throw instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                ' Any Long is accepted, including 0 and negative values. With the flag True, a
                ' negative line number is written exactly as it is.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        ''' <summary>
        ''' HeaderId and DetailId are plain nullable strings with no format check. The class does
        ''' not relate a detail to a header, so any pair of values is accepted and sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' Unlike the other string elements, IntegrationKey has no IsNullable. A null value here
        ''' leaves the element out of the XML entirely instead of writing it with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' Only Nothing drops this element. An empty string is still written, as an empty
                ' IntegrationKey element, so clearing the key with "" is not the same as clearing
                ' it with Nothing.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property

        ''' <summary>
        ''' IsCancel and IsReverseRecord are 16-bit integers, not Booleans. A value outside
        ''' -32768..32767 fails deserialization. A 0 with the flag False means the element was
        ''' absent, not that it held 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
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
        ''' IsCancel (27) and IsReverseRecord (28) follow the same ordinal rule, with 'C' sorting
        ''' before 'R'. Both come after IntegrationKey (26) because at the second character 'n'
        ''' sorts before 's'.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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
        ''' On read, an element marked xsi:nil sets this property to Nothing, and an empty
        ''' ItemDescription element sets it to an empty string. A missing element leaves the field
        ''' at its Nothing default, so only the empty-element case yields "".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
        ''' Doubles are written through XmlConvert, which ignores the current culture. 1250.5 is
        ''' written as 1250.5 on every machine, never 1250,5, and NaN and the infinities appear as
        ''' NaN, INF and -INF.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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
        ''' Taking a value from DocumentLineNo needs a Long-to-Integer conversion. That conversion
        ''' throws OverflowException for anything above 2,147,483,647, because Visual Basic checks
        ''' integer overflow by default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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

        ''' <summary>
        ''' OrderNo (36) is a string, while OrderLineNo (35) is an Integer. An order number such as
        ''' A-17 is therefore allowed, but its line must be numeric.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
        ''' On read, a value ending in Z comes back with Kind Utc, and one with an offset is
        ''' converted to local time with Kind Local. One without any zone comes back as Unspecified.
        ''' For example, a time with +00:00 read on a machine at +02:00 shows two hours later.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' Written as xs:double. A very small value such as 1E-07 may appear in exponent form in
        ''' the XML, and XmlConvert reads it back to the same Double.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        ''' Each ACY element takes the Order right after its base name, because in this set a name
        ''' with the suffix sorts immediately after the bare name: TotalCost 42, TotalCostACY 43,
        ''' then TotalPrice 44.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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
        ''' TotalPrice is not checked against PricePerUnit times Quantity. PricePerUnit 100,
        ''' Quantity 2 and TotalPrice 150 are stored and written exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                ' The value is neither trimmed nor upper-cased, so " abc " keeps its spaces both
                ' in the field and in the XML. No length check is made either.
                Me.vINField = value
                Me.RaisePropertyChanged("VIN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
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
        ''' VatRatio is written only while this flag is True. A ratio of 0 that must be sent needs
        ''' the flag set True explicitly, since the default False drops the element.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property VendorInvoiceNo() As String
            Get
                Return Me.vendorInvoiceNoField
            End Get
            Set
                Me.vendorInvoiceNoField = value
                Me.RaisePropertyChanged("VendorInvoiceNo")
            End Set
        End Property

        ''' <summary>
        ''' VendorOrderNo holds the last Order, 50. A new element whose name sorts after it could
        ''' take 51. The numbers here leave no gaps, so one that sorts earlier forces every later
        ''' Order value to shift up by one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = value
                ' As in every setter, handlers run synchronously after the assignment. If one
                ' throws, the exception leaves the setter with the new value already stored.
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property

        ''' <summary>
        ''' The class is Serializable and this event's backing delegate is not marked NonSerialized.
        ''' Binary serialization of an instance therefore also tries to serialize every attached
        ''' handler, and it throws if a handler's target is not serializable. XmlSerializer ignores
        ''' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised after the field is assigned, so a handler that reads the property sees the new
        ''' value. It fires on every set, even when the value is unchanged, and also during
        ''' XmlSerializer deserialization because that goes through these setters. Setting a value
        ''' and then its Specified flag raises two separate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' here. The name passed in must match the property name exactly. Binding compares
            ' these strings, so a rename that misses the literal leaves bound controls stale.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
