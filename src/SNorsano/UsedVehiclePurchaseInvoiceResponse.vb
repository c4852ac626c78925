Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' Each XML element name is the property name itself, because no ElementName is given. Renaming
    ''' a property, even to correct a spelling such as DeparmentCode, renames its element, and the
    ''' incoming value is then no longer read into it. Elements are looked up in the namespace set
    ''' on XmlType below. An element in another namespace is treated as unknown and skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class UsedVehiclePurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields start as Nothing and stay Nothing when their element is missing from the
        ''' response. Callers must test for Nothing before using text such as VIN, InvoiceNo or
        ''' DocumentNo.
        ''' </summary>
        Private adviserNameField As String
        
        ''' <summary>
        ''' Like every field here, advisorCodeField is written only by its own property setter, so
        ''' each change made through the public properties raises PropertyChanged. Code added inside
        ''' this class that assigns a field directly skips that notification, and bound controls
        ''' keep showing the old value.
        ''' </summary>
        Private advisorCodeField As String
        
        ''' <summary>
        ''' Every value-type field in this class is paired with a ...FieldSpecified flag. Both a
        ''' missing element and an element that was never set leave the value at 0, or at
        ''' Date.MinValue for dates. The flag is therefore the only way to tell a real zero from an
        ''' absent value.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' Each ...FieldSpecified starts False in a new instance, and no value setter in this class
        ''' touches it. Assigning AmountIncludingVAT therefore leaves this flag False. The pair only
        ''' changes together when XmlSerializer reads the element or a caller sets both.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        ''' <summary>
        ''' This value is kept apart from amountIncludingVATField. Assigning AmountIncludingVAT
        ''' leaves it as it was, and reading the XML fills each one from its own element.
        ''' </summary>
        Private amountIncludingVATACYField As Double
        
        ''' <summary>
        ''' The flag is tied to its value by name alone: XmlSerializer looks for a Boolean property
        ''' called AmountIncludingVATACYSpecified next to AmountIncludingVATACY. Renaming one
        ''' without the other breaks the pairing, and the amount is then always written, 0 included.
        ''' </summary>
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' An element that is present but empty and carries no xsi:nil, such as an empty Area
        ''' element, reads as an empty string rather than Nothing. A test for Nothing alone
        ''' therefore misses a blank Area, while String.IsNullOrEmpty covers both cases.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' Amounts are binary floating point, so decimal fractions are only approximate: adding 0.1
        ''' ten times gives 0.9999999999999999, not 1. Compare CostPerUnit and the other amounts
        ''' after rounding or within a tolerance rather than with =.
        ''' </summary>
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date fields hold Date.MinValue until their element is read. Treat that value as "not
        ''' sent" only together with the matching ...FieldSpecified flag, because a date read from
        ''' the XML can in principle equal it too.
        ''' </summary>
        Private creationDateField As Date
        
        ''' <summary>
        ''' When this flag is False after a read, CreationDate still returns Date.MinValue. Showing
        ''' the date without checking the flag therefore displays the year 1 instead of a blank.
        ''' </summary>
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' A missing CurrencyFactor element leaves 0 here. Dividing a Double by it raises no
        ''' exception: 100 / 0 gives positive infinity and 0 / 0 gives NaN. Code that converts
        ''' amounts with this factor should check CurrencyFactorSpecified and a non-zero value
        ''' first, or the bad result passes on unnoticed.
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
        
        ''' <summary>
        ''' CustomerVendorNo and CustomerVendorType are independent strings. Nothing here checks
        ''' that the type is one of a fixed set or that the number matches it.
        ''' </summary>
        Private customerVendorTypeField As String
        
        Private dbNameField As String
        
        ''' <summary>
        ''' Only the public property name shapes the XML, so this private field can be renamed
        ''' without changing what is read or written.
        ''' </summary>
        Private deparmentCodeField As String
        
        ''' <summary>
        ''' Identifiers such as DetailId and HeaderId are text, so ordering them uses string
        ''' comparison, in which "10" sorts before "9". Convert them first when a numeric order is
        ''' needed, and expect values that are not numbers at all.
        ''' </summary>
        Private detailIdField As String
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' DocumentLineNo is the only Long field. OrderLineNo, IsUsedCar and SaleWithRent are
        ''' Integer, and IsCancel and IsReverseRecord are Short. A number that fits one of these
        ''' types can overflow another. An out-of-range value makes the whole read fail rather than
        ''' being truncated.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private exchangeCustomerCodeField As String
        
        Private exchangeMakeCodeField As String
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' InvoiceNo, PrintedInvoiceNo and VendorInvoiceNo are three separate elements. This class
        ''' never copies one into another or checks that they agree.
        ''' </summary>
        Private invoiceNoField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767. XML text of 40000 reads into IsUsedCar, an Integer, but
        ''' makes the whole read fail when it appears in IsCancel.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' Any Integer is kept as it arrives, so tests can disagree on unusual values. For
        ''' IsUsedCar = 2, a check IsUsedCar = 1 is False while IsUsedCar &lt;&gt; 0 is True. Every
        ''' place that tests the value should use the same convention.
        ''' </summary>
        Private isUsedCarField As Integer
        
        Private isUsedCarFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemNoField As String
        
        Private locationCodeField As String
        
        Private makeCodeField As String
        
        ''' <summary>
        ''' Text such as INF, -INF or NaN is valid xs:double, so it reads into Mileage as infinity
        ''' or NaN rather than failing the read. A NaN compares unequal to everything, itself
        ''' included, so a range check such as Mileage &lt; 0 is False for it.
        ''' </summary>
        Private mileageField As Double
        
        Private mileageFieldSpecified As Boolean
        
        Private modelCodeField As String
        
        Private modelYearField As String
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer tops out at 2147483647. A line number of 3000000000 fits DocumentLineNo, a Long,
        ''' but makes the read fail when it appears in OrderLineNo.
        ''' </summary>
        Private orderLineNoField As Integer
        
        Private orderLineNoFieldSpecified As Boolean
        
        Private orderNoField As String
        
        Private partTypeField As String
        
        ''' <summary>
        ''' On reading, text ending in Z gives a Utc value, text with an offset is converted to
        ''' local time, and text with neither gives Unspecified. Bring two dates to one Kind before
        ''' comparing them.
        ''' </summary>
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private pricePerUnitField As Double
        
        Private pricePerUnitFieldSpecified As Boolean
        
        Private pricePerUnitACYField As Double
        
        Private pricePerUnitACYFieldSpecified As Boolean
        
        Private printedInvoiceNoField As String
        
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
        
        ''' <summary>
        ''' XML names are case-sensitive, so only an element spelled exactly UCMakeCode fills this
        ''' field. One named UcMakeCode is treated as unknown, and the field stays Nothing.
        ''' </summary>
        Private uCMakeCodeField As String
        
        Private uCModelCodeField As String
        
        Private uCSeriesCodeField As String
        
        Private userIDField As String
        
        ''' <summary>
        ''' The element name is VIN in capitals, matching the property, so Vin or vin would be
        ''' skipped as unknown. Nothing here checks the length or characters of the value.
        ''' </summary>
        Private vINField As String
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vendorInvoiceNoField As String
        
        Private vendorOrderNoField As String
        
        ''' <summary>
        ''' IsNullable:=True means an element marked xsi:nil="true" reads back as Nothing. When
        ''' writing, a Nothing value is still emitted as an empty element carrying xsi:nil rather
        ''' than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserName() As String
            Get
                ' Getters only return the field. Reading a property never raises PropertyChanged
                ' and never consults a Specified flag, so a value-type property reads as 0 or
                ' Date.MinValue whether or not its element arrived.
                Return Me.adviserNameField
            End Get
            Set
                ' The setter does no trimming or validation. Any string, including an empty one or
                ' Nothing, is stored as given and written back out unchanged.
                Me.adviserNameField = value
                ' The event names only AdviserName and carries neither the old nor the new value.
                ' A handler that needs the previous value must have kept it before the assignment.
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = value
                ' XmlSerializer creates the instance and assigns through these setters before any
                ' caller can subscribe. Deserializing a response therefore raises no notifications
                ' to outside handlers, and bindings made afterwards read the final values.
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable here because a Double cannot be Nothing. Whether the element was sent is
        ''' tracked only through AmountIncludingVATSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                ' The number is returned with no rounding to currency digits, so a value read with
                ' three or more decimals keeps all of them.
                Return Me.amountIncludingVATField
            End Get
            Set
                ' The setter stores the value and notifies even when the new value equals the old
                ' one. Repeatedly assigning the same amount makes bound controls refresh each
                ' time.
                Me.amountIncludingVATField = value
                ' This string must match the property name. A misspelled name still raises the
                ' event, but controls bound to AmountIncludingVAT do not refresh.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer sets it to True when it
        ''' reads an AmountIncludingVAT element. When writing, it emits AmountIncludingVAT only
        ''' while the flag is True. Code that fills in the amount for sending must therefore also
        ''' set this flag, or the amount is left out of the XML. The same pairing holds for every
        ''' ...Specified property below.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                ' This getter returns the stored flag only; it is not derived from the amount.
                ' AmountIncludingVAT = 0 with this flag True means a zero that was really sent or
                ' is meant to be sent.
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' Setting the flag alone leaves the amount untouched. A True flag with an amount
                ' that was never assigned sends 0.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 writes AmountIncludingVATACY directly after AmountIncludingVAT. The Specified
        ''' properties take no Order because they are not part of the element sequence.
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
        ''' CostPerUnit and CostPerUnitACY are separate elements with separate Specified flags, so
        ''' one may arrive without the other. Nothing here derives one from the other or checks that
        ''' they agree.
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
                ' Clearing the flag does not reset CostPerUnit. The old number stays readable
                ' through the property while the element is no longer written, so code that treats
                ' an unspecified value as zero must check the flag rather than the number.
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
        ''' Dates go out as xs:dateTime including the time of day, and the writer follows each
        ''' value's Kind. A Utc value ends in Z, a Local value carries the machine's offset, and an
        ''' Unspecified value has no offset, so the same clock time can mean different instants to
        ''' the reader.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CreationDate() As Date
            Get
                ' Date is a value type returned by copy. The only way to change the stored date,
                ' and to raise the notification, is to assign the property.
                Return Me.creationDateField
            End Get
            Set
                ' The setter keeps the Kind of the assigned Date. A value from Date.Now is Local
                ' and one from Date.UtcNow is Utc, so two values with the same clock time
                ' serialize differently when one comes from each.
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
        ''' CurrencyFactor is a stored number only. Changing it does not convert or update any
        ''' amount in this class.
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
                ' Setting this flag True while CustomEntryDate still holds its default writes
                ' Date.MinValue with a zero time, instead of omitting the element.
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
        ''' CustomReceiptOffice takes 15 and CustomerVendorNo 16 because, in ordinal order, capital
        ''' R sorts before lowercase e.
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
        Public Property DeparmentCode() As String
            Get
                Return Me.deparmentCodeField
            End Get
            Set
                ' The notification uses the same spelling as the property, DeparmentCode. A
                ' binding written against a differently spelled name finds no such property here.
                Me.deparmentCodeField = value
                Me.RaisePropertyChanged("DeparmentCode")
            End Set
        End Property
        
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
                ' Negative values are accepted. Nothing here compares DiscountAmount with
                ' TotalPrice or NetAmount before storing it.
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
        ''' DiscountRate, DiscountAmount and DiscountAmountACY are independent elements. Setting one
        ''' never updates the others.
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
        ''' Read as xs:long. A missing element leaves 0 with DocumentLineNoSpecified False, and 0 is
        ''' not otherwise distinguishable from an absent line number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                ' Where Option Strict is Off, as in this file, assigning DocumentLineNo to
                ' OrderLineNo compiles without a cast. The narrowing is checked at run time, so a
                ' value above 2147483647 throws OverflowException instead of being cut short.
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
        ''' After a read, DocumentNo is Nothing both when the element was missing and when it
        ''' carried xsi:nil, so those two cases cannot be told apart from this property.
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
        ''' Unlike the other strings, IntegrationKey has no IsNullable. When writing, a Nothing
        ''' value is left out of the XML entirely rather than written with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                ' An empty string is not Nothing. It still writes an empty IntegrationKey element,
                ' and only Nothing leaves the element out.
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
        ''' IsCancel and IsReverseRecord are Short, and IsUsedCar and SaleWithRent are Integer,
        ''' rather than Boolean. The XML must carry numbers here: text such as "true" fails to parse
        ''' and aborts the read. Nothing here restricts the number to 0 or 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                ' Where Option Strict is Off, a Boolean assigned here converts implicitly: True
                ' becomes -1 and False becomes 0. IsCancel = True therefore writes -1 to the XML,
                ' not 1.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property IsUsedCar() As Integer
            Get
                Return Me.isUsedCarField
            End Get
            Set
                ' Where Option Strict is Off, a Double assigned here is rounded to the nearest
                ' whole number, and ties go to the even one: 2.5 becomes 2 and 3.5 becomes 4.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property LocationCode() As String
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("LocationCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                ' MakeCode and UCMakeCode are separate elements with separate fields. Assigning
                ' one never fills the other.
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property Mileage() As Double
            Get
                Return Me.mileageField
            End Get
            Set
                ' Any Double is accepted, including negative values, NaN and infinity. Nothing
                ' here rejects them before they are written out.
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
        
        ''' <summary>
        ''' ModelYear is text, not a number. Sorting or comparing years needs an explicit
        ''' conversion, and an empty or non-numeric value is accepted as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property ModelYear() As String
            Get
                Return Me.modelYearField
            End Get
            Set
                ' Any text is stored and written as given. A value with a trailing space compares
                ' unequal to the same text without it.
                Me.modelYearField = value
                Me.RaisePropertyChanged("ModelYear")
            End Set
        End Property
        
        ''' <summary>
        ''' NetAmount is stored as received. It is not recalculated from TotalPrice or
        ''' DiscountAmount when those change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                ' Only NetAmount is named in this notification. Controls showing
                ' AmountIncludingVAT, TotalPrice or DiscountAmount are not told to refresh,
                ' because each property raises its own name only.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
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
        ''' PostingDate and the other dates are read from xs:dateTime text. Malformed text fails the
        ''' whole read rather than leaving the date unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                ' A date with a time part keeps that time. Nothing here truncates PostingDate to
                ' midnight, so two postings on the same day can compare unequal.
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
        ''' A Double is written in a form that reads back to the identical value, so reading and
        ''' rewriting a response does not make PricePerUnit drift.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property PrintedInvoiceNo() As String
            Get
                Return Me.printedInvoiceNoField
            End Get
            Set
                Me.printedInvoiceNoField = value
                Me.RaisePropertyChanged("PrintedInvoiceNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property PurchLicenseNo() As String
            Get
                Return Me.purchLicenseNoField
            End Get
            Set
                Me.purchLicenseNoField = value
                Me.RaisePropertyChanged("PurchLicenseNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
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
        ''' Quantity is a Double, so fractional quantities keep their fraction. Zero and negative
        ''' values are accepted as they are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                ' A handler that assigns Quantity again from inside its own Quantity notification
                ' recurses without end, because the setter notifies even when the value is
                ' unchanged. Such a handler needs a comparison or a guard flag.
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
        ''' SaleWithRent takes 53 and SalesLicenseNo 54 because, in ordinal order, capital W sorts
        ''' before lowercase s.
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
        ''' TotalCost is stored as received. This class never recomputes it from Quantity and
        ''' CostPerUnit, so changing Quantity leaves TotalCost as it was.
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
                ' Toggling this flag raises a notification named TotalCostSpecified, not
                ' TotalCost. A control bound to TotalCost therefore does not refresh when only the
                ' flag changes.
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
        ''' TotalPrice, like TotalCost, is independent of Quantity and PricePerUnit here. Keeping
        ''' them consistent is up to whoever sets them.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property UCMakeCode() As String
            Get
                Return Me.uCMakeCodeField
            End Get
            Set
                Me.uCMakeCodeField = value
                Me.RaisePropertyChanged("UCMakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
        Public Property UCModelCode() As String
            Get
                Return Me.uCModelCodeField
            End Get
            Set
                Me.uCModelCodeField = value
                Me.RaisePropertyChanged("UCModelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
        Public Property UCSeriesCode() As String
            Get
                Return Me.uCSeriesCodeField
            End Get
            Set
                Me.uCSeriesCodeField = value
                Me.RaisePropertyChanged("UCSeriesCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                ' Handlers run on the thread that assigns the property. Setting UserID from a
                ' worker thread while a Windows Forms control is bound to it would update that
                ' control off its UI thread, which Windows Forms does not allow, so such
                ' assignments must be marshalled to the UI thread.
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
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
        ''' VatRatio is stored as received. AmountIncludingVAT is not recalculated from it and
        ''' NetAmount when any of them changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=64)>  _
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
        ''' Clearing this flag before writing omits VatRatio from the XML even when VatRatio holds a
        ''' non-zero value.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
        Public Property VendorInvoiceNo() As String
            Get
                Return Me.vendorInvoiceNoField
            End Get
            Set
                Me.vendorInvoiceNoField = value
                Me.RaisePropertyChanged("VendorInvoiceNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                ' With Order 66, VendorOrderNo is the last element written. An element that sorts
                ' after it by name would take 67.
                Me.vendorOrderNoField = value
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets Windows Forms data binding refresh bound
        ''' controls after each setter runs, including the setters of the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. A handler removed on another thread between
            ' the test and the call then cannot turn the call into a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event field is Nothing, and the assignment completes without
            ' notifying anyone.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter, after the field
                ' already holds the new value, so a handler reading the property sees the update.
                ' An exception thrown by a handler propagates out of the setter, and the field
                ' keeps the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
