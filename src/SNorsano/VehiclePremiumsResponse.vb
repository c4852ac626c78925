' Carries one record of a service reply as XML elements that XmlSerializer fills when reading the
' reply and reads back when writing one, while data-bound code watches it through
' INotifyPropertyChanged. Each value lives in a private field, and each public property's setter
' stores into that field and then calls RaisePropertyChanged with the property's own name. Double,
' Long, Integer, Short and Date values travel with a companion Specified flag that decides whether
' the element is written and records whether it was received, whereas strings rely on Nothing. The
' Order values fix the element sequence, and Option Strict Off allows implicit narrowing
' conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")> _
    Partial Public Class VehiclePremiumsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields start as Nothing. Because their properties are marked IsNullable, a
        ''' Nothing value is still written as an empty element flagged xsi:nil rather than being
        ''' dropped from the output.
        ''' </summary>
        Private adviserCodeField As String

        Private adviserNameField As String

        ''' <summary>
        ''' Kept apart from adviserCodeField. The two are distinct elements at Order 0 and Order 2,
        ''' so setting one never changes the other, and a reply may carry either, both or neither.
        ''' </summary>
        Private advisorCodeField As String

        ''' <summary>
        ''' Holds the number only. Whether it takes part in serialization is decided by
        ''' amountIncludingVATFieldSpecified, so a value of 0 here is ambiguous on its own.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' False by default, so a newly built object leaves AmountIncludingVAT out of the XML until
        ''' this flag is set True. After a reply is read, it is True only if the element was
        ''' present, which separates a 0 that was sent from a value that never arrived.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        Private amountIncludingVATACYField As Double

        Private amountIncludingVATACYFieldSpecified As Boolean

        Private areaField As String

        Private branchCodeField As String

        Private codeField As String

        ''' <summary>
        ''' Defaults to Date.MinValue when no CreationDate element arrives. Check
        ''' creationDateFieldSpecified rather than comparing against that default.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        ''' <summary>
        ''' Set independently of customerVendorTypeField; either may be Nothing while the other
        ''' holds a value.
        ''' </summary>
        Private customerVendorNoField As String

        Private customerVendorTypeField As String

        Private dbNameField As String

        Private deparmentCodeField As String

        Private descriptionField As String

        Private detailIdField As String

        Private discountAmountField As Double

        Private discountAmountFieldSpecified As Boolean

        Private discountAmountACYField As Double

        Private discountAmountACYFieldSpecified As Boolean

        Private discountRateField As Double

        Private discountRateFieldSpecified As Boolean

        ''' <summary>
        ''' Long is 64-bit, wider than the Integer used for orderLineNoField. Line numbers above
        ''' 2,147,483,647 fit here, but copying such a value into an Integer throws
        ''' OverflowException at run time under Option Strict Off.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private headerIdField As String

        ''' <summary>
        ''' Its property is the only string property without IsNullable. A Nothing value here
        ''' therefore leaves the IntegrationKey element out entirely instead of writing it as nil.
        ''' </summary>
        Private integrationKeyField As String

        ''' <summary>
        ''' Short holds -32,768 to 32,767. With Option Strict Off, an Integer assigned to IsCancel
        ''' converts implicitly and throws OverflowException at run time if it falls outside that
        ''' range, for example 40000.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        ''' <summary>
        ''' Integer rather than the Short used by isCancelField and isReverseRecordField. Copying
        ''' from Short to Integer always widens, but copying this value into one of those Short
        ''' fields can overflow.
        ''' </summary>
        Private isEInvoiceField As Integer

        Private isEInvoiceFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private modelCodeField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        ''' <summary>
        ''' Integer, while documentLineNoField is Long, so the two line-number fields do not share a
        ''' range.
        ''' </summary>
        Private orderLineNoField As Integer

        Private orderLineNoFieldSpecified As Boolean

        Private orderNoField As String

        ''' <summary>
        ''' Short like typeField. Its own Specified flag lets a Period of 0 that the service sent be
        ''' told apart from an absent element.
        ''' </summary>
        Private periodField As Short

        Private periodFieldSpecified As Boolean

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        Private reverseOfField As String

        Private totalCostField As Double

        Private totalCostFieldSpecified As Boolean

        Private totalCostACYField As Double

        Private totalCostACYFieldSpecified As Boolean

        Private totalPriceField As Double

        Private totalPriceFieldSpecified As Boolean

        Private totalPriceACYField As Double

        Private totalPriceACYFieldSpecified As Boolean

        Private typeField As Short

        Private typeFieldSpecified As Boolean

        Private userIDField As String

        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vehicleMakeCodeField As String

        Private vendorInvoiceNoField As String

        Private vendorOrderNoField As String

        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as an empty AdviserCode element marked
        ''' xsi:nil, and makes such a nil element deserialize back to Nothing. Order 0 places this
        ''' element first. Once any member carries an Order, the serializer requires every
        ''' serialized member to carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property AdviserCode() As String
            Get
                Return Me.adviserCodeField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler reading
                ' AdviserCode inside PropertyChanged sees the new value. No comparison is made, so
                ' the event fires even when the value is unchanged.
                Me.adviserCodeField = Value
                ' The name passed must match the property name exactly, because change listeners
                ' match on this string. XmlSerializer also runs this setter while reading a reply,
                ' so handlers fire once for each element received.
                Me.RaisePropertyChanged("AdviserCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property AdviserName() As String
            Get
                Return Me.adviserNameField
            End Get
            Set
                Me.adviserNameField = Value
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property

        ''' <summary>
        ''' A separate element from AdviserCode despite the similar spelling. The element name comes
        ''' from the property name, so renaming either property changes the XML it reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property AdvisorCode() As String
            Get
                Return Me.advisorCodeField
            End Get
            Set
                Me.advisorCodeField = Value
                Me.RaisePropertyChanged("AdvisorCode")
            End Set
        End Property

        ''' <summary>
        ''' No IsNullable here, because a Double cannot be Nothing. Whether the element appears is
        ''' governed instead by AmountIncludingVATSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = Value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer recognizes the
        ''' name-plus-Specified pattern: it writes AmountIncludingVAT only when this flag is True,
        ''' and sets the flag True when that element is read. Example: AmountIncludingVAT = 118.0
        ''' with this flag left False produces no AmountIncludingVAT element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own PropertyChanged, separate from the value's
                ' event. A listener bound to AmountIncludingVAT is therefore not notified when
                ' only the flag changes.
                Me.amountIncludingVATFieldSpecified = Value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pairing as AmountIncludingVAT. Order 4 places it directly after that
        ''' element, and AmountIncludingVATACYSpecified must be set True for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property AmountIncludingVATACY() As Double
            Get
                Return Me.amountIncludingVATACYField
            End Get
            Set
                Me.amountIncludingVATACYField = Value
                Me.RaisePropertyChanged("AmountIncludingVATACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AmountIncludingVATACYSpecified() As Boolean
            Get
                Return Me.amountIncludingVATACYFieldSpecified
            End Get
            Set
                Me.amountIncludingVATACYFieldSpecified = Value
                Me.RaisePropertyChanged("AmountIncludingVATACYSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)> _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = Value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)> _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = Value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)> _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = Value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property

        ''' <summary>
        ''' A Date with no IsNullable. It is written only when CreationDateSpecified is True, and
        ''' when the element is absent from a reply the property keeps Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = Value
                Me.RaisePropertyChanged("CreationDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CreationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                Me.creationDateFieldSpecified = Value
                Me.RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Currency is a nullable string element at Order 9, while CurrencyFactor after it is a
        ''' Double that needs CurrencyFactorSpecified. The two are set independently, and nothing
        ''' here keeps them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)> _
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = Value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                Me.currencyFactorField = Value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CurrencyFactorSpecified() As Boolean
            Get
                Return Me.currencyFactorFieldSpecified
            End Get
            Set
                Me.currencyFactorFieldSpecified = Value
                Me.RaisePropertyChanged("CurrencyFactorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)> _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = Value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)> _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = Value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=13)> _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = Value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property

        ''' <summary>
        ''' The element name is taken from the property name as spelled here, DeparmentCode.
        ''' Changing the spelling would change the XML element name, so values would no longer be
        ''' read from or written to the existing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)> _
        Public Property DeparmentCode() As String
            Get
                Return Me.deparmentCodeField
            End Get
            Set
                Me.deparmentCodeField = Value
                Me.RaisePropertyChanged("DeparmentCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=15)> _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)> _
        Public Property DetailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = Value
                Me.RaisePropertyChanged("DetailId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property DiscountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = Value
                Me.RaisePropertyChanged("DiscountAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DiscountAmountSpecified() As Boolean
            Get
                Return Me.discountAmountFieldSpecified
            End Get
            Set
                Me.discountAmountFieldSpecified = Value
                Me.RaisePropertyChanged("DiscountAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
        Public Property DiscountAmountACY() As Double
            Get
                Return Me.discountAmountACYField
            End Get
            Set
                Me.discountAmountACYField = Value
                Me.RaisePropertyChanged("DiscountAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DiscountAmountACYSpecified() As Boolean
            Get
                Return Me.discountAmountACYFieldSpecified
            End Get
            Set
                Me.discountAmountACYFieldSpecified = Value
                Me.RaisePropertyChanged("DiscountAmountACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of DiscountAmount. No setter recalculates one from the other, so
        ''' callers must keep them in step themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
        Public Property DiscountRate() As Double
            Get
                Return Me.discountRateField
            End Get
            Set
                Me.discountRateField = Value
                Me.RaisePropertyChanged("DiscountRate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DiscountRateSpecified() As Boolean
            Get
                Return Me.discountRateFieldSpecified
            End Get
            Set
                Me.discountRateFieldSpecified = Value
                Me.RaisePropertyChanged("DiscountRateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long maps to a 64-bit element. With Option Strict Off, an assignment such as
        ''' DocumentLineNo = "12" compiles and converts the string at run time, and throws if the
        ''' text is not numeric.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                Me.documentLineNoField = Value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for DocumentLineNo to be written, even when the number is nonzero. A value
        ''' of 5 with this flag False is still left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentLineNoSpecified() As Boolean
            Get
                Return Me.documentLineNoFieldSpecified
            End Get
            Set
                Me.documentLineNoFieldSpecified = Value
                Me.RaisePropertyChanged("DocumentLineNoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=21)> _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = Value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=22)> _
        Public Property HeaderId() As String
            Get
                Return Me.headerIdField
            End Get
            Set
                Me.headerIdField = Value
                Me.RaisePropertyChanged("HeaderId")
            End Set
        End Property

        ''' <summary>
        ''' Sits at Order 23 but without IsNullable. A Nothing key is left out of the output rather
        ''' than sent as nil, and an absent element leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = Value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property

        ''' <summary>
        ''' A Short-valued element. IsCancelSpecified must be True for it to be sent, and the setter
        ''' checks no range beyond what Short itself allows.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = Value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsCancelSpecified() As Boolean
            Get
                Return Me.isCancelFieldSpecified
            End Get
            Set
                Me.isCancelFieldSpecified = Value
                Me.RaisePropertyChanged("IsCancelSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer-valued element, unlike the Short-valued IsCancel and IsReverseRecord. Its
        ''' Specified flag follows the same rules for writing and reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
        Public Property IsEInvoice() As Integer
            Get
                Return Me.isEInvoiceField
            End Get
            Set
                Me.isEInvoiceField = Value
                Me.RaisePropertyChanged("IsEInvoice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsEInvoiceSpecified() As Boolean
            Get
                Return Me.isEInvoiceFieldSpecified
            End Get
            Set
                Me.isEInvoiceFieldSpecified = Value
                Me.RaisePropertyChanged("IsEInvoiceSpecified")
            End Set
        End Property

        ''' <summary>
        ''' IsReverseRecord and ReverseOf at Order 35 are set separately. The class does not require
        ''' one when the other is filled.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)> _
        Public Property IsReverseRecord() As Short
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                Me.isReverseRecordField = Value
                Me.RaisePropertyChanged("IsReverseRecord")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsReverseRecordSpecified() As Boolean
            Get
                Return Me.isReverseRecordFieldSpecified
            End Get
            Set
                Me.isReverseRecordFieldSpecified = Value
                Me.RaisePropertyChanged("IsReverseRecordSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=27)> _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = Value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property

        ''' <summary>
        ''' NetAmount, AmountIncludingVAT, DiscountAmount and VatRatio are independent stored
        ''' values. No setter derives one from another, so code that changes one must update the
        ''' related ones itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)> _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = Value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NetAmountSpecified() As Boolean
            Get
                Return Me.netAmountFieldSpecified
            End Get
            Set
                Me.netAmountFieldSpecified = Value
                Me.RaisePropertyChanged("NetAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = Value
                Me.RaisePropertyChanged("NetAmountACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NetAmountACYSpecified() As Boolean
            Get
                Return Me.netAmountACYFieldSpecified
            End Get
            Set
                Me.netAmountACYFieldSpecified = Value
                Me.RaisePropertyChanged("NetAmountACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer element, narrower than the Long DocumentLineNo. Assigning that Long to
        ''' OrderLineNo under Option Strict Off throws OverflowException once it exceeds
        ''' 2,147,483,647.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property OrderLineNo() As Integer
            Get
                Return Me.orderLineNoField
            End Get
            Set
                Me.orderLineNoField = Value
                Me.RaisePropertyChanged("OrderLineNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property OrderLineNoSpecified() As Boolean
            Get
                Return Me.orderLineNoFieldSpecified
            End Get
            Set
                Me.orderLineNoFieldSpecified = Value
                Me.RaisePropertyChanged("OrderLineNoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=31)> _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = Value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property

        ''' <summary>
        ''' A Short-valued element at Order 32 with its own Specified flag. A Period of 0 read from
        ''' a reply sets PeriodSpecified True, while a missing element leaves it False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)> _
        Public Property Period() As Short
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = Value
                Me.RaisePropertyChanged("Period")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PeriodSpecified() As Boolean
            Get
                Return Me.periodFieldSpecified
            End Get
            Set
                Me.periodFieldSpecified = Value
                Me.RaisePropertyChanged("PeriodSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written only when PostingDateSpecified is True. Like CreationDate, it falls back to
        ''' Date.MinValue when absent, and this class neither compares nor orders the two dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)> _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = Value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PostingDateSpecified() As Boolean
            Get
                Return Me.postingDateFieldSpecified
            End Get
            Set
                Me.postingDateFieldSpecified = Value
                Me.RaisePropertyChanged("PostingDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Kept as a Double, so fractional quantities such as 1.5 are stored as given. The setter
        ''' does no rounding or sign check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)> _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = Value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property

        ''' <summary>
        ''' Quantity = 0 with this flag True writes a Quantity element holding 0. The same value
        ''' with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = Value
                Me.RaisePropertyChanged("QuantitySpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=35)> _
        Public Property ReverseOf() As String
            Get
                Return Me.reverseOfField
            End Get
            Set
                Me.reverseOfField = Value
                Me.RaisePropertyChanged("ReverseOf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)> _
        Public Property TotalCost() As Double
            Get
                Return Me.totalCostField
            End Get
            Set
                Me.totalCostField = Value
                Me.RaisePropertyChanged("TotalCost")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalCostSpecified() As Boolean
            Get
                Return Me.totalCostFieldSpecified
            End Get
            Set
                Me.totalCostFieldSpecified = Value
                Me.RaisePropertyChanged("TotalCostSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
        Public Property TotalCostACY() As Double
            Get
                Return Me.totalCostACYField
            End Get
            Set
                Me.totalCostACYField = Value
                Me.RaisePropertyChanged("TotalCostACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalCostACYSpecified() As Boolean
            Get
                Return Me.totalCostACYFieldSpecified
            End Get
            Set
                Me.totalCostACYFieldSpecified = Value
                Me.RaisePropertyChanged("TotalCostACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' TotalPrice and TotalCost are each stored as sent, with their own Specified flags. This
        ''' class computes neither from Quantity nor from the net amount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = Value
                Me.RaisePropertyChanged("TotalPrice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalPriceSpecified() As Boolean
            Get
                Return Me.totalPriceFieldSpecified
            End Get
            Set
                Me.totalPriceFieldSpecified = Value
                Me.RaisePropertyChanged("TotalPriceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)> _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = Value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TotalPriceACYSpecified() As Boolean
            Get
                Return Me.totalPriceACYFieldSpecified
            End Get
            Set
                Me.totalPriceACYFieldSpecified = Value
                Me.RaisePropertyChanged("TotalPriceACYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Short-valued element named Type after the property. TypeSpecified must be True for it
        ''' to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
        Public Property Type() As Short
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = Value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = Value
                Me.RaisePropertyChanged("TypeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=41)> _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = Value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property

        ''' <summary>
        ''' A nullable string element. The setter neither validates nor trims its content, so any
        ''' text is stored and sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=42)> _
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                Me.vINField = Value
                Me.RaisePropertyChanged("VIN")
            End Set
        End Property

        ''' <summary>
        ''' Written only when VatRatioSpecified is True. Because 0 is also the default, a ratio of 0
        ''' that should be sent needs the flag set explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
        Public Property VatRatio() As Double
            Get
                Return Me.vatRatioField
            End Get
            Set
                Me.vatRatioField = Value
                Me.RaisePropertyChanged("VatRatio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VatRatioSpecified() As Boolean
            Get
                Return Me.vatRatioFieldSpecified
            End Get
            Set
                Me.vatRatioFieldSpecified = Value
                Me.RaisePropertyChanged("VatRatioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=44)> _
        Public Property VehicleMakeCode() As String
            Get
                Return Me.vehicleMakeCodeField
            End Get
            Set
                Me.vehicleMakeCodeField = Value
                Me.RaisePropertyChanged("VehicleMakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=45)> _
        Public Property VendorInvoiceNo() As String
            Get
                Return Me.vendorInvoiceNoField
            End Get
            Set
                Me.vendorInvoiceNoField = Value
                Me.RaisePropertyChanged("VendorInvoiceNo")
            End Set
        End Property

        ''' <summary>
        ''' Holds the highest Order in the class, 46. A new element added after it needs Order 47 or
        ''' above, and an element with no Order would make the serializer reject the whole type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=46)> _
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = Value
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property

        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. Every property setter goes through
        ''' RaisePropertyChanged rather than raising this event directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so code in other parts of this partial class or in derived classes can
        ''' announce changes through the same event. The name argument is passed through unchecked,
        ''' so a misspelled name notifies listeners about a property that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work before any
            ' binding exists. A new PropertyChangedEventArgs is created on every call, and
            ' handlers run synchronously on the caller's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
