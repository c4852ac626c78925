' Defines an XML-serializable record of invoice, amount, vehicle and package data. It holds one
' private backing field per element, and a public property exposes each field. XmlSerializer reads
' and writes the elements in a fixed sequence set by explicit Order values 0 through 47. Each
' value-type element (Double, Date, Short, Integer, Boolean) has a companion Boolean ...Specified
' property, and that flag alone decides whether the element is written or was present on read.
' Every setter stores its value and then calls RaisePropertyChanged, so bound listeners see each
' assignment, including changes to the ...Specified flags.
Namespace SNorsano

    ''' <summary>
    ''' Serializable allows binary or remoting serialization of the fields, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType puts the type and its elements in the
    ''' given XML namespace, so incoming documents must use that same namespace for their elements
    ''' to be matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class BOSPResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each value-type backing field is paired with a ...FieldSpecified Boolean just below it.
        ''' The value field starts at its type's default (0, False or the default Date), and that
        ''' default alone cannot show whether the element was absent or really carried that value.
        ''' </summary>
        Private amountIncludingVatField As Double

        ''' <summary>
        ''' Starts False, so a new instance writes no AmountIncludingVat element even after the
        ''' amount is set, until this flag is set True as well.
        ''' </summary>
        Private amountIncludingVatFieldSpecified As Boolean

        Private amountIncludingVatACYField As Double

        Private amountIncludingVatACYFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified companion, because a Nothing reference already marks a
        ''' missing value; the serializer decides per element what to do with Nothing, through the
        ''' IsNullable setting on the property.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private currencyField As String

        ''' <summary>
        ''' Held as a plain Double with no rounding or range check; whatever the caller assigns is
        ''' what gets serialized.
        ''' </summary>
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

        ''' <summary>
        ''' A Date can't be Nothing, so an unset end date is the Date default value, and only
        ''' endDateFieldSpecified tells it apart from a real date.
        ''' </summary>
        Private endDateField As Date

        Private endDateFieldSpecified As Boolean

        ''' <summary>
        ''' entryNoField is Integer, so zero is a legal value; entryNoFieldSpecified is what
        ''' separates "zero was sent" from "not sent".
        ''' </summary>
        Private entryNoField As Integer

        Private entryNoFieldSpecified As Boolean

        Private fiDocumentNoField As String

        Private giftChargedDepartmentField As String

        Private giftChargedDepartmentGroupField As String

        Private headerIdField As String

        ''' <summary>
        ''' integrationKeyField is a string like the others, but its property carries no IsNullable,
        ''' which changes how Nothing is written (see IntegrationKey).
        ''' </summary>
        Private integrationKeyField As String

        Private invoiceDateField As Date

        Private invoiceDateFieldSpecified As Boolean

        ''' <summary>
        ''' Numeric Short rather than Boolean; nothing here limits it to 0 or 1, and any Short value
        ''' round-trips unchanged.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isEInvoiceField As Short

        Private isEInvoiceFieldSpecified As Boolean

        ''' <summary>
        ''' Integer-typed, unlike the Short-typed isCancelField and isEInvoiceField, so the XML
        ''' element type differs between these flag-like fields.
        ''' </summary>
        Private isFIDistributorField As Integer

        Private isFIDistributorFieldSpecified As Boolean

        Private isGiftPackageField As Integer

        Private isGiftPackageFieldSpecified As Boolean

        Private isMainRecordField As Short

        Private isMainRecordFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        ''' <summary>
        ''' The only Boolean among the Is... value fields; the others are Short or Integer.
        ''' </summary>
        Private isUpgradeField As Boolean

        Private isUpgradeFieldSpecified As Boolean

        Private itemDescriptionField As String

        Private itemNoField As String

        Private makeCodeField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderNoField As String

        ''' <summary>
        ''' Kept as strings, so no numeric parsing or validation happens here; callers that need
        ''' numbers must convert them and handle Nothing or non-numeric text.
        ''' </summary>
        Private packageExpiresInMonthField As String

        Private packageKMField As String

        ''' <summary>
        ''' Like the other Date fields, parentInvoiceDateField needs parentInvoiceDateFieldSpecified
        ''' set to True to be written.
        ''' </summary>
        Private parentInvoiceDateField As Date

        Private parentInvoiceDateFieldSpecified As Boolean

        Private parentRecordIdField As String

        Private plateField As String

        Private recordIdField As String

        Private startDateField As Date

        Private startDateFieldSpecified As Boolean

        ''' <summary>
        ''' totalPriceField, the net, VAT and discount fields and their ACY variants are all
        ''' independent; the class never derives one from another or checks that they agree.
        ''' </summary>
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
        ''' Last backing field; it serializes as element Order 47, the final element of the
        ''' sequence.
        ''' </summary>
        Private vehicleRegistrationDateField As Date

        Private vehicleRegistrationDateFieldSpecified As Boolean

        ''' <summary>
        ''' The Order values give a strict element sequence for writing, and with explicit ordering
        ''' the reader also matches elements in this sequence. Inserting a new property means
        ''' choosing an Order that keeps the numbering consistent with the schema the peer uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVat() As Double
            Get
                Return Me.amountIncludingVatField
            End Get
            Set
                ' No equality check comes before the assignment, so assigning the same value again
                ' still raises PropertyChanged.
                Me.amountIncludingVatField = value
                ' The event carries the name as a literal string, which must match the property
                ' name exactly; renaming the property without changing this string leaves
                ' listeners watching the old name.
                Me.RaisePropertyChanged("AmountIncludingVat")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the naming
        ''' convention &lt;Property&gt;Specified: when writing, AmountIncludingVat is emitted only
        ''' if this is True, and when reading, the serializer sets it True if the element was
        ''' present. Renaming either member breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVatSpecified() As Boolean
            Get
                Return Me.amountIncludingVatFieldSpecified
            End Get
            Set
                ' Setting the flag never touches the amount itself. Clearing it suppresses the
                ' element on the next serialization while the stored number stays as it was.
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
        ''' IsNullable:=true makes a Nothing string write an empty element marked xsi:nil="true"
        ''' instead of leaving the element out. Reading a nil element gives Nothing back, so a round
        ''' trip keeps the difference between Nothing and an empty string.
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
        ''' Worked case: with CurrencyFactor = 1.5 and CurrencyFactorSpecified = False, the output
        ''' has no CurrencyFactor element at all, and a reader on the other side sees the element as
        ''' absent rather than 1.5.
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

        ''' <summary>
        ''' After deserialization this flag is True only when the incoming XML contained a
        ''' CurrencyFactor element; check it before trusting a CurrencyFactor of 0.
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
        ''' To send a discount, set DiscountAmount and DiscountAmountSpecified. For example,
        ''' DiscountAmount = 5 alone produces no element, while adding DiscountAmountSpecified =
        ''' True writes the 5 at position 8 in the sequence.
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
        ''' DiscountRate is stored as given; no conversion between a rate and DiscountAmount happens
        ''' anywhere in this class.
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

        ''' <summary>
        ''' If EndDateSpecified is False the element is skipped on write. On read, a missing element
        ''' leaves EndDate at the Date default, so code using the date should test EndDateSpecified
        ''' first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("EndDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
                Me.RaisePropertyChanged("EndDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' EntryNo follows the same rule: an element that was sent as 0 and one that was missing
        ''' both read back as 0, and only EntryNoSpecified tells them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property EntryNo() As Integer
            Get
                Return Me.entryNoField
            End Get
            Set
                Me.entryNoField = value
                Me.RaisePropertyChanged("EntryNo")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property FiDocumentNo() As String
            Get
                Return Me.fiDocumentNoField
            End Get
            Set
                Me.fiDocumentNoField = value
                Me.RaisePropertyChanged("FiDocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property GiftChargedDepartment() As String
            Get
                Return Me.giftChargedDepartmentField
            End Get
            Set
                Me.giftChargedDepartmentField = value
                Me.RaisePropertyChanged("GiftChargedDepartment")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property GiftChargedDepartmentGroup() As String
            Get
                Return Me.giftChargedDepartmentGroupField
            End Get
            Set
                Me.giftChargedDepartmentGroupField = value
                Me.RaisePropertyChanged("GiftChargedDepartmentGroup")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        ''' IntegrationKey lacks IsNullable, so here Nothing leaves the element out entirely instead
        ''' of writing it as nil, while an empty string still writes an empty element. This is the
        ''' one string property that behaves this way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' InvoiceDate is written with its time part as well, in the serializer's standard
        ''' date-time format; nothing here trims it to a date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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
        ''' IsCancel is a Short on the wire, so the peer sends and receives a number, not
        ''' true/false; no value is rejected or normalized.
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        ''' IsFIDistributor is an Integer element while IsCancel, IsEInvoice, IsMainRecord and
        ''' IsReverseRecord are Short; changing a width changes the XML type the peer must accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property IsFIDistributor() As Integer
            Get
                Return Me.isFIDistributorField
            End Get
            Set
                Me.isFIDistributorField = value
                Me.RaisePropertyChanged("IsFIDistributor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsFIDistributorSpecified() As Boolean
            Get
                Return Me.isFIDistributorFieldSpecified
            End Get
            Set
                Me.isFIDistributorFieldSpecified = value
                Me.RaisePropertyChanged("IsFIDistributorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property IsGiftPackage() As Integer
            Get
                Return Me.isGiftPackageField
            End Get
            Set
                Me.isGiftPackageField = value
                Me.RaisePropertyChanged("IsGiftPackage")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsGiftPackageSpecified() As Boolean
            Get
                Return Me.isGiftPackageFieldSpecified
            End Get
            Set
                Me.isGiftPackageFieldSpecified = value
                Me.RaisePropertyChanged("IsGiftPackageSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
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
        ''' IsUpgrade serializes as an XML boolean ("true"/"false"), unlike the numeric Is...
        ''' elements. IsUpgradeSpecified must still be True for it to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property IsUpgrade() As Boolean
            Get
                Return Me.isUpgradeField
            End Get
            Set
                Me.isUpgradeField = value
                Me.RaisePropertyChanged("IsUpgrade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsUpgradeSpecified() As Boolean
            Get
                Return Me.isUpgradeFieldSpecified
            End Get
            Set
                Me.isUpgradeFieldSpecified = value
                Me.RaisePropertyChanged("IsUpgradeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
        ''' MakeCode, like the other IsNullable strings, is written as nil when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
        ''' PackageExpiresInMonth and PackageKM travel as text; a number assigned elsewhere must be
        ''' converted to a string first, and the serializer does not check the format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property PackageExpiresInMonth() As String
            Get
                Return Me.packageExpiresInMonthField
            End Get
            Set
                Me.packageExpiresInMonthField = value
                Me.RaisePropertyChanged("PackageExpiresInMonth")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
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
        ''' ParentInvoiceDate has its own Specified flag separate from ParentRecordId. Either can be
        ''' present without the other, and this class does not link them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property ParentRecordId() As String
            Get
                Return Me.parentRecordIdField
            End Get
            Set
                Me.parentRecordIdField = value
                Me.RaisePropertyChanged("ParentRecordId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property Plate() As String
            Get
                Return Me.plateField
            End Get
            Set
                Me.plateField = value
                Me.RaisePropertyChanged("Plate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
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
        ''' StartDate and EndDate are stored independently; nothing checks that one comes before the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("StartDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
                Me.RaisePropertyChanged("StartDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' TotalPrice is not computed from the net, VAT or discount values. Whatever is assigned is
        ''' sent, as long as TotalPriceSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        ''' UserID is an IsNullable string, so Nothing is sent as a nil element, unlike
        ''' IntegrationKey.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
        ''' VATAmount is stored as set, with no link to VatRatio or NetAmount. For example,
        ''' NetAmount = 100, VatRatio = 18 and VATAmount = 0 all serialize exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
        ''' VatRatio's scale (fraction or percentage) is not fixed by this class; it is sent as
        ''' whatever Double the caller assigns.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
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
        ''' Final element of the sequence at Order 47; a property added after it needs Order 48 or a
        ''' renumbering that matches the peer's schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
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
        ''' Like every Specified flag, this one is ignored as an element but controls whether
        ''' VehicleRegistrationDate appears. Instances built by the serializer get it set True only
        ''' when the element was read.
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
        ''' Handlers receive this instance as sender and the property name in the event arguments.
        ''' Instances created by XmlSerializer have no handlers during deserialization, so the
        ''' setter calls made while reading raise no visible notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter funnels through this method. It is Protected, so a derived class can raise
        ''' notifications for its own properties with the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. When handlers are attached they
            ' run synchronously inside the setter, after the field has been assigned, so an
            ' exception from a handler propagates out of the setter while the new value stays
            ' stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
