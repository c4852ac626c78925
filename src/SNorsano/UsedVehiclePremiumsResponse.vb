' Holds one response record as a plain data object that the .NET XmlSerializer reads from XML and
' writes back, and that binding code can observe for changes. Each XML element maps to a private
' field behind a public property, and every setter stores the value and then calls
' RaisePropertyChanged with that property's name. Each value-type member (Double, Date, Short,
' Integer, Long) is paired with a Boolean ...Specified property that the serializer checks to
' decide whether the element is present at all. A value therefore travels only when its flag is
' also set. String members have no flag: a Nothing string is written as a nil element, or left out
' in the case of IntegrationKey.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' XmlType puts the class's elements in the contract namespace given here. Incoming XML must
    ''' use that same namespace, or XmlSerializer matches none of its elements and leaves every
    ''' field at its default. DebuggerStepThrough makes the debugger step over these accessors, so
    ''' stopping inside one needs a breakpoint set in it directly. Serializable allows runtime
    ''' serialization of the fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class UsedVehiclePremiumsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold values exactly as they were assigned or deserialized, with no
        ''' validation, trimming or normalisation. Every String field is Nothing until it is set.
        ''' </summary>
        Private adviserCodeField As String
        
        Private adviserNameField As String
        
        ''' <summary>
        ''' AdvisorCode is a separate field and element from AdviserCode. Setting one never changes
        ''' the other, and both can be present in the same record with different values.
        ''' </summary>
        Private advisorCodeField As String
        
        ''' <summary>
        ''' Numeric fields start at 0 and Date fields at Date.MinValue. On its own such a default
        ''' cannot be told apart from a real zero, which is why each of these fields has a companion
        ''' Specified flag.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' False by default, so a new object writes no AmountIncludingVAT element until this flag
        ''' is set to True, whatever value the amount holds.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each ACY field is stored and flagged independently of its counterpart without the
        ''' suffix. Setting NetAmount, for example, leaves NetAmountACY and NetAmountACYSpecified
        ''' untouched.
        ''' </summary>
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        Private areaField As String
        
        Private branchCodeField As String
        
        Private codeField As String
        
        ''' <summary>
        ''' Without its flag set, a CreationDate left at Date.MinValue is simply not written.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' The class does no arithmetic with CurrencyFactor. Amounts and their ACY counterparts are
        ''' kept exactly as given, even when they are not consistent with this factor.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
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
        ''' DocumentLineNo is a Long, while OrderLineNo is an Integer.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private headerIdField As String
        
        ''' <summary>
        ''' The only String member whose element is left out, rather than written as nil, when its
        ''' value is Nothing.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' IsCancel and IsReverseRecord are Short, while IsEInvoice and IsUsedCar are Integer.
        ''' Copying an Integer into one of the Short fields needs CShort under Option Strict, and
        ''' throws OverflowException for values outside -32768 to 32767.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isEInvoiceField As Integer
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private isUsedCarField As Integer
        
        Private isUsedCarFieldSpecified As Boolean
        
        Private lineTypeField As String
        
        Private locationCodeField As String
        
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
        ''' IsNullable:=true writes a Nothing value as an empty element carrying xsi:nil="true"
        ''' instead of omitting it, and reading such an element gives Nothing back. Order fixes the
        ''' position in the element sequence. Once any member has an Order, XmlSerializer requires
        ''' one on every serialized member, so a new property must get its own Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserCode() As String
            Get
                Return Me.adviserCodeField
            End Get
            Set
                ' The field is assigned before the notification so that handlers reading the
                ' property see the new value. The event fires on every assignment, including one
                ' that repeats the current value, and also while XmlSerializer fills the object
                ' during deserialization.
                Me.adviserCodeField = value
                Me.RaisePropertyChanged("AdviserCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AdviserName() As String
            Get
                Return Me.adviserNameField
            End Get
            Set
                Me.adviserNameField = value
                Me.RaisePropertyChanged("AdviserName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
        ''' With no IsNullable, this Double is written only when AmountIncludingVATSpecified is
        ''' True. Setting AmountIncludingVAT = 118 alone writes no element; setting the flag as well
        ''' writes the element with 118.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name
        ''' pattern member-plus-Specified, reads it before writing AmountIncludingVAT, and sets it
        ''' to True when the element appears in the input. After a read, an amount of 0 with this
        ''' flag False means the element was absent, not that the amount was zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the value's, so a
                ' listener that only watches AmountIncludingVAT is not told when presence alone
                ' changes.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when AmountIncludingVATACYSpecified is True. It is independent of
        ''' AmountIncludingVAT, so each of the two must be flagged separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Like the other nullable strings, Code keeps whatever text arrives, including an empty
        ''' string, which is written as an empty element rather than a nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' When CreationDateSpecified is True the value is written as an xs:dateTime. A Date still
        ''' at its default would then be sent as the minimum date instead of being omitted, so the
        ''' flag should be set only after a real date has been assigned.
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
        ''' Written only with CurrencyFactorSpecified True. When reading, check that flag before
        ''' treating a 0 factor as real input.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property CustomerVendorType() As String
            Get
                Return Me.customerVendorTypeField
            End Get
            Set
                Me.customerVendorTypeField = value
                Me.RaisePropertyChanged("CustomerVendorType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        ''' The element is named DeparmentCode with this exact spelling. Renaming the property would
        ''' also rename the element unless an ElementName is supplied in the attribute, which would
        ''' break matching against incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property DeparmentCode() As String
            Get
                Return Me.deparmentCodeField
            End Get
            Set
                Me.deparmentCodeField = value
                Me.RaisePropertyChanged("DeparmentCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' DiscountAmount and DiscountRate are stored independently. Nothing here keeps them
        ''' consistent with each other or with TotalPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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
        ''' DocumentLineNo is a Long, while OrderLineNo is an Integer. A line number of
        ''' 3,000,000,000 fits here, but CInt on it throws OverflowException when copying into
        ''' OrderLineNo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' This string element has no IsNullable, so a Nothing value is left out of the output
        ''' entirely instead of being written as a nil element. When reading, a missing element
        ''' leaves the field as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' A Short written only when IsCancelSpecified is True. Any Short value is accepted, not
        ''' just 0 and 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
        ''' An Integer with its own presence flag. Its width differs from IsCancel, so copying
        ''' between the two needs an explicit conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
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
        ''' A Short, like IsCancel, and written only when IsReverseRecordSpecified is True. The
        ''' class does not check it against ReverseOf.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property LineType() As String
            Get
                Return Me.lineTypeField
            End Get
            Set
                Me.lineTypeField = value
                Me.RaisePropertyChanged("LineType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property LocationCode() As String
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("LocationCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
        ''' NetAmount is stored as given. No value here is computed from Quantity, discounts or
        ''' VatRatio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
        ''' OrderLineNo is an Integer and only appears in the XML when OrderLineNoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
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
        ''' A Short, so values above 32767 cannot be stored. It is written only with PeriodSpecified
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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
        ''' Has the same presence rule as CreationDate: set PostingDateSpecified only after
        ''' assigning a real date, or the minimum date is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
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
        ''' Quantity is a Double, so fractional quantities pass through unchanged. Nothing here
        ''' multiplies it into TotalPrice or TotalCost, which are set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        ''' A nullable string with no flag. A Nothing value is written as a nil element, so the
        ''' element is still present in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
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
        ''' TotalCost and TotalCostACY each have their own flag. Flagging one leaves the other
        ''' omitted unless it is flagged too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' TotalPrice is stored as assigned. The class derives no totals from other members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        ''' A Short written only when TypeSpecified is True. Reading an absent element leaves 0 with
        ''' the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property Type() As Short
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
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
        ''' VIN is stored as given, with no length, character or checksum validation.
        ''' </summary>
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
        ''' Values that do not agree with NetAmount and AmountIncludingVAT are still accepted and
        ''' serialized as given, because no member here computes one from the others.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property VehicleMakeCode() As String
            Get
                Return Me.vehicleMakeCodeField
            End Get
            Set
                Me.vehicleMakeCodeField = value
                Me.RaisePropertyChanged("VehicleMakeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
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
        ''' Has the highest Order in the sequence. An element appended to the contract would take
        ''' the next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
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
        ''' Listeners attach here. The event fires only through the property setters; code that
        ''' assigns a backing field directly raises no notification.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can signal changes to its own properties. The name
        ''' must match the property name exactly, because bindings compare it as a string, and a
        ''' misspelt name silently updates nothing. VB's RaiseEvent does nothing when no handler is
        ''' attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call. Handlers run synchronously
            ' before the setter returns, so an exception thrown by a handler escapes from the
            ' property assignment, including one made during deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
