Namespace SNorsano

    ''' <summary>
    ''' XmlSerializer maps each public property to an element with the same name. Renaming a
    ''' property, including DeparmentCode as spelt, renames its element, and the incoming value is
    ''' then no longer read. The XmlType namespace must match the one the service writes, or the
    ''' child elements are not matched and every property keeps its default. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory "code" opens the file in
    ''' the code view.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class VehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each optional number or date has a Boolean partner recording whether its element was
        ''' present. A value type on its own cannot tell an absent element from an explicit 0 or
        ''' Date.MinValue.
        ''' </summary>
        Private adviserNameField As String

        ''' <summary>
        ''' AdviserName and AdvisorCode are separate members whose stems are spelt differently, so
        ''' code that refers to either by a name string, such as a binding path or a notification
        ''' check, must use the exact spelling. Like every String field here, it holds Nothing until
        ''' a setter runs.
        ''' </summary>
        Private advisorCodeField As String

        ''' <summary>
        ''' Doubles are binary floating point. For example, 0.1 + 0.2 gives 0.30000000000000004, so
        ''' totals summed from these amounts can differ in the last digits from a decimal figure.
        ''' Compare them with rounding or a tolerance, not with =.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' XmlSerializer sets this to True only when the element was read, and checks it when
        ''' writing. While it is False, the element is omitted whatever amountIncludingVATField
        ''' holds.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        ''' <summary>
        ''' The ACY amount has its own value and its own flag. No member of this class copies,
        ''' converts or cross-checks a value between an amount and its ACY partner.
        ''' </summary>
        Private amountIncludingVATACYField As Double

        ''' <summary>
        ''' Booleans start as False, so a newly constructed instance writes none of its numeric or
        ''' date elements. Each one stays out until its flag is set to True.
        ''' </summary>
        Private amountIncludingVATACYFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified partner. An absent element and a nil element both leave
        ''' Nothing here, so code cannot tell those two cases apart after reading.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        ''' <summary>
        ''' A cost and a price are stored side by side with no relation enforced. CostPerUnit may
        ''' exceed PricePerUnit or be negative, and this class accepts it either way.
        ''' </summary>
        Private costPerUnitField As Double

        Private costPerUnitFieldSpecified As Boolean

        Private costPerUnitACYField As Double

        Private costPerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' A Date is a value type, so this field can never be Nothing. Before any assignment it
        ''' holds Date.MinValue, which is why the partner flag is the only reliable presence test.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        ''' <summary>
        ''' The factor is stored separately from the Currency string. Nothing here checks that a
        ''' factor is present whenever a currency is named, or the reverse.
        ''' </summary>
        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        ''' <summary>
        ''' Both customs dates and their numbers are independent members. A response may carry
        ''' CustomEntryNo with no CustomEntryDate, since the string and the date-plus-flag are
        ''' filled separately.
        ''' </summary>
        Private customEntryDateField As Date

        Private customEntryDateFieldSpecified As Boolean

        Private customEntryNoField As String

        Private customReceiptDateField As Date

        Private customReceiptDateFieldSpecified As Boolean

        Private customReceiptNoField As String

        Private customReceiptOfficeField As String

        Private customerVendorNoField As String

        Private customerVendorTypeField As String

        Private cylinderCapacityField As Double

        Private cylinderCapacityFieldSpecified As Boolean

        ''' <summary>
        ''' DbName is plain text passed through unchanged. This class never interprets it or uses it
        ''' to pick anything.
        ''' </summary>
        Private dbNameField As String

        Private deparmentCodeField As String

        Private detailIdField As String

        Private discountAmountField As Double

        Private discountAmountFieldSpecified As Boolean

        Private discountAmountACYField As Double

        Private discountAmountACYFieldSpecified As Boolean

        Private discountRateField As Double

        Private discountRateFieldSpecified As Boolean

        ''' <summary>
        ''' A Long spans roughly ±9.22 × 10^18, so any whole line number the service sends in range
        ''' fits. Fractional text such as "3.5" does not parse as Long.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private emptyWeightField As Double

        Private emptyWeightFieldSpecified As Boolean

        Private engineNoField As String

        Private headerIdField As String

        Private integrationKeyField As String

        ''' <summary>
        ''' A Short holds only -32,768 to 32,767. Text such as "40000" is out of range and does not
        ''' parse as Short.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isEInvoiceField As Short

        Private isEInvoiceFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private itemDescriptionField As String

        Private itemNoField As String

        Private kwHField As String

        Private makeCodeField As String

        Private maximumWeightField As String

        Private modelCodeField As String

        Private modelDescriptionField As String

        Private modelYearField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        ''' <summary>
        ''' An Integer element rejects decimal text. "4.0" does not parse as Integer even though its
        ''' value is whole, while a Double element such as CylinderCapacity accepts it.
        ''' </summary>
        Private noOfCylindersField As Integer

        Private noOfCylindersFieldSpecified As Boolean

        Private nonSCTAmountField As Double

        Private nonSCTAmountFieldSpecified As Boolean

        Private nonSCTPlateField As String

        Private nonSCTTypeField As String

        Private nonSCTVINField As String

        Private orderLineNoField As Integer

        Private orderLineNoFieldSpecified As Boolean

        Private ownerNameField As String

        Private ownerNoField As String

        Private partTypeField As String

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private powerField As Integer

        Private powerFieldSpecified As Boolean

        Private pricePerUnitField As Double

        Private pricePerUnitFieldSpecified As Boolean

        Private pricePerUnitACYField As Double

        Private pricePerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' Quantity and every amount on the line are stored as received. No member multiplies
        ''' Quantity by PricePerUnit to check TotalPrice, so a mismatch passes through unnoticed.
        ''' </summary>
        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        ''' <summary>
        ''' A ratio is kept as a bare number. Nothing in this class records whether it is a
        ''' percentage or a fraction, so 18 and 0.18 are both stored as given and the reader must
        ''' know the service's convention.
        ''' </summary>
        Private sCTRatioField As Double

        Private sCTRatioFieldSpecified As Boolean

        Private seatingCapacityField As Integer

        Private seatingCapacityFieldSpecified As Boolean

        Private totalCostField As Double

        Private totalCostFieldSpecified As Boolean

        Private totalCostACYField As Double

        Private totalCostACYFieldSpecified As Boolean

        ''' <summary>
        ''' Each Specified flag is independent. A response may carry TotalPrice without
        ''' TotalPriceACY, or the reverse, so every pair is checked on its own before its value is
        ''' trusted.
        ''' </summary>
        Private totalPriceField As Double

        ''' <summary>
        ''' When TotalPriceSpecified is False the stored TotalPrice is 0, which is indistinguishable
        ''' from a real zero total unless this flag is checked.
        ''' </summary>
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

        ''' <summary>
        ''' UserID is written with xsi:nil when Nothing, like the other nullable strings. It is
        ''' never checked against any other member.
        ''' </summary>
        Private userIDField As String

        Private vATAmountField As Double

        Private vATAmountFieldSpecified As Boolean

        Private vATAmountACYField As Double

        Private vATAmountACYFieldSpecified As Boolean

        ''' <summary>
        ''' VIN and NonSCTVIN are two separate strings with their own elements. Setting one leaves
        ''' the other untouched, and no member compares them.
        ''' </summary>
        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vendorInvoiceNoField As String

        ''' <summary>
        ''' VendorOrderNo is the last field and maps to the highest Order, 74. The fields themselves
        ''' carry no attributes; only the public properties control the XML.
        ''' </summary>
        Private vendorOrderNoField As String

        ''' <summary>
        ''' Every setter raises this event, including those run while the response is being read.
        ''' The instance is new at that point and no listener can be attached yet, so bound screens
        ''' only see changes made after deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' With IsNullable, Nothing is written as an element carrying xsi:nil instead of being
        ''' omitted. A nil element reads back as Nothing, while an empty element reads back as an
        ''' empty string. Once any member has an Order, XmlSerializer requires one on every
        ''' serialized member. The numbers must stay unique and follow the element sequence the
        ''' service uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                ' The getter returns the stored field with no check or conversion. Reading never
                ' raises PropertyChanged, so only assignments reach listeners. Strings are
                ' immutable, so a caller cannot alter the stored text through the returned
                ' reference.
                Return Me.adviserNameField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers read the new
                ' value. If a handler throws, the assignment stands and the exception reaches
                ' whoever called the setter. Every setter in this class follows this order.
                Me.adviserNameField = value
                ' The string must equal the property name exactly, because bound controls match
                ' notifications by it. A rename that misses the string leaves the screen showing
                ' old values. The event fires on every assignment, even when the value is
                ' unchanged, and on the thread that made the assignment.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property

        ''' <summary>
        ''' The Order numbers run in ordinal name order. AdviserName takes 0 and AdvisorCode 1
        ''' because 'e' sorts before 'o' at the first point where the names differ.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                ' The setter accepts any string, including Nothing and text of any length. No
                ' member of this class trims, validates or limits it.
                Me.advisorCodeField = value
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property

        ''' <summary>
        ''' This is a value-type element, so it is written only when AmountIncludingVATSpecified is
        ''' True. Setting the amount does not set that flag. Code that builds a line to send must
        ''' set both, or the amount is silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                ' The getter returns the stored amount whatever AmountIncludingVATSpecified holds.
                ' A caller that skips the flag reads 0 for an absent element as if it were a real
                ' amount.
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Assigning the amount leaves the flag as it was. Clearing the flag later does not
                ' reset the amount either, so the two can drift apart.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' AmountIncludingVAT only through the "Specified" suffix on the same name, so the two
        ''' names must change together. A renamed flag stops controlling the element and is never
        ''' filled in on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' Setting the flag to False keeps the amount in its field. For example, an amount
                ' of 250.5 hidden by False is written again as 250.5 as soon as the flag goes back
                ' to True.
                Me.amountIncludingVATFieldSpecified = value
                ' The flag raises its own notification, separate from the value's. A screen bound
                ' to both receives two events when both are set, in the order the assignments are
                ' made.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property AmountIncludingVATACY() As Double
            Get
                Return Me.amountIncludingVATACYField
            End Get
            Set
                ' The ACY amount is written only when AmountIncludingVATACYSpecified is True. Its
                ' Order of 3 places it directly after AmountIncludingVAT in the element sequence.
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
        ''' Area is a nullable string. When it is Nothing, the request still carries an Area element
        ''' marked nil, so the receiver sees an explicit null rather than an absence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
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
        ''' An explicit zero is possible. CostPerUnit = 0 with CostPerUnitSpecified True writes an
        ''' element holding 0, while the same value with the flag False writes no element at all.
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
        ''' This flag is the only link between CostPerUnit and the XML output. Both the reader and
        ''' the writer consult it by its name, so it must stay public and writable.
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
        ''' CostPerUnitACY may be set while CostPerUnit is absent. Each is written or omitted by its
        ''' own flag.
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
        ''' An absent date reads back as Date.MinValue (01/01/0001 00:00:00) with
        ''' CreationDateSpecified False. Test the flag, not the date, before showing, sorting or
        ''' comparing it. On writing, the value's Kind decides whether a Z, a local offset or no
        ''' zone is appended to the xs:dateTime text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CreationDate() As Date
            Get
                ' The getter returns the stored Date even when CreationDateSpecified is False.
                ' Formatting that value without checking the flag displays the minimum date.
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
                Me.RaisePropertyChanged("CreationDate")
            End Set
        End Property

        ''' <summary>
        ''' Like every flag, this setter raises its own notification. A screen that hides an empty
        ''' date can bind its visibility to this property and refresh when it changes.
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
        ''' Currency is a free-form string with no list of allowed values in this class. Any text,
        ''' including Nothing, is stored and written back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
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
        ''' When CurrencyFactorSpecified is False this reads as 0. Double arithmetic does not throw
        ''' on division by zero: 100 / 0 gives Infinity and 0 / 0 gives NaN. Any conversion that
        ''' uses the factor must check the flag and zero first.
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
        ''' CustomEntryDate carries its own flag, but CustomEntryNo next to it has none. A date can
        ''' be present while the number is Nothing, and the reverse.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>  _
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
        ''' The customs receipt date behaves like the entry date. It reads Date.MinValue when absent
        ''' and is written only when CustomReceiptDateSpecified is True.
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
        ''' CustomReceiptNo and CustomReceiptOffice are independent strings. Their Order values, 14
        ''' and 15, keep them together in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>  _
        Public Property CustomReceiptNo() As String
            Get
                Return Me.customReceiptNoField
            End Get
            Set
                Me.customReceiptNoField = value
                Me.RaisePropertyChanged("CustomReceiptNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=15)>  _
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
        ''' The ordinal name order places CustomReceiptOffice (15) before CustomerVendorNo (16).
        ''' "CustomR" sorts before "Custome" because uppercase 'R' precedes lowercase 'e'. A new
        ''' member must follow the same rule to land where expected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)>  _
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
        ''' CustomerVendorType is a string, so any code value the service sends is kept verbatim.
        ''' Comparisons against it are case-sensitive unless the caller chooses otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)>  _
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
        ''' CylinderCapacity is a Double and accepts fractional text, unlike NoOfCylinders, which is
        ''' an Integer. XmlSerializer also accepts INF, -INF and NaN here, so these can reach the
        ''' field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property CylinderCapacity() As Double
            Get
                Return Me.cylinderCapacityField
            End Get
            Set
                Me.cylinderCapacityField = value
                Me.RaisePropertyChanged("CylinderCapacity")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CylinderCapacitySpecified() As Boolean
            Get
                Return Me.cylinderCapacityFieldSpecified
            End Get
            Set
                Me.cylinderCapacityFieldSpecified = value
                Me.RaisePropertyChanged("CylinderCapacitySpecified")
            End Set
        End Property

        ''' <summary>
        ''' DbName sits at Order 19 because "Db" sorts before "De" in the ordinal sequence the
        ''' numbers follow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)>  _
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
        ''' DeparmentCode sits at Order 20, between DbName (19) and DetailId (21), by the ordinal
        ''' order of the name as spelt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>  _
        Public Property DeparmentCode() As String
            Get
                Return Me.deparmentCodeField
            End Get
            Set
                Me.deparmentCodeField = value
                Me.RaisePropertyChanged("DeparmentCode")
            End Set
        End Property

        ''' <summary>
        ''' DetailId and HeaderId are both plain strings. No member of this class links a detail to
        ''' its header or checks that either is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=21)>  _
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
        ''' Nothing in this class keeps DiscountAmount and DiscountRate consistent with each other,
        ''' or any amount consistent with its ACY counterpart. Each value is stored exactly as
        ''' received or as last set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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

        ''' <summary>
        ''' DiscountAmountACY may be present while DiscountAmount is absent. Each pair is written or
        ''' skipped on its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' DiscountRate is stored as a bare Double with no range check. Negative values and values
        ''' above 100 are accepted unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
        ''' This is Long, while OrderLineNo is Integer, and the types follow the service's schema.
        ''' Text that does not parse as the declared type, such as a value above 2,147,483,647 for
        ''' OrderLineNo, makes the whole response fail to deserialize, not just one field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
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
        ''' When this flag is False, DocumentLineNo reads 0. Any lookup keyed by line number must
        ''' check the flag first, or every absent line collides on 0.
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
        ''' DocumentNo is a nullable string and, unlike DocumentLineNo, needs no flag. Nothing
        ''' distinguishes it from any other text member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=26)>  _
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
        ''' EmptyWeight is a Double, but MaximumWeight is a String. Comparing the two requires
        ''' parsing MaximumWeight first, and that parse can fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property EmptyWeight() As Double
            Get
                Return Me.emptyWeightField
            End Get
            Set
                Me.emptyWeightField = value
                Me.RaisePropertyChanged("EmptyWeight")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmptyWeightSpecified() As Boolean
            Get
                Return Me.emptyWeightFieldSpecified
            End Get
            Set
                Me.emptyWeightFieldSpecified = value
                Me.RaisePropertyChanged("EmptyWeightSpecified")
            End Set
        End Property

        ''' <summary>
        ''' EngineNo is stored as received, with no format check. It is written with xsi:nil when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)>  _
        Public Property EngineNo() As String
            Get
                Return Me.engineNoField
            End Get
            Set
                Me.engineNoField = value
                Me.RaisePropertyChanged("EngineNo")
            End Set
        End Property

        ''' <summary>
        ''' HeaderId is a string, so an identifier is compared as text. For example, "01" and "1"
        ''' are different values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=29)>  _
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
        ''' Unlike the other string properties, this one has no IsNullable. When it is Nothing, the
        ''' element is left out of the XML entirely instead of being written with xsi:nil, and a
        ''' reader that treats a missing element differently from a nil one will see the difference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' IntegrationKey is written only when it holds a string. It is the one string
                ' member that can vanish entirely from the output.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property

        ''' <summary>
        ''' This flag is a Short, not a Boolean, so it travels as a number and is kept exactly as
        ''' sent. Comparisons must use the numbers the service sends. Text such as "true" does not
        ''' parse as Short and fails the whole response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        ''' IsCancelSpecified False leaves IsCancel at 0, which is indistinguishable from a sent 0
        ''' unless the flag is read.
        ''' </summary>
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
        ''' IsEInvoice shares the Short encoding of IsCancel. Any value in the Short range is
        ''' stored, not only 0 and 1, since the setter does no check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
        ''' IsReverseRecord is a Short and, like the other numeric members, is written only when its
        ''' flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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
        ''' ItemDescription and ItemNo are independent strings. Neither is checked against the other
        ''' or against ModelCode.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=34)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=35)>  _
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
        ''' KwH, MaximumWeight and ModelYear are strings. Their text is kept as received and may be
        ''' Nothing, empty or non-numeric, so it has to be parsed with a check before any arithmetic
        ''' or comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=36)>  _
        Public Property KwH() As String
            Get
                Return Me.kwHField
            End Get
            Set
                Me.kwHField = value
                Me.RaisePropertyChanged("KwH")
            End Set
        End Property

        ''' <summary>
        ''' MakeCode, ModelCode and ModelDescription are stored as separate strings with no lookup
        ''' between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=37)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=38)>  _
        Public Property MaximumWeight() As String
            Get
                Return Me.maximumWeightField
            End Get
            Set
                Me.maximumWeightField = value
                Me.RaisePropertyChanged("MaximumWeight")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=39)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=40)>  _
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
        ''' ModelYear is text, so ordering it as a string works for equal-length values but not in
        ''' general. For example, "999" sorts after "1000" in ordinal comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=41)>  _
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
        ''' NetAmount, VATAmount and AmountIncludingVAT are stored independently. No member checks
        ''' that the net amount plus VAT equals the amount including VAT, so each must be read as
        ''' sent.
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
        ''' NoOfCylinders takes Order 44, ahead of NonSCTAmount at 45. The ordinal order puts
        ''' uppercase 'O' in "NoO" before lowercase 'n' in "Non".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property NoOfCylinders() As Integer
            Get
                Return Me.noOfCylindersField
            End Get
            Set
                Me.noOfCylindersField = value
                Me.RaisePropertyChanged("NoOfCylinders")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NoOfCylindersSpecified() As Boolean
            Get
                Return Me.noOfCylindersFieldSpecified
            End Get
            Set
                Me.noOfCylindersFieldSpecified = value
                Me.RaisePropertyChanged("NoOfCylindersSpecified")
            End Set
        End Property

        ''' <summary>
        ''' NonSCTAmount is a Double with its own flag. The three NonSCT strings that follow it have
        ''' no flags and read Nothing when absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property NonSCTAmount() As Double
            Get
                Return Me.nonSCTAmountField
            End Get
            Set
                Me.nonSCTAmountField = value
                Me.RaisePropertyChanged("NonSCTAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NonSCTAmountSpecified() As Boolean
            Get
                Return Me.nonSCTAmountFieldSpecified
            End Get
            Set
                Me.nonSCTAmountFieldSpecified = value
                Me.RaisePropertyChanged("NonSCTAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=46)>  _
        Public Property NonSCTPlate() As String
            Get
                Return Me.nonSCTPlateField
            End Get
            Set
                Me.nonSCTPlateField = value
                Me.RaisePropertyChanged("NonSCTPlate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=47)>  _
        Public Property NonSCTType() As String
            Get
                Return Me.nonSCTTypeField
            End Get
            Set
                Me.nonSCTTypeField = value
                Me.RaisePropertyChanged("NonSCTType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=48)>  _
        Public Property NonSCTVIN() As String
            Get
                Return Me.nonSCTVINField
            End Get
            Set
                Me.nonSCTVINField = value
                Me.RaisePropertyChanged("NonSCTVIN")
            End Set
        End Property

        ''' <summary>
        ''' OrderLineNo is an Integer, while DocumentLineNo is a Long. Copying DocumentLineNo into
        ''' OrderLineNo needs an explicit conversion, which throws OverflowException above
        ''' 2,147,483,647.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=50)>  _
        Public Property OwnerName() As String
            Get
                Return Me.ownerNameField
            End Get
            Set
                Me.ownerNameField = value
                Me.RaisePropertyChanged("OwnerName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=51)>  _
        Public Property OwnerNo() As String
            Get
                Return Me.ownerNoField
            End Get
            Set
                Me.ownerNoField = value
                Me.RaisePropertyChanged("OwnerNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=52)>  _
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
        ''' PostingDate follows the same rules as the other dates. It reads Date.MinValue with
        ''' PostingDateSpecified False when the element is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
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
        ''' Power is an Integer. Decimal text does not parse, so "110.5" fails the response, whereas
        ''' CylinderCapacity would accept the same text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property Power() As Integer
            Get
                Return Me.powerField
            End Get
            Set
                Me.powerField = value
                Me.RaisePropertyChanged("Power")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PowerSpecified() As Boolean
            Get
                Return Me.powerFieldSpecified
            End Get
            Set
                Me.powerFieldSpecified = value
                Me.RaisePropertyChanged("PowerSpecified")
            End Set
        End Property

        ''' <summary>
        ''' PricePerUnit is stored as sent, with no rounding. A Double keeps about 15 to 17
        ''' significant digits, so very long decimal prices lose their last digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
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

        ''' <summary>
        ''' PricePerUnitACY pairs with its own flag. It is not derived from PricePerUnit and
        ''' CurrencyFactor anywhere in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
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
        ''' This is a Double, so fractional quantities pass through unchanged. If the element is
        ''' absent it reads as 0 with QuantitySpecified False, which matters wherever a per-unit
        ''' figure is obtained by dividing by it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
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
        ''' SCTRatio takes Order 58, before SeatingCapacity at 59, because uppercase 'C' sorts
        ''' before lowercase 'e'.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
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
        ''' SeatingCapacity reads 0 when absent. Only SeatingCapacitySpecified tells that case from
        ''' a sent 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=59)>  _
        Public Property SeatingCapacity() As Integer
            Get
                Return Me.seatingCapacityField
            End Get
            Set
                Me.seatingCapacityField = value
                Me.RaisePropertyChanged("SeatingCapacity")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SeatingCapacitySpecified() As Boolean
            Get
                Return Me.seatingCapacityFieldSpecified
            End Get
            Set
                Me.seatingCapacityFieldSpecified = value
                Me.RaisePropertyChanged("SeatingCapacitySpecified")
            End Set
        End Property

        ''' <summary>
        ''' TotalCost and TotalCostACY are independent, as are TotalPrice and TotalPriceACY. A
        ''' margin computed from them is only meaningful when both flags of the pair being used are
        ''' True.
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
        ''' TotalPriceACY may arrive without TotalPrice. Code that falls back from one to the other
        ''' must test both flags rather than compare either value with 0.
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=64)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=65)>  _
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
        ''' TotalSCTBaseAmount is stored alongside TotalSCTAmount and SCTRatio with no check. For
        ''' example, a base of 1000 and a ratio of 10 may sit next to any amount at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=66)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=67)>  _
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
        ''' UserID is nullable text at Order 68. It follows TotalSCTBaseAmountACY and precedes
        ''' VATAmount in the ordinal sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=68)>  _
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
        ''' VATAmount is stored separately from VatRatio, and no member recomputes one from the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=69)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=70)>  _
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
        ''' VIN takes Order 71, ahead of VatRatio at 72. Ordinal comparison puts uppercase 'I'
        ''' before lowercase 'a', so the two are not in case-insensitive alphabetical order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=71)>  _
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
        ''' VatRatio accepts any Double, including negative values and NaN, and stores it unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=72)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=73)>  _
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
        ''' VendorOrderNo holds the highest Order, 74. With 75 serialized members numbered 0 to 74
        ''' and no gaps, inserting a new element between two existing ones means shifting every
        ''' number after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=74)>  _
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = value
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property

        ''' <summary>
        ''' This is Protected so a derived type can raise notifications for its own properties.
        ''' RaiseEvent simply returns when no handler is attached. Each call allocates a new
        ''' PropertyChangedEventArgs carrying only the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously, in the order they were attached. If one throws, the
            ' handlers after it are not called for that assignment. The sender is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
