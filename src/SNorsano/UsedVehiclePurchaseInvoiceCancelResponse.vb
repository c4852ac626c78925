' Holds one used-vehicle purchase invoice cancel record as a set of properties that XmlSerializer
' writes to and reads from XML, with each element qualified by the namespace given on the class.
' Every setter stores into its own private backing field and then calls RaisePropertyChanged with
' the property's own name, so listeners hear about each assignment. Each value-type member is
' paired with a Boolean ...Specified property that XmlSerializer checks before writing the
' element, so an absent value can be told apart from zero or a default date. Elements are written
' in the sequence set by each Order argument, from 0 up to 62. No property computes, validates or
' links to another; every value is kept exactly as assigned or read.
Namespace SNorsano

    ''' <summary>
    ''' The namespace in XmlTypeAttribute qualifies every child element of this type, so it must
    ''' match the namespace the incoming XML uses, or XmlSerializer will not match elements to these
    ''' properties. DebuggerStepThrough makes the debugger skip over the accessors below, and
    ''' DesignerCategory("code") opens the class in code view instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")> _
    Public Class UsedVehiclePurchaseInvoiceCancelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields hold Nothing until they are assigned or deserialized. For the properties
        ''' marked IsNullable, a Nothing value is written as an empty element carrying xsi:nil, not
        ''' left out.
        ''' </summary>
        Private adviserNameField As String

        Private advisorCodeField As String

        ''' <summary>
        ''' A Double defaults to 0, so the number alone can't show that it is absent. The matching
        ''' amountIncludingVATFieldSpecified flag records whether the value was received or should
        ''' be sent.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' Starts False, so a new object writes no AmountIncludingVAT element, even after an amount
        ''' is assigned, until this flag is set to True as well.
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
        ''' Date fields start at Date.MinValue. The Specified flag beside each one keeps that
        ''' placeholder from going out as if it were a real date.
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
        ''' Long, unlike the Integer orderLineNoField, so document line numbers have the full 64-bit
        ''' range.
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
        ''' Stored as a Short, not a Boolean, so the element carries a 16-bit number and any value
        ''' in that range is kept, not only 0 and 1.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private itemDescriptionField As String

        Private itemNoField As String

        Private makeCodeField As String

        Private mileageField As Double

        Private mileageFieldSpecified As Boolean

        Private modelCodeField As String

        ''' <summary>
        ''' An Integer with its own flag, so a model year of 0 and a missing model year stay
        ''' distinct.
        ''' </summary>
        Private modelYearField As Integer

        Private modelYearFieldSpecified As Boolean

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

        Private purchLicenseNoField As String

        Private purchTypeField As String

        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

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

        Private uCMakeCodeField As String

        Private uCModelCodeField As String

        Private uCSeriesCodeField As String

        Private userIDField As String

        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vendorInvoiceNoField As String

        ''' <summary>
        ''' The last backing field. Its property has the highest Order, 62, so its element is
        ''' written last.
        ''' </summary>
        Private vendorOrderNoField As String

        ''' <summary>
        ''' Order fixes where this element appears in the written XML: XmlSerializer emits elements
        ''' in ascending Order, and once any member sets Order every serialized member must set it,
        ''' so a new property also needs a unique Order. The property name is the element name
        ''' because no ElementName is given, so renaming the property changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property AdviserName() As String
            Get
                ' Returns the stored field with no default or trimming. Nothing comes back if the
                ' element was missing or nil.
                Return Me.adviserNameField
            End Get
            Set
                ' The value is stored before notifying, so a handler that reads AdviserName inside
                ' PropertyChanged already sees the new value.
                Me.adviserNameField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True here as well, so clearing AdvisorCode to Nothing still sends an
        ''' element, marked nil, rather than dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = value
                ' This literal must match the property name exactly, because listeners compare
                ' against it. A misspelling still compiles, and listeners then never hear about
                ' the property.
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property

        ''' <summary>
        ''' No IsNullable, because a Double can't be Nothing; AmountIncludingVATSpecified decides
        ''' whether the element is written instead. Example: AmountIncludingVAT = 0 with the flag
        ''' False writes no element, and with the flag True writes the element holding 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property AmountIncludingVAT() As Double
            Get
                ' When the element is missing from the input, this still returns 0. Check
                ' AmountIncludingVATSpecified before treating a zero as a real amount.
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = value
                ' Assigning the amount does not set AmountIncludingVATSpecified. Callers building
                ' an object must set both, or the amount is left out of the XML with no error.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore stops the flag from being written as an element of its own. XmlSerializer
        ''' still finds it by its Specified suffix, uses it to decide whether AmountIncludingVAT is
        ''' written, and sets it True when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' Flag changes notify under their own name, so a listener watching only
                ' AmountIncludingVAT does not hear the flag change.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Doubles are written through XmlConvert with invariant formatting. For example, 1234.5
        ''' goes out as 1234.5 whatever the local decimal separator, and NaN and positive infinity
        ''' go out as NaN and INF.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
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
        ''' Independent of AmountIncludingVATSpecified, so either amount can be sent while the other
        ''' is omitted.
        ''' </summary>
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
        ''' Strings have no Specified flag: whether Area is sent depends only on its value, and with
        ''' IsNullable a Nothing still produces a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)> _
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
        ''' BranchCode is stored as given; the class does not check it against Area or any other
        ''' field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)> _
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
        ''' Nothing ties CostPerUnit, Quantity and TotalCost together. Each is stored exactly as
        ''' assigned, so with CostPerUnit 50 and Quantity 2, TotalCost stays whatever was last set,
        ''' not 100.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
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
        ''' Like every Specified flag here, this starts False after New and is set True by
        ''' XmlSerializer only when a CostPerUnit element actually appears in the input.
        ''' </summary>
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

        ''' <summary>
        ''' The ACY variant is a separate Double with its own flag; it is never converted from
        ''' CostPerUnit inside this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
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
        ''' Written in xs:dateTime form. The time-zone part depends on the Kind of the assigned
        ''' value: a UTC value gets a Z suffix, a local value gets an offset, and an unspecified
        ''' value gets neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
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
        ''' While this is False, the default Date.MinValue in CreationDate is never sent. Set it
        ''' True only after assigning a real creation date.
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

        ''' <summary>
        ''' Currency is free text, and nothing here checks it against CurrencyFactor or the ACY
        ''' amounts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)> _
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
        ''' CurrencyFactor is only stored. No property multiplies or divides by it, so the ACY
        ''' amounts are not derived from it and must be assigned separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                Me.currencyFactorField = value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property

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

        ''' <summary>
        ''' CustomEntryDate follows the same rule as CreationDate: its default Date.MinValue is sent
        ''' only if CustomEntryDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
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
        ''' The custom entry date and the custom receipt date each have their own flag, so either
        ''' can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' CustomEntryNo sits between the two custom date elements in Order, so reordering these
        ''' properties changes the element sequence in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)> _
        Public Property CustomEntryNo() As String
            Get
                Return Me.customEntryNoField
            End Get
            Set
                Me.customEntryNoField = value
                Me.RaisePropertyChanged("CustomEntryNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property CustomReceiptDate() As Date
            Get
                Return Me.customReceiptDateField
            End Get
            Set
                Me.customReceiptDateField = value
                Me.RaisePropertyChanged("CustomReceiptDate")
            End Set
        End Property

        ''' <summary>
        ''' A flag set to True with CustomReceiptDate left at its default sends Date.MinValue as a
        ''' real value, so set the date before setting this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomReceiptDateSpecified() As Boolean
            Get
                Return Me.customReceiptDateFieldSpecified
            End Get
            Set
                Me.customReceiptDateFieldSpecified = value
                Me.RaisePropertyChanged("CustomReceiptDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)> _
        Public Property CustomReceiptNo() As String
            Get
                Return Me.customReceiptNoField
            End Get
            Set
                Me.customReceiptNoField = value
                Me.RaisePropertyChanged("CustomReceiptNo")
            End Set
        End Property

        ''' <summary>
        ''' CustomReceiptOffice is a plain string and is not checked against CustomReceiptNo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=15)> _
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
        ''' CustomerVendorNo and CustomerVendorType are separate elements, and nothing requires both
        ''' to be set together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)> _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)> _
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
        ''' DbName is handled like every other string here: it is stored, serialized and announced,
        ''' and nothing else uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=18)> _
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
        ''' DetailId, like HeaderId at Order 28, is a string rather than a number, so identifiers
        ''' keep leading zeros and letters exactly as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)> _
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
        ''' DiscountAmount is stored independently of DiscountRate at Order 22, so an amount of 0
        ''' with a rate of 10 is kept exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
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

        ''' <summary>
        ''' Sent only when DiscountAmountACYSpecified is True, whatever value has been assigned
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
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

        ''' <summary>
        ''' No calculation connects DiscountRate to any amount; the rate is only carried along.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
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
        ''' DocumentLineNo is Long while OrderLineNo is Integer. Reading an OrderLineNo element
        ''' above 2147483647 makes XmlSerializer throw, but the same number is accepted here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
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
        ''' DocumentNo has no relation to DocumentLineNo enforced here; either can be set alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=24)> _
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
        ''' EngineNo is stored and written unchanged, with no format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=25)> _
        Public Property EngineNo() As String
            Get
                Return Me.engineNoField
            End Get
            Set
                Me.engineNoField = value
                Me.RaisePropertyChanged("EngineNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=26)> _
        Public Property ExchangeCustomerCode() As String
            Get
                Return Me.exchangeCustomerCodeField
            End Get
            Set
                Me.exchangeCustomerCodeField = value
                Me.RaisePropertyChanged("ExchangeCustomerCode")
            End Set
        End Property

        ''' <summary>
        ''' ExchangeMakeCode and ExchangeCustomerCode are independent strings, and neither is
        ''' required when the other is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=27)> _
        Public Property ExchangeMakeCode() As String
            Get
                Return Me.exchangeMakeCodeField
            End Get
            Set
                Me.exchangeMakeCodeField = value
                Me.RaisePropertyChanged("ExchangeMakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)> _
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
        ''' IntegrationKey is the one string element without IsNullable. When it is Nothing the
        ''' element is left out entirely rather than written as nil, so the receiving side sees it
        ''' as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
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
        ''' IsCancel defaults to 0, and that 0 is written only when IsCancelSpecified is True.
        ''' Leaving the flag False omits the element instead of sending 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property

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

        ''' <summary>
        ''' Same pattern as IsCancel: a Short value with its own flag, sent only when
        ''' IsReverseRecordSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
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

        ''' <summary>
        ''' ItemDescription and ItemNo are separate strings, and neither is looked up from the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=32)> _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=33)> _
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
        ''' MakeCode is independent of UCMakeCode at Order 55; both can hold different values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=34)> _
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
        ''' Mileage is a Double, so fractional readings are kept. Nothing rejects negative values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)> _
        Public Property Mileage() As Double
            Get
                Return Me.mileageField
            End Get
            Set
                Me.mileageField = value
                Me.RaisePropertyChanged("Mileage")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property MileageSpecified() As Boolean
            Get
                Return Me.mileageFieldSpecified
            End Get
            Set
                Me.mileageFieldSpecified = value
                Me.RaisePropertyChanged("MileageSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=36)> _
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
        ''' Example: ModelYear = 0 with ModelYearSpecified False writes nothing, and with the flag
        ''' True writes an element holding 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
        Public Property ModelYear() As Integer
            Get
                Return Me.modelYearField
            End Get
            Set
                Me.modelYearField = value
                Me.RaisePropertyChanged("ModelYear")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ModelYearSpecified() As Boolean
            Get
                Return Me.modelYearFieldSpecified
            End Get
            Set
                Me.modelYearFieldSpecified = value
                Me.RaisePropertyChanged("ModelYearSpecified")
            End Set
        End Property

        ''' <summary>
        ''' NetAmount is not derived from Quantity, PricePerUnit or DiscountAmount; it holds only
        ''' what was assigned or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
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
        ''' NetAmountACY is sent only when NetAmountACYSpecified is True, independently of
        ''' NetAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)> _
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

        ''' <summary>
        ''' OrderLineNo is an Integer. An input value outside the 32-bit range fails while reading
        ''' rather than being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
        Public Property OrderLineNo() As Integer
            Get
                Return Me.orderLineNoField
            End Get
            Set
                Me.orderLineNoField = value
                Me.RaisePropertyChanged("OrderLineNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' OrderNo is a separate element from VendorOrderNo at Order 62, and the two are never
        ''' compared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=41)> _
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
        ''' PartType is free text; no list of allowed values is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=42)> _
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
        ''' PostingDate needs PostingDateSpecified set to True to be written; otherwise it is left
        ''' out even if assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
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

        ''' <summary>
        ''' PricePerUnit and CostPerUnit are distinct elements, and neither is computed from the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)> _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=45)> _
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
        ''' PurchLicenseNo and SalesLicenseNo at Order 50 are kept apart, and both are optional
        ''' strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=46)> _
        Public Property PurchLicenseNo() As String
            Get
                Return Me.purchLicenseNoField
            End Get
            Set
                Me.purchLicenseNoField = value
                Me.RaisePropertyChanged("PurchLicenseNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=47)> _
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
        ''' Quantity is a Double, so a value such as 0.5 is kept. Nothing rounds it or rejects zero
        ''' or negative values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)> _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property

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

        ''' <summary>
        ''' SaleWithRent is an Integer with a flag, so its 0 default goes out only when
        ''' SaleWithRentSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)> _
        Public Property SaleWithRent() As Integer
            Get
                Return Me.saleWithRentField
            End Get
            Set
                Me.saleWithRentField = value
                Me.RaisePropertyChanged("SaleWithRent")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SaleWithRentSpecified() As Boolean
            Get
                Return Me.saleWithRentFieldSpecified
            End Get
            Set
                Me.saleWithRentFieldSpecified = value
                Me.RaisePropertyChanged("SaleWithRentSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=50)> _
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
        ''' TotalCost is stored as assigned; it is not recalculated when CostPerUnit or Quantity
        ''' changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)> _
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

        ''' <summary>
        ''' TotalCostACY has its own flag and is never converted from TotalCost through
        ''' CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)> _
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
        ''' TotalPrice is stored as assigned, not multiplied out from PricePerUnit and Quantity.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)> _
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

        ''' <summary>
        ''' TotalPriceACY is sent only when TotalPriceACYSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)> _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property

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
        ''' UCMakeCode, UCModelCode and UCSeriesCode are three separate strings, with no link to
        ''' MakeCode or ModelCode.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=55)> _
        Public Property UCMakeCode() As String
            Get
                Return Me.uCMakeCodeField
            End Get
            Set
                Me.uCMakeCodeField = value
                Me.RaisePropertyChanged("UCMakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=56)> _
        Public Property UCModelCode() As String
            Get
                Return Me.uCModelCodeField
            End Get
            Set
                Me.uCModelCodeField = value
                Me.RaisePropertyChanged("UCModelCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=57)> _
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
        ''' UserID is written as given, and a Nothing value becomes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=58)> _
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
        ''' VIN has no length or format check; any string is stored and written as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=59)> _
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
        ''' VatRatio is never applied. With NetAmount 100 and VatRatio 18, AmountIncludingVAT stays
        ''' whatever was last assigned, not 118.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)> _
        Public Property VatRatio() As Double
            Get
                Return Me.vatRatioField
            End Get
            Set
                Me.vatRatioField = value
                Me.RaisePropertyChanged("VatRatio")
            End Set
        End Property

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
        ''' VendorInvoiceNo is independent of DocumentNo, and no pairing between them is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=61)> _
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
        ''' The highest Order, so this element closes the sequence. A new property would take Order
        ''' 63 to be written after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=62)> _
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
        ''' The event required by INotifyPropertyChanged. Handlers get this object as sender and the
        ''' property name in the arguments, and an attached handler is called on every later
        ''' assignment until it is removed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications for members it adds; every setter
        ''' above goes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. A handler's exception comes back out of the setter that triggered it,
            ' after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
