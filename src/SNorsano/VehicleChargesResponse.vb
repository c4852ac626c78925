' Holds one vehicle-charge record as a data object that XmlSerializer maps to and from XML
' elements in the data-contract namespace named on the class. Each value sits in a private backing
' field behind a public property. Every setter stores the value and then raises PropertyChanged
' with that property's name. Each property of a value type has a Boolean partner named with a
' Specified suffix, which XmlSerializer checks before writing the element and sets when it reads
' one. No property computes, checks or limits another, so amounts, rates and totals stay exactly
' as assigned.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano

    ''' <summary>
    ''' XmlType places the class in the data-contract namespace, and every element it writes or
    ''' reads takes that namespace. Because no ElementName is set on any member, each element name
    ''' is the property name exactly as spelled, so renaming a property changes the XML contract.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") makes the designer open the file as code. Implementing
    ''' INotifyPropertyChanged lets data binding and other listeners track each assignment through
    ''' the event declared at the end of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class VehicleChargesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for AdviserCode. Like every string field here, it is Nothing until a value
        ''' is assigned or read from XML.
        ''' </summary>
        Private adviserCodeField As String

        ''' <summary>
        ''' Holds the AmountIncludingVAT value. A Double defaults to 0, so a stored 0 alone cannot
        ''' tell "absent" from "zero"; the Specified field below carries that distinction.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' Set to True when AmountIncludingVAT should be written, and set by the serializer when
        ''' the element is read. With a value of 118.5 and this flag False, no AmountIncludingVAT
        ''' element appears in the output.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        Private amountIncludingVATACYField As Double

        Private amountIncludingVATACYFieldSpecified As Boolean

        Private areaField As String

        Private branchCodeField As String

        Private codeField As String

        ''' <summary>
        ''' A Date defaults to Date.MinValue, so CreationDate holds that value whenever the element
        ''' was absent. CreationDateSpecified is then False.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        Private customerVendorNoField As String

        Private customerVendorTypeField As String

        Private dbNameField As String

        ''' <summary>
        ''' The field and the property both keep the spelling Deparment. The element name on the
        ''' wire follows that spelling.
        ''' </summary>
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
        ''' DocumentLineNo is stored as Long while OrderLineNo is stored as Integer. The two line
        ''' numbers therefore accept different ranges when read from XML.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private headerIdField As String

        ''' <summary>
        ''' IntegrationKey is the only string whose element lacks IsNullable. A Nothing value here
        ''' drops the element entirely instead of writing it as nil.
        ''' </summary>
        Private integrationKeyField As String

        ''' <summary>
        ''' IsCancel, IsReverseRecord, Period and Type are Short and IsEInvoice is Integer. No code
        ''' converts them to Boolean or restricts them to particular values.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isEInvoiceField As Integer

        Private isEInvoiceFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private modelCodeField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderLineNoField As Integer

        Private orderLineNoFieldSpecified As Boolean

        Private orderNoField As String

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
        ''' IsNullable:=True makes a Nothing value serialize as an empty element marked xsi:nil
        ''' rather than being left out. An element read with xsi:nil comes back as Nothing. Order:=0
        ''' puts this element first, and the numbers rise through the properties in the same
        ''' alphabetical order as their names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
        Public Property AdviserCode() As String
            Get
                Return Me.adviserCodeField
            End Get
            Set
                ' The field is written before the event is raised. A handler that reads
                ' AdviserCode in response therefore already sees the new value.
                Me.adviserCodeField = value
                ' The name is a string literal, so renaming the property without updating this
                ' text would announce a name no binding matches. There is no comparison with the
                ' old value, so assigning the same string again still raises the event.
                Me.RaisePropertyChanged("AdviserCode")
            End Set
        End Property

        ''' <summary>
        ''' When serializing, this element is written only if AmountIncludingVATSpecified is True.
        ''' Assigning a value here does not set that flag, so callers building a record must set
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = value
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
        ''' property-name-plus-Specified naming pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored amount untouched. Setting it to False hides
                ' the element on output but does not reset AmountIncludingVAT to 0.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This value is kept independently of AmountIncludingVAT and of CurrencyFactor; nothing
        ''' multiplies one by the other. For example, setting AmountIncludingVAT to 200 leaves this
        ''' at its previous value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' Area, BranchCode and Code follow the same nullable-string pattern as AdviserCode, at
        ''' orders 3, 4 and 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property

        ''' <summary>
        ''' The Date is written as an xs:dateTime. The serializer formats it according to the
        ''' value's Kind, so local and UTC values can produce different text for the same clock
        ''' time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        ''' Default False, so a freshly constructed record omits CreationDate on output unless this
        ''' flag is set.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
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
        ''' CurrencyFactor is stored as given. No property here applies it to convert between an
        ''' amount and its ACY counterpart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
        ''' As with the other flags, a factor that is assigned but left unflagged is not written at
        ''' all.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)>  _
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
        ''' The element name is DeparmentCode, with this spelling. Correcting the property name
        ''' would rename the element and break matching with XML that uses the current name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>  _
        Public Property DeparmentCode() As String
            Get
                Return Me.deparmentCodeField
            End Get
            Set
                Me.deparmentCodeField = value
                Me.RaisePropertyChanged("DeparmentCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=13)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>  _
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
        ''' DiscountAmount, DiscountAmountACY and DiscountRate are three independent values. Setting
        ''' DiscountRate to 10 with a TotalPrice of 500 does not produce a DiscountAmount of 50,
        ''' because no code derives one from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' Each Specified flag is tied to its own value only; setting DiscountAmountSpecified does
        ''' not mark the ACY amount or the rate as present.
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' Element order 18 sits between DiscountRate at 17 and DocumentNo at 19. A new member must
        ''' be given an Order that keeps this sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' When DocumentLineNo is missing from the incoming XML, this flag stays False and the
        ''' property stays 0.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>  _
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
        ''' Without IsNullable, a Nothing IntegrationKey is omitted on output. An empty element on
        ''' input reads back as an empty string rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        ''' Read and written as a short integer. A value in the XML outside the Short range makes
        ''' deserialization fail rather than being clipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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
        ''' IsEInvoice is an Integer, unlike the Short used by IsCancel and IsReverseRecord. Each
        ''' accepts its own type's range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property IsEInvoice() As Integer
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
        ''' Stored independently of ReverseOf; setting one does not fill in or clear the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=25)>  _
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
        ''' NetAmount is not derived from TotalPrice, DiscountAmount or VatRatio. Each value arrives
        ''' or is assigned on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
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
        ''' Integer-typed, so an incoming order line number above Integer.MaxValue cannot be read
        ''' into this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=29)>  _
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
        ''' Period follows the same Short-plus-flag pattern as IsCancel, at order 30.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property Period() As Short
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
                Me.RaisePropertyChanged("Period")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PeriodSpecified() As Boolean
            Get
                Return Me.periodFieldSpecified
            End Get
            Set
                Me.periodFieldSpecified = value
                Me.RaisePropertyChanged("PeriodSpecified")
            End Set
        End Property

        ''' <summary>
        ''' PostingDate is independent of CreationDate. As with CreationDate, an absent element
        ''' leaves Date.MinValue with its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        ''' Quantity is a Double, so fractional quantities are kept as they are. No code multiplies
        ''' it by any price.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
        ''' ReverseOf is a nullable string written at order 33, between Quantity and TotalCost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=33)>  _
        Public Property ReverseOf() As String
            Get
                Return Me.reverseOfField
            End Get
            Set
                Me.reverseOfField = value
                Me.RaisePropertyChanged("ReverseOf")
            End Set
        End Property

        ''' <summary>
        ''' TotalCost and TotalPrice, together with their ACY versions, are four separate stored
        ''' values, each with its own Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        ''' The property named Type is a Short and is written as the element Type at order 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property Type() As Short
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        ''' <summary>
        ''' Setting Type without setting this flag leaves the element out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
                Me.RaisePropertyChanged("TypeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' UserID, VIN, VehicleMakeCode, VendorInvoiceNo and VendorOrderNo are nullable strings
        ''' that close the sequence at orders 39 to 44.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=39)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=40)>  _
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
        ''' VatRatio is stored as given. AmountIncludingVAT is not recomputed from NetAmount and
        ''' this ratio when either one changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=42)>  _
        Public Property VehicleMakeCode() As String
            Get
                Return Me.vehicleMakeCodeField
            End Get
            Set
                Me.vehicleMakeCodeField = value
                Me.RaisePropertyChanged("VehicleMakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=43)>  _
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
        ''' This is the last element, at order 44. A member added after it would need order 45 to
        ''' stay at the end of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=44)>  _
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
        ''' Listeners receive the sender and the property name. Flag properties report their own
        ''' names, such as AmountIncludingVATSpecified, separately from their values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in the class calls this. Because it is Protected, a derived class can raise
        ''' the event for names of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so assignments made before
            ' anyone subscribes raise no events and throw no errors.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
