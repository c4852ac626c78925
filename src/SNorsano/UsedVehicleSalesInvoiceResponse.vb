' Holds one vehicle sales invoice line (VIN, engine, make and model codes, quantities, prices,
' discounts, VAT and SCT figures, customs data) as a flat set of properties that XmlSerializer
' writes and reads as ordered child elements in a fixed XML namespace. Each setter stores the
' value in its private backing field and then calls RaisePropertyChanged with the property's own
' name, so listeners see every assignment, including ones the deserializer makes. Value-typed
' members are paired with Boolean ...Specified properties that decide whether the element is
' written and record whether it was read. No member computes or checks another, so totals, tax
' figures and their ACY counterparts agree only if callers set them that way.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' XmlType places this type's elements in the given XML namespace; child elements in any other
    ''' namespace are not bound, so those properties keep their defaults after a read. Serializable
    ''' permits runtime serialization of the fields, DebuggerStepThrough makes the debugger step
    ''' over these accessors, and DesignerCategory("code") opens the file in the code view rather
    ''' than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class UsedVehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields start as Nothing; because AdviserName's element is nullable, an unset
        ''' value is written as a nil element instead of being left out.
        ''' </summary>
        Private adviserNameField As String
        
        Private advisorCodeField As String
        
        ''' <summary>
        ''' A Double defaults to 0, so the value alone cannot tell an unset amount from a real zero;
        ''' the flag on the next field carries that distinction.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' Read by the serializer through AmountIncludingVATSpecified; it stays False until a
        ''' caller or the deserializer sets it, and assigning the amount never changes it.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept apart from amountIncludingVATField; nothing in the class derives either one from
        ''' the other, from currencyFactorField or from any other member.
        ''' </summary>
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        Private areaField As String
        
        Private branchCodeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue; while its Specified flag is False that default is not
        ''' emitted, so an unset date is missing from the XML rather than written as the minimum
        ''' value.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Stored as received; no property multiplies or divides amounts by it, so changing it
        ''' leaves every ACY figure as it was.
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
        
        Private deparmentCodeField As String
        
        Private detailIdField As String
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only Long in the record, while orderLineNoField is an Integer; copying this value
        ''' into OrderLineNo needs an explicit conversion under Option Strict and overflows for
        ''' values above Integer.MaxValue.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private engineNoField As String
        
        Private exchangeCustomerCodeField As String
        
        Private exchangeMakeCodeField As String
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other string fields, its element is not marked nullable, so Nothing here
        ''' leaves the element out entirely instead of writing it as nil.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Short flags default to 0 and, like the numeric fields, are written only when their
        ''' Specified flag is True; the class gives no meaning to particular values and accepts any
        ''' Short.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isEInvoiceField As Short
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as Integer, unlike the Short flags declared just above, so moving a value between
        ''' this and those needs a conversion and can overflow the Short range.
        ''' </summary>
        Private isUsedCarField As Integer
        
        Private isUsedCarFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private locationCodeField As String
        
        Private makeCodeField As String
        
        ''' <summary>
        ''' No unit or range is enforced; negative or fractional values are stored as given.
        ''' </summary>
        Private mileageField As Double
        
        Private mileageFieldSpecified As Boolean
        
        Private modelCodeField As String
        
        Private modelDescriptionField As String
        
        Private modelYearField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, so its element carries a 32-bit value, while DocumentLineNo's carries 64 bits.
        ''' </summary>
        Private orderLineNoField As Integer
        
        Private orderLineNoFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Stored without scaling or range checks; nothing here fixes whether it holds a fraction
        ''' or a whole-number rate, and no tax amount is computed from it.
        ''' </summary>
        Private sCTRatioField As Double
        
        Private sCTRatioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer rather than Short, like isUsedCarField; values outside the Short range are
        ''' accepted here.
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
        
        ''' <summary>
        ''' The only tax figure without an ACY partner; the VAT amount and every total have one.
        ''' </summary>
        Private vATBaseAmountField As Double
        
        Private vATBaseAmountFieldSpecified As Boolean
        
        Private vINField As String
        
        ''' <summary>
        ''' Declared after vINField, but its place among the XML elements comes from the Order value
        ''' on VatRatio, not from this declaration position.
        ''' </summary>
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vendorInvoiceNoField As String
        
        Private vendorOrderNoField As String
        
        ''' <summary>
        ''' Order 0 starts the element sequence. Once any serialized member of a class has an Order,
        ''' XmlSerializer requires one on every serialized member, so a new property needs its own
        ''' Order, and changing these numbers changes the sequence in which elements are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                ' Returns the stored reference unchanged; no trimming or defaulting, so Nothing
                ' comes back when the element was nil or absent.
                Return Me.adviserNameField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' AdviserName inside PropertyChanged already sees the new value.
                Me.adviserNameField = value
                ' The literal must match the property name exactly; listeners that filter by name
                ' stop seeing changes if the property is renamed and this string is not.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from the property name as spelled, so AdvisorCode and
        ''' AdviserName reach the XML with their differing spellings, and renaming either changes
        ''' the element the other side must send.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' since the setter never compares them.
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double element without IsNullable is written as a plain number; whether it appears at
        ''' all is decided by AmountIncludingVATSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = value
                ' Only AmountIncludingVAT's change is raised; AmountIncludingVATSpecified stays as
                ' it was. Example: setting 118 with the flag False produces no element; after
                ' AmountIncludingVATSpecified = True the output holds the element with 118.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with
        ''' AmountIncludingVAT only through the Specified suffix, so renaming either one breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                ' After a read this is True only if the element was present, so False means the
                ' element was missing, not that the amount is zero.
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' Raises its own notification under the Specified name, separate from the one
                ' raised for the amount.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property AmountIncludingVATACY() As Double
            Get
                Return Me.amountIncludingVATACYField
            End Get
            Set
                ' Assigning the ACY amount leaves AmountIncludingVAT untouched; if only one is set
                ' the pair can read 118 and 0.
                Me.amountIncludingVATACYField = value
                Me.RaisePropertyChanged("AmountIncludingVATACY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATACYSpecified() As Boolean
            Get
                ' Has the same meaning as the flag for the amount but is independent of it, so one
                ' of the pair can be sent while the other is left out.
                Return Me.amountIncludingVATACYFieldSpecified
            End Get
            Set
                Me.amountIncludingVATACYFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATACYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string: Nothing is written as an element carrying xsi:nil="true", and reading
        ''' such an element sets Area back to Nothing rather than to an empty string.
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
        ''' An empty string and Nothing serialize differently: the empty string gives an empty
        ''' element, Nothing gives a nil one.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property CostPerUnit() As Double
            Get
                Return Me.costPerUnitField
            End Get
            Set
                ' No check against Quantity or TotalCost; CostPerUnit 50 with Quantity 2 leaves
                ' TotalCost at whatever it held until it is set to 100 separately.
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
                ' Like every Specified setter, this raises a notification even though the flag
                ' never appears in the XML.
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
                ' Independent of CostPerUnit; the two are not kept in proportion by CurrencyFactor
                ' or anything else here.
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
        ''' Written in the XML dateTime format; the Kind of the assigned Date decides whether a
        ''' time-zone offset is emitted, so Local, Utc and Unspecified values of the same clock time
        ''' produce different text.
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
        ''' An unset date has this flag False and the value Date.MinValue; code that checks only
        ''' CreationDate cannot tell a missing element from that minimum value.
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
        ''' Any string is accepted; it is not checked against a list of codes and does not change
        ''' CurrencyFactor.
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
                ' A factor of 0 is stored like any other number; nothing in the class divides by
                ' it, so no error arises here.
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
        ''' Each date carries its own Specified flag, so the entry date can be sent while the
        ''' receipt date is left out, or the reverse.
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
        ''' Stored alongside CustomEntryDate but not tied to it; a number can be present while the
        ''' date's flag is False.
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
        ''' Same Date behaviour as CreationDate: only written when CustomReceiptDateSpecified is
        ''' True.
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
        
        ''' <summary>
        ''' A nullable string like the neighbouring receipt number; Nothing becomes a nil element.
        ''' </summary>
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
        ''' Read and written as free text; no lookup confirms that the number matches
        ''' CustomerVendorType.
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
        ''' No set of allowed values is checked; any string, including an empty one, is stored.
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
        ''' Travels as an ordinary nullable element like the other strings; the class does not use
        ''' it to pick anything.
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
        ''' The XML element name follows this property name exactly as spelled, so changing the
        ''' spelling changes the element name the other side must use.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
        ''' Stored as a string with no link to HeaderId enforced; two lines can carry the same or
        ''' different header values freely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property DiscountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                ' Setting the amount does not recompute NetAmount, DiscountRate or any total.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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
        ''' Rate and amount are independent; DiscountRate 10 with a PricePerUnit of 200 leaves
        ''' DiscountAmount unchanged until it is set to the matching figure.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' Its element holds a 64-bit integer, wider than OrderLineNo's, so receivers must accept
        ''' values beyond the 32-bit range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
        ''' Nullable like most strings here; a line without a document number is written with a nil
        ''' element, not skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' Stored as given; no format or length check applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
        ''' Independent of ExchangeMakeCode; either can be set without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property ExchangeCustomerCode() As String
            Get
                Return Me.exchangeCustomerCodeField
            End Get
            Set
                Me.exchangeCustomerCodeField = value
                Me.RaisePropertyChanged("ExchangeCustomerCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property ExchangeMakeCode() As String
            Get
                Return Me.exchangeMakeCodeField
            End Get
            Set
                Me.exchangeMakeCodeField = value
                Me.RaisePropertyChanged("ExchangeMakeCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string; nothing here generates or validates it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
        ''' Order 30 without IsNullable: a Nothing key produces no element at all, so the receiving
        ''' side sees it as missing rather than nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
        ''' A Short, written only while IsCancelSpecified is True; with the flag False the element
        ''' is missing even if the value is non-zero.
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
        ''' Same Short and Specified handling as IsCancel; values are not limited to 0 and 1.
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
        ''' Independent of IsCancel; setting one flag does not change the other.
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
        ''' The Integer among the flag-like properties, so its element can carry values outside the
        ''' Short range the others allow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property IsUsedCar() As Integer
            Get
                Return Me.isUsedCarField
            End Get
            Set
                Me.isUsedCarField = value
                Me.RaisePropertyChanged("IsUsedCar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsUsedCarSpecified() As Boolean
            Get
                Return Me.isUsedCarFieldSpecified
            End Get
            Set
                Me.isUsedCarFieldSpecified = value
                Me.RaisePropertyChanged("IsUsedCarSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no length limit imposed here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Not cross-checked against ItemDescription or PartType.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property LocationCode() As String
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("LocationCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Held separately from UCMakeCode and ExchangeMakeCode; the three are never compared.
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
        
        ''' <summary>
        ''' Double, so a fractional mileage is kept as is; the element is sent only when
        ''' MileageSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
        ''' Kept as a string, so no numeric range applies and values such as an empty string are
        ''' accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
        ''' Not derived from TotalPrice and DiscountAmount; e.g. TotalPrice 1000 and DiscountAmount
        ''' 100 leave NetAmount at its old value until it is set to 900.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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
        ''' The ACY net amount has its own Specified flag, so it can be sent while NetAmount is left
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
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
        ''' Integer element, written only while OrderLineNoSpecified is True; a line number of 0
        ''' with the flag True is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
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
        
        ''' <summary>
        ''' Stored without relation to OwnerName; either may be Nothing on its own.
        ''' </summary>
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
        ''' Same Date handling as CreationDate; the posting date is not compared with the creation
        ''' or customs dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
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
        ''' Not multiplied by Quantity anywhere; TotalPrice must be assigned separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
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
        ''' No conversion from PricePerUnit happens; both are stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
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
        ''' A nullable string with no link to SalesLicenseNo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property PurchLicenseNo() As String
            Get
                Return Me.purchLicenseNoField
            End Get
            Set
                Me.purchLicenseNoField = value
                Me.RaisePropertyChanged("PurchLicenseNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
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
        ''' A Double, so fractional quantities are allowed; with QuantitySpecified False no element
        ''' is written and a reader of that XML gets the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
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
        ''' Order 55; written only while SCTRatioSpecified is True, and not used to compute
        ''' TotalSCTAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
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
        ''' Integer flag-like value with its own Specified flag; any Integer is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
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
        ''' Independent of CostPerUnit and Quantity; no total is recomputed when either changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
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
        ''' Kept separate from TotalCost; the ACY value stays unchanged when TotalCost is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=59)>  _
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
        ''' Not checked against PricePerUnit, Quantity or NetAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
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
        ''' Not computed from TotalSCTBaseAmount and SCTRatio; each is stored exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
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
        
        ''' <summary>
        ''' Carries its own Specified flag like the other ACY figures, so it can be sent without
        ''' TotalSCTAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63)>  _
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
        ''' Independent of TotalSCTAmount and of VATBaseAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=64)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=65)>  _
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
        ''' Held separately from MakeCode; the class does not require them to agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
        Public Property UCMakeCode() As String
            Get
                Return Me.uCMakeCodeField
            End Get
            Set
                Me.uCMakeCodeField = value
                Me.RaisePropertyChanged("UCMakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
        Public Property UCModelCode() As String
            Get
                Return Me.uCModelCodeField
            End Get
            Set
                Me.uCModelCodeField = value
                Me.RaisePropertyChanged("UCModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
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
        ''' A plain nullable string; nothing here checks it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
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
        ''' Not derived from VATBaseAmount and VatRatio; VATBaseAmount 1000 with VatRatio 18 leaves
        ''' VATAmount unchanged until it is set to 180.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=70)>  _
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
        
        ''' <summary>
        ''' Stored independently of VATAmount and CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=71)>  _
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
        ''' Its element is sent only when VATBaseAmountSpecified is True, and no ACY counterpart
        ''' exists to keep in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=72)>  _
        Public Property VATBaseAmount() As Double
            Get
                Return Me.vATBaseAmountField
            End Get
            Set
                Me.vATBaseAmountField = value
                Me.RaisePropertyChanged("VATBaseAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VATBaseAmountSpecified() As Boolean
            Get
                Return Me.vATBaseAmountFieldSpecified
            End Get
            Set
                Me.vATBaseAmountFieldSpecified = value
                Me.RaisePropertyChanged("VATBaseAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No length or format check; any string, including an empty one, is stored and sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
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
        ''' Order 74, so it is written after VIN even though it concerns VAT like VATAmount at 70 to
        ''' 72.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=74)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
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
        ''' Order 76 is the last in the sequence; a property added after it would take 77.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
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
        ''' VB keeps the subscribers in a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter after its field is written, with the name of the property that
        ''' changed; Protected, so derived classes can raise the same event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave the call with Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and nothing happens, so setters work on
            ' objects nobody listens to, such as during deserialization.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread in subscription order; an
                ' exception from one leaves the property setter and skips the remaining handlers,
                ' while the field already holds the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
