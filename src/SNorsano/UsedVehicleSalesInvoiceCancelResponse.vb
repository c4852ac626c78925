' Holds one flat record of text, number and date values and moves it to and from XML through
' XmlSerializer, with each public property mapped to one child element in a fixed sequence. Every
' property wraps one private field: the getter returns the field, and the setter stores the value
' and then raises PropertyChanged with the property's name. A numeric or date value is written
' only when its paired Specified flag is True, so callers must set the flag as well as the value.
' No member checks a value or derives one value from another, so every total, ratio and ACY figure
' is exactly what was last assigned or read. Option Strict On forbids implicit narrowing, so
' assigning a Double to a Short or Integer property needs an explicit conversion.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, including every Specified
    ''' flag, while XmlSerializer reads and writes only the public properties below.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' DesignerCategory("code") makes the designer open the class as code, not as a component
    ''' surface. XmlType binds the type to the namespace URI it names; changing that string changes
    ''' the namespace the serializer writes and expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class UsedVehicleSalesInvoiceCancelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These fields are the only state, and each is read and written only through its property,
        ''' so every change passes through PropertyChanged. String fields start as Nothing, numeric
        ''' fields at 0, Date fields at Date.MinValue and flags at False. A new instance written by
        ''' XmlSerializer therefore produces 37 string elements marked xsi:nil. It leaves out
        ''' IntegrationKey and all 35 numeric and date elements.
        ''' </summary>
        Private adviserNameField As String
        
        Private advisorCodeField As String
        
        ''' <summary>
        ''' Each value-type field is followed by a Boolean flag of its own. Nothing links the value
        ''' to its flag, so keeping the two consistent is up to the caller.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' When False, the AmountIncludingVAT element is left out on write. When the serializer
        ''' reads that element, it sets this flag to True.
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
        ''' Until assigned, this field holds Date.MinValue, a placeholder that is never written
        ''' while creationDateFieldSpecified stays False.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Stored as given; no property here multiplies or divides any amount by this factor.
        ''' </summary>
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
        ''' Long rather than Integer, unlike orderLineNoField, so a line number such as 3000000000
        ''' still fits.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private engineNoField As String
        
        Private exchangeCustomerCodeField As String
        
        Private exchangeMakeCodeField As String
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Short rather than Boolean: any value from -32768 to 32767 is stored and sent, and
        ''' nothing limits it to 0 or 1.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Short range as isCancelField and stored independently of it, so both can hold
        ''' non-zero values at once.
        ''' </summary>
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private makeCodeField As String
        
        Private mileageField As Double
        
        Private mileageFieldSpecified As Boolean
        
        Private modelCodeField As String
        
        Private modelDescriptionField As String
        
        Private modelYearField As String
        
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
        
        Private purchLicenseNoField As String
        
        Private purchTypeField As String
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private sCTRatioField As Double
        
        Private sCTRatioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, so it is written as xs:int; like the Short fields, no set of allowed values is
        ''' enforced here.
        ''' </summary>
        Private saleWithRentField As Integer
        
        Private saleWithRentFieldSpecified As Boolean
        
        Private salesLicenseNoField As String
        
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
        
        Private uCMakeCodeField As String
        
        Private uCModelCodeField As String
        
        Private uCSeriesCodeField As String
        
        Private userIDField As String
        
        Private vATAmountField As Double
        
        Private vATAmountFieldSpecified As Boolean
        
        Private vATAmountACYField As Double
        
        Private vATAmountACYFieldSpecified As Boolean
        
        Private vINField As String
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vendorInvoiceNoField As String
        
        Private vendorOrderNoField As String
        
        ''' <summary>
        ''' Order 0 puts this element first of the 73 ordered elements, which are numbered 0 through
        ''' 72. No element name is given, so the element takes the property name, and renaming the
        ''' property renames the XML element. With IsNullable:=True, a Nothing value is written as
        ''' an element with xsi:nil="true" rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                ' Returns the stored reference unchanged. A value read from an xsi:nil element
                ' comes back as Nothing, while an empty element comes back as an empty string.
                Return Me.adviserNameField
            End Get
            Set
                ' The value is stored without being compared to the old one, so assigning the same
                ' text twice raises two PropertyChanged events.
                Me.adviserNameField = value
                ' The string passed must match the property name exactly. Listeners such as data
                ' bindings pick out changes by this name, so a mismatch means they miss updates to
                ' AdviserName.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts this element right after AdviserName. Both element names come from the
        ''' property names as spelled here, so the two differing spellings must stay as they are to
        ''' keep matching the XML.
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
        ''' No IsNullable here, because a Double cannot be Nothing; AmountIncludingVATSpecified
        ''' decides whether the element appears. XmlSerializer writes numbers with invariant
        ''' formatting, so 1250.75 goes out as 1250.75 whatever decimal separator the current
        ''' culture uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' Assigning here does not touch the flag. If AmountIncludingVAT is set to 1180
                ' while AmountIncludingVATSpecified stays False, no AmountIncludingVAT element is
                ' written, so a caller building a message must set both.
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still recognises the
        ''' name-plus-Specified pattern and uses this property to decide whether AmountIncludingVAT
        ''' is written, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' This raises its own event under the flag's name. A listener watching only
                ' AmountIncludingVAT is not told when just the value's presence changes.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as its own number; nothing here converts AmountIncludingVAT with CurrencyFactor
        ''' to produce it, so both arrive exactly as the sender wrote them.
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
        ''' Independent of AmountIncludingVATSpecified. For example, if the plain value is present
        ''' and the ACY element is absent, reading leaves AmountIncludingVATACY at 0 with this flag
        ''' False.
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
        ''' Order 4 follows AmountIncludingVATACY at 3. The ignored Specified flags carry no Order,
        ''' so the numbering skips them and stays contiguous.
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
        
        ''' <summary>
        ''' Like every nullable string here, this accepts Nothing, empty text or any length; no
        ''' trimming or format check is applied.
        ''' </summary>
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
        ''' Any Double is accepted, including negative numbers, NaN and infinity. XmlSerializer
        ''' writes the last two as NaN and INF.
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
        ''' After reading, this flag is the only way to tell a value that was sent as 0 from one
        ''' that was never sent. A CostPerUnit element holding 0 gives CostPerUnit = 0 with the flag
        ''' True, while a missing element gives 0 with the flag False.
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
        ''' Stored and flagged separately from CostPerUnit, so either one can be sent without the
        ''' other.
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
        ''' Written as xs:dateTime, and the Date's Kind decides the suffix: a Utc value ends in Z, a
        ''' Local value carries the machine's offset, and an Unspecified value carries neither.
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
        ''' While this is False, CreationDate still returns Date.MinValue or whatever was last
        ''' assigned, so check the flag before treating the date as real.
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
        ''' Kept as free text; nothing here checks it against CurrencyFactor or any list of codes.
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
        ''' Order 10, written only when CurrencyFactorSpecified is True; a factor of 0 is stored and
        ''' sent like any other value.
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
        ''' One of three Date properties at Orders 11 and 13, together with PostingDate at 46. Each
        ''' is controlled by its own flag, so one can be present while the others are omitted.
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
        
        ''' <summary>
        ''' This string sits between two Date elements in the sequence; its Order, not its place in
        ''' the code, fixes where it appears in the XML.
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
        ''' Set CustomReceiptDateSpecified to True along with this value, or the date is not
        ''' written.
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
        ''' CustomerVendorNo and CustomerVendorType are stored independently, and no pairing between
        ''' them is checked.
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
        
        ''' <summary>
        ''' Order 18; carried as a plain string, with nothing in this class reading it.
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
        ''' HeaderId and DetailId are plain strings. No format or uniqueness is checked, and
        ''' duplicates across instances go undetected.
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
        ''' DiscountAmount and DiscountRate are not reconciled: a rate of 10 with an amount of 0 is
        ''' stored and sent as given.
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
        
        ''' <summary>
        ''' Set to True when DiscountAmount should appear in the XML; after reading, True means the
        ''' element was present.
        ''' </summary>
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
        ''' The ACY counterpart has its own flag at DiscountAmountACYSpecified, so sending both
        ''' amounts means setting both flags.
        ''' </summary>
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
        ''' Stored without any scale being applied; whether 10 or 0.10 is expected depends on
        ''' whoever fills it, not on this class.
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
        ''' Written as xs:long. A value such as 3000000000 round-trips here, but it would not fit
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
        ''' Must be True for DocumentLineNo to be written; a line number of 0 with this flag True is
        ''' sent as 0.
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
        ''' Order 24; nullable like the other reference-number strings, so Nothing goes out as an
        ''' xsi:nil element rather than being dropped.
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
        Public Property EngineNo() As String
            Get
                Return Me.engineNoField
            End Get
            Set
                Me.engineNoField = value
                Me.RaisePropertyChanged("EngineNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property ExchangeCustomerCode() As String
            Get
                Return Me.exchangeCustomerCodeField
            End Get
            Set
                Me.exchangeCustomerCodeField = value
                Me.RaisePropertyChanged("ExchangeCustomerCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property ExchangeMakeCode() As String
            Get
                Return Me.exchangeMakeCodeField
            End Get
            Set
                Me.exchangeMakeCodeField = value
                Me.RaisePropertyChanged("ExchangeMakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
        ''' The only string without IsNullable. When it is Nothing the element is left out
        ''' altogether rather than written as xsi:nil, and reading XML without it leaves the
        ''' property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        ''' Being Short, it is read as xs:short, so an incoming value outside -32768 to 32767 makes
        ''' deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
        ''' Setting IsCancel to 1 changes nothing in the XML until this is True; with both set, the
        ''' IsCancel element carries 1.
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
        ''' Same Short encoding as IsCancel at the next Order, 31. The two are stored, flagged and
        ''' raised separately.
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
        ''' ItemDescription and ItemNo are unrelated strings here; neither is looked up or checked
        ''' against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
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
        ''' A Double, so a fractional reading such as 12345.6 is kept without rounding, and a
        ''' negative value is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property Mileage() As Double
            Get
                Return Me.mileageField
            End Get
            Set
                Me.mileageField = value
                Me.RaisePropertyChanged("Mileage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MileageSpecified() As Boolean
            Get
                Return Me.mileageFieldSpecified
            End Get
            Set
                Me.mileageFieldSpecified = value
                Me.RaisePropertyChanged("MileageSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ModelCode and ModelDescription are separate strings at Orders 36 and 37; changing one
        ''' does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
        ''' ModelYear is text, not a number. Leading zeros and non-digit characters are kept and
        ''' sent unchanged, and any comparison with it is a string comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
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
        ''' Not derived from TotalPrice, DiscountAmount or VATAmount; it holds whatever was last
        ''' assigned or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' Integer limits this to 2147483647, so a larger incoming value fails deserialization,
        ''' unlike DocumentLineNo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
        ''' OwnerName and OwnerNo are independent strings; an instance can carry one without the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property OwnerName() As String
            Get
                Return Me.ownerNameField
            End Get
            Set
                Me.ownerNameField = value
                Me.RaisePropertyChanged("OwnerName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property OwnerNo() As String
            Get
                Return Me.ownerNoField
            End Get
            Set
                Me.ownerNoField = value
                Me.RaisePropertyChanged("OwnerNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
        ''' Order 46; like every Date here, written only when PostingDateSpecified is True, with the
        ''' suffix set by the value's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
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
        ''' PricePerUnit and PricePerUnitACY each need their own flag; sending only the first means
        ''' leaving PricePerUnitACYSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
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
        ''' PurchLicenseNo and SalesLicenseNo are separate strings at Orders 49 and 54, and neither
        ''' is checked against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property PurchLicenseNo() As String
            Get
                Return Me.purchLicenseNoField
            End Get
            Set
                Me.purchLicenseNoField = value
                Me.RaisePropertyChanged("PurchLicenseNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property PurchType() As String
            Get
                Return Me.purchTypeField
            End Get
            Set
                Me.purchTypeField = value
                Me.RaisePropertyChanged("PurchType")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double, so fractional quantities such as 0.5 are allowed. TotalPrice is not recomputed
        ''' from PricePerUnit times Quantity, so a quantity of 2 at a price of 5000 does not force
        ''' TotalPrice to 10000.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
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
        ''' Stored as given, with no range check; a negative or very large ratio is kept and sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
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
        ''' An Integer with its own flag. SaleWithRentSpecified must be True for even a value of 0
        ''' to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property SaleWithRent() As Integer
            Get
                Return Me.saleWithRentField
            End Get
            Set
                Me.saleWithRentField = value
                Me.RaisePropertyChanged("SaleWithRent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SaleWithRentSpecified() As Boolean
            Get
                Return Me.saleWithRentFieldSpecified
            End Get
            Set
                Me.saleWithRentFieldSpecified = value
                Me.RaisePropertyChanged("SaleWithRentSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
        Public Property SalesLicenseNo() As String
            Get
                Return Me.salesLicenseNoField
            End Get
            Set
                Me.salesLicenseNoField = value
                Me.RaisePropertyChanged("SalesLicenseNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of CostPerUnit and Quantity. To send only TotalCost, set TotalCostSpecified
        ''' to True and leave TotalCostACYSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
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
        ''' Holds whatever was assigned; it is not checked against TotalCost, NetAmount or
        ''' AmountIncludingVAT.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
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
        ''' TotalSCTAmount and TotalSCTBaseAmount are separate inputs; this class does not multiply
        ''' the base by SCTRatio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=59)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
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
        ''' Order 61, with its ACY counterpart at 62; each has its own Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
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
        ''' UCMakeCode, UCModelCode and UCSeriesCode sit beside MakeCode and ModelCode as separate
        ''' strings; no property copies between the two sets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
        Public Property UCMakeCode() As String
            Get
                Return Me.uCMakeCodeField
            End Get
            Set
                Me.uCMakeCodeField = value
                Me.RaisePropertyChanged("UCMakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
        Public Property UCModelCode() As String
            Get
                Return Me.uCModelCodeField
            End Get
            Set
                Me.uCModelCodeField = value
                Me.RaisePropertyChanged("UCModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
        Public Property UCSeriesCode() As String
            Get
                Return Me.uCSeriesCodeField
            End Get
            Set
                Me.uCSeriesCodeField = value
                Me.RaisePropertyChanged("UCSeriesCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 66; nullable, so a Nothing user is sent as an xsi:nil element rather than left
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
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
        ''' Not checked against NetAmount times VatRatio, or against AmountIncludingVAT minus
        ''' NetAmount. For example, NetAmount 1000, VatRatio 18 and VATAmount 0 are kept as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=67)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=68)>  _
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
        ''' The text is not trimmed, upper-cased or length-checked before being stored or sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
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
        ''' Order 70 puts this after VIN and before VendorInvoiceNo. Moving the property in the code
        ''' does not change the XML sequence; only these numbers do.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=70)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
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
        ''' Order 72 is the last. A new property needs Order 73 or a renumbering, and it must carry
        ''' an Order, because XmlSerializer rejects a type that mixes ordered and unordered
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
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
        ''' Implements the interface event so that binding code and other INotifyPropertyChanged
        ''' consumers can subscribe. It is not a property, so XmlSerializer ignores it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise the event for their own members. Every
        ''' setter here calls it after storing the new value, so a handler reading the property sees
        ''' the updated value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed. A new PropertyChangedEventArgs is created on every call, with Me as
            ' the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
