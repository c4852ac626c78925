' Holds a flat record of text, number and date values that XmlSerializer maps to and from XML
' elements. The record also notifies listeners whenever any of its properties is assigned. Each
' public property wraps one private field. Each setter stores the value and then passes its own
' name to RaisePropertyChanged, which raises PropertyChanged. Every Double, Date, Long, Integer
' and Short member has a companion Boolean Specified property. The serializer checks that flag to
' decide whether to write the element, and sets it when it reads one. No member validates,
' converts or derives one value from another, so whatever arrives is kept exactly as it came.
Namespace SNorsano

    ''' <summary>
    ''' XmlType puts this type in the fixed XML namespace given below, so incoming XML must use that
    ''' namespace for the serializer to match it. Serializable allows runtime serialization of the
    ''' fields. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class VehicleSalesInvoiceCancelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing fields hold the raw values, and only the properties below raise change
        ''' notification. Assigning one of these fields directly from inside the class would change
        ''' the value silently, with no PropertyChanged for listeners.
        ''' </summary>
        Private adviserNameField As String

        Private advisorCodeField As String

        ''' <summary>
        ''' A numeric field cannot show that its element was absent, because a missing element
        ''' leaves it at its default, which is 0 here. That is why it is paired with the Boolean
        ''' that follows.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' This stays False until a caller sets it or the serializer reads a matching element.
        ''' While it is False, the element is left out on write, whatever amountIncludingVATField
        ''' holds.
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
        ''' A Date whose element never arrived stays at Date.MinValue. Test CreationDateSpecified
        ''' rather than comparing against that value.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        Private customEntryDateField As Date

        Private customEntryDateFieldSpecified As Boolean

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

        ''' <summary>
        ''' The two line numbers differ in width: documentLineNoField is a 64-bit Long and
        ''' orderLineNoField a 32-bit Integer. XML text beyond the matching range makes Deserialize
        ''' throw instead of truncating.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private headerIdField As String

        Private integrationKeyField As String

        ''' <summary>
        ''' Both Short fields are read from plain integer text, so words such as true or false in
        ''' the element are rejected on read. Nothing in this class limits them to any particular
        ''' set of numbers.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private itemDescriptionField As String

        Private itemNoField As String

        Private makeCodeField As String

        Private modelCodeField As String

        Private modelDescriptionField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderLineNoField As Integer

        Private orderLineNoFieldSpecified As Boolean

        Private orderNoField As String

        Private ownerNameField As String

        Private ownerNoField As String

        Private partTypeField As String

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private pricePerUnitField As Double

        Private pricePerUnitFieldSpecified As Boolean

        Private pricePerUnitACYField As Double

        Private pricePerUnitACYFieldSpecified As Boolean

        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        Private sCTRatioField As Double

        Private sCTRatioFieldSpecified As Boolean

        Private totalCostField As Double

        Private totalCostFieldSpecified As Boolean

        Private totalCostACYField As Double

        Private totalCostACYFieldSpecified As Boolean

        Private totalPriceField As Double

        Private totalPriceFieldSpecified As Boolean

        Private totalPriceACYField As Double

        Private totalPriceACYFieldSpecified As Boolean

        Private totalSCTAmountField As Double

        Private totalSCTAmountFieldSpecified As Boolean

        Private totalSCTAmountACYField As Double

        Private totalSCTAmountACYFieldSpecified As Boolean

        Private totalSCTBaseAmountField As Double

        Private totalSCTBaseAmountFieldSpecified As Boolean

        Private totalSCTBaseAmountACYField As Double

        Private totalSCTBaseAmountACYFieldSpecified As Boolean

        Private userIDField As String

        Private vATAmountField As Double

        Private vATAmountFieldSpecified As Boolean

        Private vATAmountACYField As Double

        Private vATAmountACYFieldSpecified As Boolean

        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vendorInvoiceNoField As String

        ''' <summary>
        ''' IsNullable makes a Nothing value go out as an empty element marked xsi:nil="true"
        ''' instead of being left out. A nil element reads back as Nothing, not as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                Return Me.adviserNameField
            End Get
            Set
                Me.adviserNameField = value
                ' This is raised after the store, so a handler that reads AdviserName sees the new
                ' value. It fires on every assignment, even one that repeats the old value.
                ' Name-based bindings react only because this string matches the property name
                ' exactly.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property

        ''' <summary>
        ''' Order fixes the position of each element on write. Once any member of a type uses Order,
        ''' XmlSerializer requires it on every serialized member. A new property added without one
        ''' makes the serializer's construction for this type throw.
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
        ''' A Double can never be Nothing, so there is no IsNullable here. Whether the element
        ''' exists is carried by AmountIncludingVATSpecified instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Assigning the amount does not touch AmountIncludingVATSpecified. For example,
                ' setting 1180 alone still yields XML with no AmountIncludingVAT element, so code
                ' building an instance must set both properties.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds the flag by the
        ''' pattern of member name plus Specified, so renaming either side breaks the pairing
        ''' without an error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This value is stored apart from AmountIncludingVAT. Nothing converts between the two
        ''' using CurrencyFactor, so each one arrives, or is omitted, on its own.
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
        ''' Strings have no presence flag. A missing element leaves areaField at Nothing on a new
        ''' instance, which is the same result as an explicit nil, so the two cases cannot be told
        ''' apart after reading.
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
        ''' On read, the element CostPerUnit with text 12.5 gives CostPerUnit = 12.5 and
        ''' CostPerUnitSpecified = True. The same document without that element gives 0 and False,
        ''' which is how a real zero is told apart from absence.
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

        ''' <summary>
        ''' The flag is independent of the value. Setting it True while CostPerUnit is still 0
        ''' writes an element holding 0.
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
        ''' This is a separate pair from CostPerUnit. Copying one pair to the other means copying
        ''' its flag as well, or the copy may vanish from the output.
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
        ''' Dates are read and written as xs:dateTime text. Any time of day or offset in the
        ''' incoming text therefore shapes the stored Date and its Kind, not just the calendar day.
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
        ''' This is held as free text, and nothing checks it against CurrencyFactor or against any
        ''' list of codes.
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
        ''' After a read, 0 here means the element was missing unless CurrencyFactorSpecified is
        ''' True. Code that divides or multiplies by this factor has to check both.
        ''' </summary>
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
        ''' This behaves like CreationDate: with CustomEntryDateSpecified False, the element is
        ''' dropped on write and the value stays at Date.MinValue on read.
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

        ''' <summary>
        ''' Nothing in this class ever clears the flag. Once True, it stays True until a caller
        ''' assigns False, even if CustomEntryDate is set back to its default.
        ''' </summary>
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

        ''' <summary>
        ''' This number and the date above are unrelated fields. Either can be present while the
        ''' other is nil or missing, and nothing enforces that they come together.
        ''' </summary>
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
        ''' This is the second date with its own flag. Its element sits between CustomEntryNo and
        ''' CustomReceiptNo in the written order.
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

        ''' <summary>
        ''' Like the other nullable strings, Nothing goes out as a nil element. An empty string
        ''' instead goes out as an empty element with no nil marker, and each reads back as it was
        ''' sent.
        ''' </summary>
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
        ''' This is stored unchanged, with no trimming or case change, so leading zeros or spaces in
        ''' the received text are kept.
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

        ''' <summary>
        ''' This is free text. The class does not restrict it to any set of values or relate it to
        ''' CustomerVendorNo.
        ''' </summary>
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

        ''' <summary>
        ''' This is carried purely as data. Nothing in this class uses it to open or select
        ''' anything.
        ''' </summary>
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

        ''' <summary>
        ''' DetailId and HeaderId are two independent strings. The class neither checks that they
        ''' belong together nor checks either for uniqueness.
        ''' </summary>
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

        ''' <summary>
        ''' This is stored as sent. Nothing relates it to DiscountRate, NetAmount or TotalPrice, so
        ''' a mismatch between them passes through unchanged.
        ''' </summary>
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
        ''' XmlSerializer reads and writes numbers in culture-invariant form. Text such as 18.5
        ''' therefore parses the same on any machine, and a decimal comma in the input is rejected
        ''' rather than read.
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
        ''' A Long, so line numbers above 2147483647 are held without loss. That is not true of
        ''' OrderLineNo, which is an Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' The flag is needed because 0 is both the default and a possible line number. A line
        ''' numbered 0 is written only when this is True.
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

        ''' <summary>
        ''' This is stored as text, so values with letters or leading zeros survive a round trip
        ''' unchanged.
        ''' </summary>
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
        ''' Unlike the other strings, this one has no IsNullable. A Nothing value leaves the element
        ''' out of the output entirely, with no nil element written.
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
        ''' The Short value comes with IsCancelSpecified. A value of 0 with the flag False means the
        ''' element was absent, while 0 with the flag True means a 0 that was actually sent.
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
        ''' This is the same Short-plus-flag pattern as IsCancel. The two are independent, and
        ''' nothing stops both being nonzero at once.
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
        ''' This is free text of any length. Nothing truncates it to match ItemNo or any length
        ''' limit.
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

        ''' <summary>
        ''' MakeCode, ModelCode and ModelDescription are separate strings. The class does not look
        ''' one up from another.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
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
        ''' This is stored as received, not computed from TotalPrice and DiscountAmount. Changing
        ''' those later leaves it as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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
        ''' It follows the same pattern as NetAmount, with its own Specified flag. Omitting one of
        ''' the pair does not omit the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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
        ''' An Integer, so text above 2147483647 in this element makes Deserialize throw. Code
        ''' assigning from DocumentLineNo needs a range check before narrowing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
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
        ''' OrderNo and OrderLineNo are paired by nothing but their names. Either may be present
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property OwnerName() As String
            Get
                Return Me.ownerNameField
            End Get
            Set
                Me.ownerNameField = value
                Me.RaisePropertyChanged("OwnerName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property OwnerNo() As String
            Get
                Return Me.ownerNoField
            End Get
            Set
                Me.ownerNoField = value
                Me.RaisePropertyChanged("OwnerNo")
            End Set
        End Property

        ''' <summary>
        ''' This is free text, and the class defines no set of allowed values for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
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
        ''' This is a separate date from CreationDate, with its own presence flag. Nothing orders
        ''' the two or requires one to follow the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        ''' This is stored apart from TotalPrice and Quantity. Nothing recomputes one from the
        ''' others when any of them changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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
        ''' A Double, so fractional quantities such as 0.5 are kept exactly as parsed, and negative
        ''' values are accepted too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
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
        ''' This ratio and the two SCT totals below are stored independently. No amount here is
        ''' derived from the ratio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property SCTRatio() As Double
            Get
                Return Me.sCTRatioField
            End Get
            Set
                Me.sCTRatioField = value
                Me.RaisePropertyChanged("SCTRatio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SCTRatioSpecified() As Boolean
            Get
                Return Me.sCTRatioFieldSpecified
            End Get
            Set
                Me.sCTRatioFieldSpecified = value
                Me.RaisePropertyChanged("SCTRatioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A per-line cost total stored as sent. Nothing multiplies CostPerUnit by Quantity to
        ''' check it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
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
        ''' This works like TotalCost: with TotalPriceSpecified False, the element is omitted on
        ''' write even when the value is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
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
        ''' Stored as received. It is not computed from TotalSCTBaseAmount and SCTRatio, so all
        ''' three can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property TotalSCTAmount() As Double
            Get
                Return Me.totalSCTAmountField
            End Get
            Set
                Me.totalSCTAmountField = value
                Me.RaisePropertyChanged("TotalSCTAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalSCTAmountSpecified() As Boolean
            Get
                Return Me.totalSCTAmountFieldSpecified
            End Get
            Set
                Me.totalSCTAmountFieldSpecified = value
                Me.RaisePropertyChanged("TotalSCTAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property TotalSCTAmountACY() As Double
            Get
                Return Me.totalSCTAmountACYField
            End Get
            Set
                Me.totalSCTAmountACYField = value
                Me.RaisePropertyChanged("TotalSCTAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalSCTAmountACYSpecified() As Boolean
            Get
                Return Me.totalSCTAmountACYFieldSpecified
            End Get
            Set
                Me.totalSCTAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("TotalSCTAmountACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A base amount with its own flag. Missing the base does not suppress TotalSCTAmount,
        ''' because each flag acts only on its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property TotalSCTBaseAmount() As Double
            Get
                Return Me.totalSCTBaseAmountField
            End Get
            Set
                Me.totalSCTBaseAmountField = value
                Me.RaisePropertyChanged("TotalSCTBaseAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalSCTBaseAmountSpecified() As Boolean
            Get
                Return Me.totalSCTBaseAmountFieldSpecified
            End Get
            Set
                Me.totalSCTBaseAmountFieldSpecified = value
                Me.RaisePropertyChanged("TotalSCTBaseAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property TotalSCTBaseAmountACY() As Double
            Get
                Return Me.totalSCTBaseAmountACYField
            End Get
            Set
                Me.totalSCTBaseAmountACYField = value
                Me.RaisePropertyChanged("TotalSCTBaseAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TotalSCTBaseAmountACYSpecified() As Boolean
            Get
                Return Me.totalSCTBaseAmountACYFieldSpecified
            End Get
            Set
                Me.totalSCTBaseAmountACYFieldSpecified = value
                Me.RaisePropertyChanged("TotalSCTBaseAmountACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This is nullable text carried as data only. The class makes no identity or permission
        ''' decision from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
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
        ''' This is stored apart from VatRatio and AmountIncludingVAT, and no tax calculation
        ''' happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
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
        ''' This is stored unchanged. Nothing checks its length or characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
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
        ''' The casing differs from VATAmount, and XML element names are case-sensitive. An incoming
        ''' element spelled VATRatio would therefore not bind to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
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
        ''' This is the last element in the written order. A member added after it must take an
        ''' Order value greater than this one to appear later in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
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
        ''' Listeners subscribe here. Each handler receives this instance as the sender and the
        ''' changed property's name in the event arguments, with one call per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Protected so a derived class can report changes to its own properties through
        ''' the same event. Every setter above calls it right after storing its field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached. While the serializer fills
            ' a fresh instance, nobody can have subscribed yet, so those assignments raise nothing
            ' anyone observes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
