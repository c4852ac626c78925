' Holds one flat response record as properties that XmlSerializer writes to and reads from XML
' elements, in the namespace set on the class and in the sequence fixed by each Order value. Each
' property keeps its value in a private backing field. Each setter stores the value and then calls
' RaisePropertyChanged with the property's name, so PropertyChanged listeners learn which value
' changed. Numeric, Short and Date properties each have an XmlIgnore'd companion named after them
' plus Specified. The serializer writes such an element only while that flag is True, and sets the
' flag to True when it reads the element. No setter validates, converts or derives anything, so
' amounts, rates, totals and codes stay exactly as they were assigned or deserialized.
Option Strict On
Option Explicit On


Namespace SNorsano
    
    ''' <summary>
    ''' XmlType puts the type's elements in the namespace given in the attribute, so XML from
    ''' another namespace will not map onto these properties. Serializable allows runtime
    ''' serialization of the fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them. DesignerCategory "code" tells Visual Studio to open the
    ''' class in the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String backing fields start as Nothing. Because most string properties are marked
        ''' IsNullable, an unset string is written as a nil element rather than left out.
        ''' </summary>
        Private adviserCodeField As String
        
        ''' <summary>
        ''' Kept apart from advisorCodeField below; the two spellings are separate fields with
        ''' separate elements.
        ''' </summary>
        Private adviserNameField As String
        
        Private advisorCodeField As String
        
        ''' <summary>
        ''' A Double field starts at 0 and cannot be Nothing, so the flag field that follows records
        ''' whether the value is real. 0 with the flag False means absent; 0 with the flag True is a
        ''' real zero that gets written.
        ''' </summary>
        Private amountIncludingVATField As Double
        
        ''' <summary>
        ''' Starts False, so a new instance writes no AmountIncludingVAT element until this flag is
        ''' set, even after the amount itself has been assigned.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean
        
        Private amountIncludingVATACYField As Double
        
        Private amountIncludingVATACYFieldSpecified As Boolean
        
        Private areaField As String
        
        Private bankCodeField As String
        
        Private bankDescriptionField As String
        
        ''' <summary>
        ''' Date fields start at Date.MinValue. Without the flag below, a caller could not tell a
        ''' missing due date from that minimum value.
        ''' </summary>
        Private bankDueDateField As Date
        
        Private bankDueDateFieldSpecified As Boolean
        
        Private branchCodeField As String
        
        Private cancelUserIDField As String
        
        Private cancelationDateField As Date
        
        Private cancelationDateFieldSpecified As Boolean
        
        Private cashierNoField As String
        
        Private codeField As String
        
        Private costPerUnitField As Double
        
        Private costPerUnitFieldSpecified As Boolean
        
        Private costPerUnitACYField As Double
        
        Private costPerUnitACYFieldSpecified As Boolean
        
        Private createdByField As String
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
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
        
        Private customerVendorNameField As String
        
        Private customerVendorNoField As String
        
        Private customerVendorTypeField As String
        
        Private dBNameField As String
        
        Private damageDocumentNoField As String
        
        Private dealerNoField As String
        
        Private defectCodeField As String
        
        Private departmentCodeField As String
        
        Private descriptionField As String
        
        Private detailIdField As String
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountAmountACYField As Double
        
        Private discountAmountACYFieldSpecified As Boolean
        
        Private discountRateField As Double
        
        Private discountRateFieldSpecified As Boolean
        
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        Private engineNoField As String
        
        Private entryNoField As Long
        
        Private entryNoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short fields hold -32768 to 32767. Under Option Strict an Integer must be converted
        ''' explicitly before it is assigned, and CShort throws OverflowException for a value such
        ''' as 40000.
        ''' </summary>
        Private entryTypeField As Short
        
        Private entryTypeFieldSpecified As Boolean
        
        Private fCCodeField As String
        
        Private fIIntegrationTypeField As Short
        
        Private fIIntegrationTypeFieldSpecified As Boolean
        
        Private fiDocumentNoField As String
        
        Private giftChargedDepartmentField As String
        
        Private giftChargedDepartmentGroupField As String
        
        Private headerIdField As String
        
        Private importerCompanyField As String
        
        Private importerOrderNoField As String
        
        Private integrationKeyField As String
        
        Private invoiceMileageField As Double
        
        Private invoiceMileageFieldSpecified As Boolean
        
        Private invoiceNoField As String
        
        Private invoicePageCountField As Integer
        
        Private invoicePageCountFieldSpecified As Boolean
        
        Private invoiceTypeField As String
        
        Private invoiceUserField As String
        
        Private invoiceYearField As Integer
        
        Private invoiceYearFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Is… fields are Short or Integer rather than Boolean, so whatever number is assigned
        ''' is kept; nothing in this class limits them to 0 or 1.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isDamageField As Short
        
        Private isDamageFieldSpecified As Boolean
        
        Private isEInvoiceField As Short
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isFIDistributorField As Integer
        
        Private isFIDistributorFieldSpecified As Boolean
        
        Private isGiftPackageField As Integer
        
        Private isGiftPackageFieldSpecified As Boolean
        
        Private isGreyMarketField As Short
        
        Private isGreyMarketFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private isTevkifatField As Short
        
        Private isTevkifatFieldSpecified As Boolean
        
        Private isWarrantySplitField As Short
        
        Private isWarrantySplitFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemMileageField As Double
        
        Private itemMileageFieldSpecified As Boolean
        
        Private itemNoField As String
        
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private lastSequenceNoField As String
        
        Private lineTypeField As Short
        
        Private lineTypeFieldSpecified As Boolean
        
        Private locationCodeField As String
        
        Private mainAreaField As Integer
        
        Private mainAreaFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private maxCompletionDateField As Date
        
        Private maxCompletionDateFieldSpecified As Boolean
        
        Private modelCodeField As String
        
        Private modelDescriptionField As String
        
        ''' <summary>
        ''' Stored as text, unlike invoiceYearField, which is an Integer. A model year such as
        ''' "2019A" is carried as given, without numeric parsing.
        ''' </summary>
        Private modelYearField As String
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountACYField As Double
        
        Private netAmountACYFieldSpecified As Boolean
        
        Private netAmountLCYField As Double
        
        Private netAmountLCYFieldSpecified As Boolean
        
        Private nonSCTAmountField As Double
        
        Private nonSCTAmountFieldSpecified As Boolean
        
        Private nonSCTPlateField As String
        
        Private nonSCTTypeField As String
        
        Private nonSCTVINField As String
        
        Private orderDateField As Date
        
        Private orderDateFieldSpecified As Boolean
        
        Private orderLineNoField As Integer
        
        Private orderLineNoFieldSpecified As Boolean
        
        Private orderNoField As String
        
        Private orderTypeField As Integer
        
        Private orderTypeFieldSpecified As Boolean
        
        Private originalCustomerVendorNoField As String
        
        Private ownerNameField As String
        
        Private ownerNoField As String
        
        Private partTypeField As String
        
        Private paymentTypeField As String
        
        Private periodField As Short
        
        Private periodFieldSpecified As Boolean
        
        Private pickupDateField As Date
        
        Private pickupDateFieldSpecified As Boolean
        
        Private plateField As String
        
        Private portionField As Double
        
        Private portionFieldSpecified As Boolean
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private pricePerUnitField As Double
        
        Private pricePerUnitFieldSpecified As Boolean
        
        Private pricePerUnitACYField As Double
        
        Private pricePerUnitACYFieldSpecified As Boolean
        
        Private printerNameField As String
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private reasonForVatField As String
        
        Private repairDateField As Date
        
        Private repairDateFieldSpecified As Boolean
        
        Private reverseOfField As String
        
        Private sCTRatioField As Double
        
        Private sCTRatioFieldSpecified As Boolean
        
        Private sequenceNoField As String
        
        Private serialNoField As String
        
        Private sourceCodeField As String
        
        Private sourceTargetBranchField As String
        
        Private sourceTargetBranchCodeField As String
        
        Private splitCodeField As String
        
        Private splitCodeTextField As String
        
        Private splitGroupField As Short
        
        Private splitGroupFieldSpecified As Boolean
        
        Private splitGroupTextField As String
        
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private toCustomerVendorNoField As String
        
        Private toOrderNoField As String
        
        ''' <summary>
        ''' Text here, although orderTypeField is an Integer. Copying an order type from one to the
        ''' other needs an explicit conversion under Option Strict.
        ''' </summary>
        Private toOrderTypeField As String
        
        Private toOriginalCustomerVendorNoField As String
        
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
        
        Private typeField As Short
        
        Private typeFieldSpecified As Boolean
        
        Private unitOfMeasureCodeField As String
        
        Private userIDField As String
        
        Private vATAmountField As Double
        
        Private vATAmountFieldSpecified As Boolean
        
        Private vATAmountACYField As Double
        
        Private vATAmountACYFieldSpecified As Boolean
        
        Private vINField As String
        
        Private valueEntryDateField As Date
        
        Private valueEntryDateFieldSpecified As Boolean
        
        Private vatRatioField As Double
        
        Private vatRatioFieldSpecified As Boolean
        
        Private vehicleMakeCodeField As String
        
        Private vehicleRegistrationDateField As Date
        
        Private vehicleRegistrationDateFieldSpecified As Boolean
        
        Private vendorInvoiceNoField As String
        
        Private vendorOrderNoField As String
        
        ''' <summary>
        ''' Order 0 makes this the first element written. With IsNullable true, Nothing is written
        ''' as an element marked xsi:nil instead of being dropped, and a nil element reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AdviserCode() As String
            Get
                Return Me.adviserCodeField
            End Get
            Set
                Me.adviserCodeField = value
                ' The field is written before the event is raised, so a handler that reads
                ' AdviserCode inside PropertyChanged already sees the new value. Raising first
                ' would hand handlers the old value.
                Me.RaisePropertyChanged("AdviserCode")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the XML element is named after the property exactly.
        ''' Renaming the property changes the element name that the other side must match.
        ''' </summary>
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
        
        ''' <summary>
        ''' AdvisorCode at Order 2 is a different element from AdviserCode at Order 0. Each has its
        ''' own field and value, and setting one leaves the other untouched.
        ''' </summary>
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
        ''' This Double is written only while AmountIncludingVATSpecified is True. For example, set
        ''' AmountIncludingVAT to 118 and leave the flag False, and no element appears in the
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                Me.amountIncludingVATField = value
                ' Only the name "AmountIncludingVAT" is passed to listeners; the new value must be
                ' read back through the property.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
        ''' AmountIncludingVAT by the Name-plus-Specified naming convention and sets it to True when
        ''' that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                Me.amountIncludingVATFieldSpecified = value
                ' Flag setters notify under their own name, so a listener filtering on
                ' "AmountIncludingVAT" is not told when only this flag changes.
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored separately from AmountIncludingVAT. Nothing here converts between the two using
        ''' CurrencyFactor, so both must be filled if both are to be sent.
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
        
        ''' <summary>
        ''' Each amount has its own flag, so AmountIncludingVATACY can be sent while
        ''' AmountIncludingVAT is left out, or the reverse.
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
        ''' Area is free text here, while MainArea at Order 77 is an Integer; the two are stored and
        ''' written independently.
        ''' </summary>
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
        
        ''' <summary>
        ''' String elements such as BankCode have no Specified flag. With IsNullable set, the
        ''' element is always written, either with text or as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property BankCode() As String
            Get
                Return Me.bankCodeField
            End Get
            Set
                Me.bankCodeField = value
                Me.RaisePropertyChanged("BankCode")
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is written as an empty element and reads back as an empty string, not
        ''' Nothing. Only Nothing produces the nil form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property BankDescription() As String
            Get
                Return Me.bankDescriptionField
            End Get
            Set
                Me.bankDescriptionField = value
                Me.RaisePropertyChanged("BankDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Written in xs:dateTime form. The Kind of the assigned Date changes the output: a UTC
        ''' value gets a Z suffix, a local value gets an offset, and an unspecified one gets
        ''' neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property BankDueDate() As Date
            Get
                Return Me.bankDueDateField
            End Get
            Set
                Me.bankDueDateField = value
                Me.RaisePropertyChanged("BankDueDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Leave this False to omit BankDueDate. On a read where the element is absent, the date
        ''' stays at its default and this flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BankDueDateSpecified() As Boolean
            Get
                Return Me.bankDueDateFieldSpecified
            End Get
            Set
                Me.bankDueDateFieldSpecified = value
                Me.RaisePropertyChanged("BankDueDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' BranchCode is independent of SourceTargetBranchCode at Order 118; no code here copies
        ''' one into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        ''' Nullable text at Order 10. Assigning Nothing still writes the element, marked nil, so a
        ''' receiver sees it present with no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property CancelUserID() As String
            Get
                Return Me.cancelUserIDField
            End Get
            Set
                Me.cancelUserIDField = value
                Me.RaisePropertyChanged("CancelUserID")
            End Set
        End Property
        
        ''' <summary>
        ''' The cancellation date is separate from IsCancel at Order 61. Setting one does not set
        ''' the other, so callers keep them consistent themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property CancelationDate() As Date
            Get
                Return Me.cancelationDateField
            End Get
            Set
                Me.cancelationDateField = value
                Me.RaisePropertyChanged("CancelationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' If this is True while CancelationDate was never assigned, the default Date value is
        ''' written as if it were real, so set the date together with the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CancelationDateSpecified() As Boolean
            Get
                Return Me.cancelationDateFieldSpecified
            End Get
            Set
                Me.cancelationDateFieldSpecified = value
                Me.RaisePropertyChanged("CancelationDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String, so leading zeros such as "007" survive serialization unchanged; a
        ''' numeric type would lose them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property CashierNo() As String
            Get
                Return Me.cashierNoField
            End Get
            Set
                Me.cashierNoField = value
                Me.RaisePropertyChanged("CashierNo")
            End Set
        End Property
        
        ''' <summary>
        ''' The element named Code at Order 13 is not connected in this class to the many other
        ''' …Code elements; each has its own field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        ''' A per-unit cost stored as binary floating point, so a value like 0.1 is held
        ''' approximately. Sums of many of these can drift by tiny fractions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
        ''' Assigning CostPerUnit alone does not write it; this flag must also be True.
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
        ''' The ACY variant is stored separately from CostPerUnit, and neither is derived from the
        ''' other or from CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property CostPerUnitACY() As Double
            Get
                Return Me.costPerUnitACYField
            End Get
            Set
                Me.costPerUnitACYField = value
                Me.RaisePropertyChanged("CostPerUnitACY")
            End Set
        End Property
        
        ''' <summary>
        ''' On a read where CostPerUnitACY is absent, this stays False and the cost stays 0.
        ''' </summary>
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
        ''' Text element at Order 16, written just before CreatedDate at Order 17; the two are set
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' CreatedDate and CreationDate at Order 18 are distinct elements, each with its own field
        ''' and flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets a reader tell a CreatedDate that was never sent from one that was sent with the
        ''' default Date value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A second timestamp element; it may be filled, left empty or differ from CreatedDate
        ''' without any check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' Like every flag in this class, it is not changed by assigning CreationDate itself.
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
        ''' Currency text, not checked against CurrencyFactor or any list of codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
        ''' The factor is only stored; no amount is multiplied or divided by it here. For example,
        ''' CurrencyFactor 2 with NetAmount 50 leaves NetAmountACY at whatever was assigned, not 100
        ''' or 25.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        ''' With this True, a CurrencyFactor of 0 is written as a real 0 instead of being left out.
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
        
        ''' <summary>
        ''' Written at Order 21, just before CustomEntryNo at Order 22, but the date and the number
        ''' are assigned separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        ''' Must be True for CustomEntryDate to appear in the output.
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
        ''' Nullable text. Nothing here requires it to be filled when CustomEntryDate is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' Written at Order 23, and only when its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' Flag for CustomReceiptDate. It is set on deserialization whenever the element is
        ''' present, even when the element holds the default date.
        ''' </summary>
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
        ''' Text at Order 24, written after its date and before CustomReceiptOffice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
        ''' Nullable office text; no lookup or format check is done.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' The name and number of the customer or vendor are separate elements at Orders 26 and 27,
        ''' not one combined value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property CustomerVendorName() As String
            Get
                Return Me.customerVendorNameField
            End Get
            Set
                Me.customerVendorNameField = value
                Me.RaisePropertyChanged("CustomerVendorName")
            End Set
        End Property
        
        ''' <summary>
        ''' OriginalCustomerVendorNo (96) and ToCustomerVendorNo (124) are further separate
        ''' elements; the class stores all three without relating them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
        ''' Free text; no enumeration limits which type values can be carried.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
        ''' Because XML names are case-sensitive, a receiver must use the element name DBName
        ''' exactly as capitalized here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property DBName() As String
            Get
                Return Me.dBNameField
            End Get
            Set
                Me.dBNameField = value
                Me.RaisePropertyChanged("DBName")
            End Set
        End Property
        
        ''' <summary>
        ''' Text reference held apart from the IsDamage number at Order 62; the two are not tied
        ''' together in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property DamageDocumentNo() As String
            Get
                Return Me.damageDocumentNoField
            End Get
            Set
                Me.damageDocumentNoField = value
                Me.RaisePropertyChanged("DamageDocumentNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text, with no length or format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property DealerNo() As String
            Get
                Return Me.dealerNoField
            End Get
            Set
                Me.dealerNoField = value
                Me.RaisePropertyChanged("DealerNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Defect code text, passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property DefectCode() As String
            Get
                Return Me.defectCodeField
            End Get
            Set
                Me.defectCodeField = value
                Me.RaisePropertyChanged("DefectCode")
            End Set
        End Property
        
        ''' <summary>
        ''' GiftChargedDepartment at Order 49 is a separate value, not derived from this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property DepartmentCode() As String
            Get
                Return Me.departmentCodeField
            End Get
            Set
                Me.departmentCodeField = value
                Me.RaisePropertyChanged("DepartmentCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Distinct from ItemDescription (70) and ModelDescription (81); each is its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        ''' <summary>
        ''' DetailId and HeaderId (51) are strings, so identifiers in any text format pass through
        ''' without parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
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
        ''' Stored as given, not computed from DiscountRate. For example, DiscountRate 10 with
        ''' PricePerUnit 200 leaves DiscountAmount at 0 unless the caller assigns 20.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        ''' Controls whether DiscountAmount is written; a True flag with amount 0 sends an explicit
        ''' zero discount.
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
        ''' The ACY discount is kept separately and is not converted from DiscountAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property DiscountAmountACY() As Double
            Get
                Return Me.discountAmountACYField
            End Get
            Set
                Me.discountAmountACYField = value
                Me.RaisePropertyChanged("DiscountAmountACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of DiscountAmountSpecified, so each discount figure can be sent or withheld
        ''' on its own.
        ''' </summary>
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
        ''' No range check is applied: 150 or -5 is stored and written exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property DiscountRate() As Double
            Get
                Return Me.discountRateField
            End Get
            Set
                Me.discountRateField = value
                Me.RaisePropertyChanged("DiscountRate")
            End Set
        End Property
        
        ''' <summary>
        ''' Leave False to omit DiscountRate entirely rather than sending 0.
        ''' </summary>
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
        ''' A Long line number written only while its flag is True, so a line number of 0 can be
        ''' sent on purpose.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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
        ''' Set this True with DocumentLineNo; forgetting it silently drops the line number from the
        ''' output.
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
        ''' DocumentNo, FiDocumentNo (48) and DamageDocumentNo (30) are three distinct text
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
        ''' Not checked against StartDate at Order 123, so an end date earlier than the start date
        ''' is stored as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("EndDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for EndDate; when reading, it tells present from absent.
        ''' </summary>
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
        ''' Text, so an engine number with letters and digits is kept as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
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
        ''' A Long entry number. Without EntryNoSpecified an entry number of 0 and a missing one
        ''' look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property EntryNo() As Long
            Get
                Return Me.entryNoField
            End Get
            Set
                Me.entryNoField = value
                Me.RaisePropertyChanged("EntryNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for EntryNo to be written.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Short type code. Values outside -32768 to 32767 cannot be held, and the allowed codes
        ''' are not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property EntryType() As Short
            Get
                Return Me.entryTypeField
            End Get
            Set
                Me.entryTypeField = value
                Me.RaisePropertyChanged("EntryType")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for EntryType; default False omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EntryTypeSpecified() As Boolean
            Get
                Return Me.entryTypeFieldSpecified
            End Get
            Set
                Me.entryTypeFieldSpecified = value
                Me.RaisePropertyChanged("EntryTypeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text element spelled FCCode, serialized exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property FCCode() As String
            Get
                Return Me.fCCodeField
            End Get
            Set
                Me.fCCodeField = value
                Me.RaisePropertyChanged("FCCode")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short written only when its flag is True; which numbers are meaningful is not enforced
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property FIIntegrationType() As Short
            Get
                Return Me.fIIntegrationTypeField
            End Get
            Set
                Me.fIIntegrationTypeField = value
                Me.RaisePropertyChanged("FIIntegrationType")
            End Set
        End Property
        
        ''' <summary>
        ''' On deserialization this becomes True only if FIIntegrationType was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FIIntegrationTypeSpecified() As Boolean
            Get
                Return Me.fIIntegrationTypeFieldSpecified
            End Get
            Set
                Me.fIIntegrationTypeFieldSpecified = value
                Me.RaisePropertyChanged("FIIntegrationTypeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Spelled FiDocumentNo, with a lowercase i. Its element name differs in case from
        ''' FIIntegrationType's prefix, and XML matching is case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property FiDocumentNo() As String
            Get
                Return Me.fiDocumentNoField
            End Get
            Set
                Me.fiDocumentNoField = value
                Me.RaisePropertyChanged("FiDocumentNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Department text, independent of DepartmentCode at Order 34.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property GiftChargedDepartment() As String
            Get
                Return Me.giftChargedDepartmentField
            End Get
            Set
                Me.giftChargedDepartmentField = value
                Me.RaisePropertyChanged("GiftChargedDepartment")
            End Set
        End Property
        
        ''' <summary>
        ''' Group text, stored separately from GiftChargedDepartment and not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property GiftChargedDepartmentGroup() As String
            Get
                Return Me.giftChargedDepartmentGroupField
            End Get
            Set
                Me.giftChargedDepartmentGroupField = value
                Me.RaisePropertyChanged("GiftChargedDepartmentGroup")
            End Set
        End Property
        
        ''' <summary>
        ''' Header identifier text, paired in meaning with DetailId at Order 36 but not linked in
        ''' code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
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
        ''' Nullable text; no check against any company list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property ImporterCompany() As String
            Get
                Return Me.importerCompanyField
            End Get
            Set
                Me.importerCompanyField = value
                Me.RaisePropertyChanged("ImporterCompany")
            End Set
        End Property
        
        ''' <summary>
        ''' Importer order number text, separate from OrderNo (94) and VendorOrderNo (147).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property ImporterOrderNo() As String
            Get
                Return Me.importerOrderNoField
            End Get
            Set
                Me.importerOrderNoField = value
                Me.RaisePropertyChanged("ImporterOrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other strings, this element has no IsNullable, so a Nothing key is left out
        ''' entirely instead of written as nil. A receiver looking for the element will find it
        ''' missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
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
        ''' InvoiceMileage and ItemMileage at Order 71 are separate Doubles; neither is copied from
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property InvoiceMileage() As Double
            Get
                Return Me.invoiceMileageField
            End Get
            Set
                Me.invoiceMileageField = value
                Me.RaisePropertyChanged("InvoiceMileage")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for InvoiceMileage; a mileage of 0 is written only when this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoiceMileageSpecified() As Boolean
            Get
                Return Me.invoiceMileageFieldSpecified
            End Get
            Set
                Me.invoiceMileageFieldSpecified = value
                Me.RaisePropertyChanged("InvoiceMileageSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Invoice number kept as text, so prefixes and leading zeros are preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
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
        ''' An Integer page count with no lower bound; 0 or negative values are accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
        Public Property InvoicePageCount() As Integer
            Get
                Return Me.invoicePageCountField
            End Get
            Set
                Me.invoicePageCountField = value
                Me.RaisePropertyChanged("InvoicePageCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set for InvoicePageCount to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoicePageCountSpecified() As Boolean
            Get
                Return Me.invoicePageCountFieldSpecified
            End Get
            Set
                Me.invoicePageCountFieldSpecified = value
                Me.RaisePropertyChanged("InvoicePageCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text type code, unlike the numeric OrderType; no list of allowed values is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
        Public Property InvoiceType() As String
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                Me.RaisePropertyChanged("InvoiceType")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text, independent of UserID (138), CreatedBy (16) and ModifiedBy (83).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property InvoiceUser() As String
            Get
                Return Me.invoiceUserField
            End Get
            Set
                Me.invoiceUserField = value
                Me.RaisePropertyChanged("InvoiceUser")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer year, unlike ModelYear, which is text. For example, InvoiceYear 0 with its
        ''' flag False is omitted, not written as year 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
        Public Property InvoiceYear() As Integer
            Get
                Return Me.invoiceYearField
            End Get
            Set
                Me.invoiceYearField = value
                Me.RaisePropertyChanged("InvoiceYear")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for InvoiceYear; stays False on a read where the year is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InvoiceYearSpecified() As Boolean
            Get
                Return Me.invoiceYearFieldSpecified
            End Get
            Set
                Me.invoiceYearFieldSpecified = value
                Me.RaisePropertyChanged("InvoiceYearSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short rather than a Boolean, so values such as 2 or -1 are kept and written as they
        ''' are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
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
        ''' Assigning IsCancel = 1 without also setting this True means no IsCancel element is sent.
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
        ''' A Short flag value, unrelated in code to DamageDocumentNo at Order 30.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
        Public Property IsDamage() As Short
            Get
                Return Me.isDamageField
            End Get
            Set
                Me.isDamageField = value
                Me.RaisePropertyChanged("IsDamage")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls output of IsDamage independently of the other Is… flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDamageSpecified() As Boolean
            Get
                Return Me.isDamageFieldSpecified
            End Get
            Set
                Me.isDamageFieldSpecified = value
                Me.RaisePropertyChanged("IsDamageSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a Short; whatever number is assigned is written unchanged while the flag is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63)>  _
        Public Property IsEInvoice() As Short
            Get
                Return Me.isEInvoiceField
            End Get
            Set
                Me.isEInvoiceField = value
                Me.RaisePropertyChanged("IsEInvoice")
            End Set
        End Property
        
        ''' <summary>
        ''' Default False; a deserialized record without IsEInvoice leaves this False and the value
        ''' 0.
        ''' </summary>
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
        ''' Held as an Integer, unlike most Is… properties, which are Short; code moving values
        ''' between them needs a conversion under Option Strict.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=64)>  _
        Public Property IsFIDistributor() As Integer
            Get
                Return Me.isFIDistributorField
            End Get
            Set
                Me.isFIDistributorField = value
                Me.RaisePropertyChanged("IsFIDistributor")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for IsFIDistributor; has no effect on any other property.
        ''' </summary>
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
        
        ''' <summary>
        ''' Another Integer-typed Is… value; nothing constrains it to 0 or 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=65)>  _
        Public Property IsGiftPackage() As Integer
            Get
                Return Me.isGiftPackageField
            End Get
            Set
                Me.isGiftPackageField = value
                Me.RaisePropertyChanged("IsGiftPackage")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for IsGiftPackage to be serialized.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Short value carried without validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=66)>  _
        Public Property IsGreyMarket() As Short
            Get
                Return Me.isGreyMarketField
            End Get
            Set
                Me.isGreyMarketField = value
                Me.RaisePropertyChanged("IsGreyMarket")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for IsGreyMarket; unset by default, so the element is omitted on a fresh instance.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsGreyMarketSpecified() As Boolean
            Get
                Return Me.isGreyMarketFieldSpecified
            End Get
            Set
                Me.isGreyMarketFieldSpecified = value
                Me.RaisePropertyChanged("IsGreyMarketSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short value stored separately from ReverseOf at Order 112; the class does not require
        ''' one when the other is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=67)>  _
        Public Property IsReverseRecord() As Short
            Get
                Return Me.isReverseRecordField
            End Get
            Set
                Me.isReverseRecordField = value
                Me.RaisePropertyChanged("IsReverseRecord")
            End Set
        End Property
        
        ''' <summary>
        ''' Set with IsReverseRecord, otherwise the reverse marker is not written.
        ''' </summary>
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
        ''' The name is used as it stands. The value is a Short passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=68)>  _
        Public Property IsTevkifat() As Short
            Get
                Return Me.isTevkifatField
            End Get
            Set
                Me.isTevkifatField = value
                Me.RaisePropertyChanged("IsTevkifat")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for IsTevkifat; default False omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsTevkifatSpecified() As Boolean
            Get
                Return Me.isTevkifatFieldSpecified
            End Get
            Set
                Me.isTevkifatFieldSpecified = value
                Me.RaisePropertyChanged("IsTevkifatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short value. SplitCode, SplitGroup and the split text elements are stored separately
        ''' and are not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=69)>  _
        Public Property IsWarrantySplit() As Short
            Get
                Return Me.isWarrantySplitField
            End Get
            Set
                Me.isWarrantySplitField = value
                Me.RaisePropertyChanged("IsWarrantySplit")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for IsWarrantySplit; on a read it becomes True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsWarrantySplitSpecified() As Boolean
            Get
                Return Me.isWarrantySplitFieldSpecified
            End Get
            Set
                Me.isWarrantySplitFieldSpecified = value
                Me.RaisePropertyChanged("IsWarrantySplitSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Item description text, separate from Description at Order 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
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
        ''' A Double mileage figure with no range check, so negative values are accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=71)>  _
        Public Property ItemMileage() As Double
            Get
                Return Me.itemMileageField
            End Get
            Set
                Me.itemMileageField = value
                Me.RaisePropertyChanged("ItemMileage")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for ItemMileage; leave False to omit the reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemMileageSpecified() As Boolean
            Get
                Return Me.itemMileageFieldSpecified
            End Get
            Set
                Me.itemMileageFieldSpecified = value
                Me.RaisePropertyChanged("ItemMileageSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Item number as text, so alphanumeric part numbers are preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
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
        ''' A Long register number, written only alongside a True flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=73)>  _
        Public Property ItemRegisterNo() As Long
            Get
                Return Me.itemRegisterNoField
            End Get
            Set
                Me.itemRegisterNoField = value
                Me.RaisePropertyChanged("ItemRegisterNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls ItemRegisterNo output; a 0 with the flag True is sent as a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemRegisterNoSpecified() As Boolean
            Get
                Return Me.itemRegisterNoFieldSpecified
            End Get
            Set
                Me.itemRegisterNoFieldSpecified = value
                Me.RaisePropertyChanged("ItemRegisterNoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text, not a number, so "0010" keeps its leading zeros. It is not compared with
        ''' SequenceNo at Order 114.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
        Public Property LastSequenceNo() As String
            Get
                Return Me.lastSequenceNoField
            End Get
            Set
                Me.lastSequenceNoField = value
                Me.RaisePropertyChanged("LastSequenceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short line-type code with no allowed-value check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=75)>  _
        Public Property LineType() As Short
            Get
                Return Me.lineTypeField
            End Get
            Set
                Me.lineTypeField = value
                Me.RaisePropertyChanged("LineType")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for LineType; default False omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LineTypeSpecified() As Boolean
            Get
                Return Me.lineTypeFieldSpecified
            End Get
            Set
                Me.lineTypeFieldSpecified = value
                Me.RaisePropertyChanged("LineTypeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Location code text, nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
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
        ''' An Integer, whereas Area at Order 5 is text; the two are unrelated in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=77)>  _
        Public Property MainArea() As Integer
            Get
                Return Me.mainAreaField
            End Get
            Set
                Me.mainAreaField = value
                Me.RaisePropertyChanged("MainArea")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for MainArea to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MainAreaSpecified() As Boolean
            Get
                Return Me.mainAreaFieldSpecified
            End Get
            Set
                Me.mainAreaFieldSpecified = value
                Me.RaisePropertyChanged("MainAreaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Make code text, separate from VehicleMakeCode at Order 144.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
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
        ''' A Date, not compared with StartDate or EndDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=79)>  _
        Public Property MaxCompletionDate() As Date
            Get
                Return Me.maxCompletionDateField
            End Get
            Set
                Me.maxCompletionDateField = value
                Me.RaisePropertyChanged("MaxCompletionDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for MaxCompletionDate; reading sets it True only when the element exists.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaxCompletionDateSpecified() As Boolean
            Get
                Return Me.maxCompletionDateFieldSpecified
            End Get
            Set
                Me.maxCompletionDateFieldSpecified = value
                Me.RaisePropertyChanged("MaxCompletionDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Model code text, independent of ModelDescription and ModelYear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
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
        ''' Nullable text description of the model.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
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
        ''' Text rather than Integer, so a value like "2020" is carried as characters and never
        ''' parsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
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
        ''' Modifier text, set independently of ModifiedDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
                Me.RaisePropertyChanged("ModifiedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date written only while ModifiedDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=84)>  _
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
                Me.RaisePropertyChanged("ModifiedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag a reader cannot tell whether ModifiedDate was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ModifiedDateSpecified() As Boolean
            Get
                Return Me.modifiedDateFieldSpecified
            End Get
            Set
                Me.modifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("ModifiedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Net amount as assigned; it is not computed from TotalPrice minus DiscountAmount or from
        ''' anything else.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=85)>  _
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for NetAmount; 0 with the flag True is written as an explicit zero.
        ''' </summary>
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
        ''' The ACY net amount is stored separately; NetAmount and CurrencyFactor do not produce it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=86)>  _
        Public Property NetAmountACY() As Double
            Get
                Return Me.netAmountACYField
            End Get
            Set
                Me.netAmountACYField = value
                Me.RaisePropertyChanged("NetAmountACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of NetAmountSpecified, so one net amount can be sent without the other.
        ''' </summary>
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
        ''' A third net-amount figure with its own field and flag; none of the three NetAmount
        ''' variants is derived from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=87)>  _
        Public Property NetAmountLCY() As Double
            Get
                Return Me.netAmountLCYField
            End Get
            Set
                Me.netAmountLCYField = value
                Me.RaisePropertyChanged("NetAmountLCY")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for NetAmountLCY to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetAmountLCYSpecified() As Boolean
            Get
                Return Me.netAmountLCYFieldSpecified
            End Get
            Set
                Me.netAmountLCYFieldSpecified = value
                Me.RaisePropertyChanged("NetAmountLCYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double amount with no link to TotalSCTAmount or TotalSCTBaseAmount in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=88)>  _
        Public Property NonSCTAmount() As Double
            Get
                Return Me.nonSCTAmountField
            End Get
            Set
                Me.nonSCTAmountField = value
                Me.RaisePropertyChanged("NonSCTAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for NonSCTAmount; default False omits it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plate text for this group, separate from Plate at Order 103.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=89)>  _
        Public Property NonSCTPlate() As String
            Get
                Return Me.nonSCTPlateField
            End Get
            Set
                Me.nonSCTPlateField = value
                Me.RaisePropertyChanged("NonSCTPlate")
            End Set
        End Property
        
        ''' <summary>
        ''' Type text, nullable, with no allowed-value check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
        Public Property NonSCTType() As String
            Get
                Return Me.nonSCTTypeField
            End Get
            Set
                Me.nonSCTTypeField = value
                Me.RaisePropertyChanged("NonSCTType")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element separate from VIN at Order 141; the two are never compared here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=91)>  _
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
        ''' A Date, written at Order 92 only when its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=92)>  _
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
                Me.RaisePropertyChanged("OrderDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for OrderDate; it is not set automatically when OrderNo is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OrderDateSpecified() As Boolean
            Get
                Return Me.orderDateFieldSpecified
            End Get
            Set
                Me.orderDateFieldSpecified = value
                Me.RaisePropertyChanged("OrderDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer line number, narrower than the Long DocumentLineNo, so values above
        ''' 2147483647 cannot be held.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=93)>  _
        Public Property OrderLineNo() As Integer
            Get
                Return Me.orderLineNoField
            End Get
            Set
                Me.orderLineNoField = value
                Me.RaisePropertyChanged("OrderLineNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set for OrderLineNo to be written.
        ''' </summary>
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
        ''' Order number text, independent of ToOrderNo (125), ImporterOrderNo (53) and
        ''' VendorOrderNo (147).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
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
        ''' An Integer, while ToOrderType at Order 126 is a String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=95)>  _
        Public Property OrderType() As Integer
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("OrderType")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for OrderType; a 0 type is written only when this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OrderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = value
                Me.RaisePropertyChanged("OrderTypeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text, not checked against CustomerVendorNo at Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
        Public Property OriginalCustomerVendorNo() As String
            Get
                Return Me.originalCustomerVendorNoField
            End Get
            Set
                Me.originalCustomerVendorNoField = value
                Me.RaisePropertyChanged("OriginalCustomerVendorNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Owner name text, nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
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
        ''' Owner number as text, stored separately from OwnerName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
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
        ''' Part-type text; no check against any list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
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
        ''' Payment-type text, nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
        Public Property PaymentType() As String
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
                Me.RaisePropertyChanged("PaymentType")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short period value; which values are valid is not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=101)>  _
        Public Property Period() As Short
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
                Me.RaisePropertyChanged("Period")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for Period; default False omits it.
        ''' </summary>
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
        ''' A Date, not compared with RepairDate or any other date in the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=102)>  _
        Public Property PickupDate() As Date
            Get
                Return Me.pickupDateField
            End Get
            Set
                Me.pickupDateField = value
                Me.RaisePropertyChanged("PickupDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for PickupDate to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PickupDateSpecified() As Boolean
            Get
                Return Me.pickupDateFieldSpecified
            End Get
            Set
                Me.pickupDateFieldSpecified = value
                Me.RaisePropertyChanged("PickupDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plate text; NonSCTPlate at Order 89 is a separate element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
        Public Property Plate() As String
            Get
                Return Me.plateField
            End Get
            Set
                Me.plateField = value
                Me.RaisePropertyChanged("Plate")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double with no check that it stays between 0 and 1 or any other range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=104)>  _
        Public Property Portion() As Double
            Get
                Return Me.portionField
            End Get
            Set
                Me.portionField = value
                Me.RaisePropertyChanged("Portion")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for Portion; leaves the element out while False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PortionSpecified() As Boolean
            Get
                Return Me.portionFieldSpecified
            End Get
            Set
                Me.portionFieldSpecified = value
                Me.RaisePropertyChanged("PortionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date. Like the other dates, its Kind decides whether a zone marker is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=105)>  _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for PostingDate; set True on read only when the element is present.
        ''' </summary>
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
        ''' Unit price as stored. For example, Quantity 2 and PricePerUnit 10 do not make TotalPrice
        ''' 20 unless the caller assigns it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=106)>  _
        Public Property PricePerUnit() As Double
            Get
                Return Me.pricePerUnitField
            End Get
            Set
                Me.pricePerUnitField = value
                Me.RaisePropertyChanged("PricePerUnit")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True alongside PricePerUnit for the price to be written.
        ''' </summary>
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
        ''' The ACY unit price is kept separately and is not converted from PricePerUnit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=107)>  _
        Public Property PricePerUnitACY() As Double
            Get
                Return Me.pricePerUnitACYField
            End Get
            Set
                Me.pricePerUnitACYField = value
                Me.RaisePropertyChanged("PricePerUnitACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of PricePerUnitSpecified.
        ''' </summary>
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
        ''' Printer name text, serialized as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=108)>  _
        Public Property PrinterName() As String
            Get
                Return Me.printerNameField
            End Get
            Set
                Me.printerNameField = value
                Me.RaisePropertyChanged("PrinterName")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double, so fractional and negative quantities are accepted without checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=109)>  _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for Quantity; a 0 quantity is sent only when this is True.
        ''' </summary>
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
        ''' Text, nullable, not linked in code to VatRatio or VATAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=110)>  _
        Public Property ReasonForVat() As String
            Get
                Return Me.reasonForVatField
            End Get
            Set
                Me.reasonForVatField = value
                Me.RaisePropertyChanged("ReasonForVat")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date with its own flag, written at Order 111.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=111)>  _
        Public Property RepairDate() As Date
            Get
                Return Me.repairDateField
            End Get
            Set
                Me.repairDateField = value
                Me.RaisePropertyChanged("RepairDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for RepairDate; default False omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RepairDateSpecified() As Boolean
            Get
                Return Me.repairDateFieldSpecified
            End Get
            Set
                Me.repairDateFieldSpecified = value
                Me.RaisePropertyChanged("RepairDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference text; setting it does not change IsReverseRecord.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=112)>  _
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
        ''' A Double ratio with no range check; not used to compute TotalSCTAmount here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=113)>  _
        Public Property SCTRatio() As Double
            Get
                Return Me.sCTRatioField
            End Get
            Set
                Me.sCTRatioField = value
                Me.RaisePropertyChanged("SCTRatio")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for SCTRatio to be written.
        ''' </summary>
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
        ''' Text, not compared with LastSequenceNo at Order 74.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=114)>  _
        Public Property SequenceNo() As String
            Get
                Return Me.sequenceNoField
            End Get
            Set
                Me.sequenceNoField = value
                Me.RaisePropertyChanged("SequenceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Serial number text, passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=115)>  _
        Public Property SerialNo() As String
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("SerialNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Source code text, nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=116)>  _
        Public Property SourceCode() As String
            Get
                Return Me.sourceCodeField
            End Get
            Set
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property
        
        ''' <summary>
        ''' SourceTargetBranch and SourceTargetBranchCode at Order 118 are separate strings; neither
        ''' fills the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=117)>  _
        Public Property SourceTargetBranch() As String
            Get
                Return Me.sourceTargetBranchField
            End Get
            Set
                Me.sourceTargetBranchField = value
                Me.RaisePropertyChanged("SourceTargetBranch")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text, distinct from BranchCode at Order 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=118)>  _
        Public Property SourceTargetBranchCode() As String
            Get
                Return Me.sourceTargetBranchCodeField
            End Get
            Set
                Me.sourceTargetBranchCodeField = value
                Me.RaisePropertyChanged("SourceTargetBranchCode")
            End Set
        End Property
        
        ''' <summary>
        ''' SplitCode and SplitCodeText at Order 120 are stored separately; the text is not looked
        ''' up from the code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=119)>  _
        Public Property SplitCode() As String
            Get
                Return Me.splitCodeField
            End Get
            Set
                Me.splitCodeField = value
                Me.RaisePropertyChanged("SplitCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text paired in order with SplitCode but not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=120)>  _
        Public Property SplitCodeText() As String
            Get
                Return Me.splitCodeTextField
            End Get
            Set
                Me.splitCodeTextField = value
                Me.RaisePropertyChanged("SplitCodeText")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short group number whose text form SplitGroupText at Order 122 is set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=121)>  _
        Public Property SplitGroup() As Short
            Get
                Return Me.splitGroupField
            End Get
            Set
                Me.splitGroupField = value
                Me.RaisePropertyChanged("SplitGroup")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for SplitGroup; default False omits the number while SplitGroupText may still be
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SplitGroupSpecified() As Boolean
            Get
                Return Me.splitGroupFieldSpecified
            End Get
            Set
                Me.splitGroupFieldSpecified = value
                Me.RaisePropertyChanged("SplitGroupSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element that is written with text or as nil whatever SplitGroupSpecified says,
        ''' since strings have no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=122)>  _
        Public Property SplitGroupText() As String
            Get
                Return Me.splitGroupTextField
            End Get
            Set
                Me.splitGroupTextField = value
                Me.RaisePropertyChanged("SplitGroupText")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date, not checked against EndDate at Order 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=123)>  _
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("StartDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for StartDate; stays False on a read where the date is absent.
        ''' </summary>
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
        ''' Text, set independently of CustomerVendorNo at Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=124)>  _
        Public Property ToCustomerVendorNo() As String
            Get
                Return Me.toCustomerVendorNoField
            End Get
            Set
                Me.toCustomerVendorNoField = value
                Me.RaisePropertyChanged("ToCustomerVendorNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Target order number text, separate from OrderNo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=125)>  _
        Public Property ToOrderNo() As String
            Get
                Return Me.toOrderNoField
            End Get
            Set
                Me.toOrderNoField = value
                Me.RaisePropertyChanged("ToOrderNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Text, although OrderType is an Integer; moving values between the two needs an explicit
        ''' conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=126)>  _
        Public Property ToOrderType() As String
            Get
                Return Me.toOrderTypeField
            End Get
            Set
                Me.toOrderTypeField = value
                Me.RaisePropertyChanged("ToOrderType")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text, unrelated in code to OriginalCustomerVendorNo at Order 96.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=127)>  _
        Public Property ToOriginalCustomerVendorNo() As String
            Get
                Return Me.toOriginalCustomerVendorNoField
            End Get
            Set
                Me.toOriginalCustomerVendorNoField = value
                Me.RaisePropertyChanged("ToOriginalCustomerVendorNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Total cost as assigned; it is not computed as Quantity times CostPerUnit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=128)>  _
        Public Property TotalCost() As Double
            Get
                Return Me.totalCostField
            End Get
            Set
                Me.totalCostField = value
                Me.RaisePropertyChanged("TotalCost")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for TotalCost; default False omits it.
        ''' </summary>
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
        ''' The ACY total cost is kept separately from TotalCost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=129)>  _
        Public Property TotalCostACY() As Double
            Get
                Return Me.totalCostACYField
            End Get
            Set
                Me.totalCostACYField = value
                Me.RaisePropertyChanged("TotalCostACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for TotalCostACY to be written.
        ''' </summary>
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
        ''' Stored, not derived. For example, setting Quantity 3 and PricePerUnit 5 leaves
        ''' TotalPrice at 0 until 15 is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=130)>  _
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
                Me.RaisePropertyChanged("TotalPrice")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for TotalPrice; a True flag with value 0 sends a real zero total.
        ''' </summary>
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
        ''' The ACY total price is independent of TotalPrice and CurrencyFactor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=131)>  _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of TotalPriceSpecified.
        ''' </summary>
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
        ''' Not computed from SCTRatio and TotalSCTBaseAmount. For example, ratio 0.5 with base 100
        ''' leaves this at 0 unless 50 is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=132)>  _
        Public Property TotalSCTAmount() As Double
            Get
                Return Me.totalSCTAmountField
            End Get
            Set
                Me.totalSCTAmountField = value
                Me.RaisePropertyChanged("TotalSCTAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for TotalSCTAmount to be written.
        ''' </summary>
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
        ''' ACY variant held in its own field and flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=133)>  _
        Public Property TotalSCTAmountACY() As Double
            Get
                Return Me.totalSCTAmountACYField
            End Get
            Set
                Me.totalSCTAmountACYField = value
                Me.RaisePropertyChanged("TotalSCTAmountACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for TotalSCTAmountACY; default False omits it.
        ''' </summary>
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
        ''' A base amount stored as given, with no link to NonSCTAmount or NetAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=134)>  _
        Public Property TotalSCTBaseAmount() As Double
            Get
                Return Me.totalSCTBaseAmountField
            End Get
            Set
                Me.totalSCTBaseAmountField = value
                Me.RaisePropertyChanged("TotalSCTBaseAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for TotalSCTBaseAmount; stays False on a read where the element is missing.
        ''' </summary>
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
        
        ''' <summary>
        ''' ACY base amount, independent of TotalSCTBaseAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=135)>  _
        Public Property TotalSCTBaseAmountACY() As Double
            Get
                Return Me.totalSCTBaseAmountACYField
            End Get
            Set
                Me.totalSCTBaseAmountACYField = value
                Me.RaisePropertyChanged("TotalSCTBaseAmountACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set for TotalSCTBaseAmountACY to appear.
        ''' </summary>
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
        ''' A property named Type is legal here, and its element is written as Type; it is a Short
        ''' with no value check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=136)>  _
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
        ''' Flag for Type; default False omits the element.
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
        ''' Unit-of-measure text, not tied to Quantity in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=137)>  _
        Public Property UnitOfMeasureCode() As String
            Get
                Return Me.unitOfMeasureCodeField
            End Get
            Set
                Me.unitOfMeasureCodeField = value
                Me.RaisePropertyChanged("UnitOfMeasureCode")
            End Set
        End Property
        
        ''' <summary>
        ''' User identifier text, independent of InvoiceUser, CreatedBy and ModifiedBy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=138)>  _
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
        ''' A VAT amount as assigned; it is not computed from VatRatio and NetAmount. For example,
        ''' ratio 0.2 on 100 leaves this at 0 unless 20 is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=139)>  _
        Public Property VATAmount() As Double
            Get
                Return Me.vATAmountField
            End Get
            Set
                Me.vATAmountField = value
                Me.RaisePropertyChanged("VATAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for VATAmount; a True flag with 0 sends an explicit zero.
        ''' </summary>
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
        ''' ACY VAT amount, stored separately from VATAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=140)>  _
        Public Property VATAmountACY() As Double
            Get
                Return Me.vATAmountACYField
            End Get
            Set
                Me.vATAmountACYField = value
                Me.RaisePropertyChanged("VATAmountACY")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of VATAmountSpecified.
        ''' </summary>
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
        ''' Text, with no length or check-digit validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=141)>  _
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
        ''' A Date with its own flag, written at Order 142.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=142)>  _
        Public Property ValueEntryDate() As Date
            Get
                Return Me.valueEntryDateField
            End Get
            Set
                Me.valueEntryDateField = value
                Me.RaisePropertyChanged("ValueEntryDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for ValueEntryDate; default False omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueEntryDateSpecified() As Boolean
            Get
                Return Me.valueEntryDateFieldSpecified
            End Get
            Set
                Me.valueEntryDateFieldSpecified = value
                Me.RaisePropertyChanged("ValueEntryDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double ratio; no range check, and no amount in the class is recalculated when it
        ''' changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=143)>  _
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
        ''' Must be True for VatRatio to be written.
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
        
        ''' <summary>
        ''' Text, separate from MakeCode at Order 78.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=144)>  _
        Public Property VehicleMakeCode() As String
            Get
                Return Me.vehicleMakeCodeField
            End Get
            Set
                Me.vehicleMakeCodeField = value
                Me.RaisePropertyChanged("VehicleMakeCode")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date, not compared with any other date here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=145)>  _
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
        ''' Flag for VehicleRegistrationDate; set True on read only when the element is present.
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
        ''' Vendor invoice number text, independent of InvoiceNo at Order 56.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=146)>  _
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
        ''' Order 147 makes this the last element written in the sequence. It is nullable text like
        ''' most strings here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=147)>  _
        Public Property VendorOrderNo() As String
            Get
                Return Me.vendorOrderNoField
            End Get
            Set
                Me.vendorOrderNoField = value
                Me.RaisePropertyChanged("VendorOrderNo")
            End Set
        End Property
        
        '''<summary>
        '''Bir özellik değiştiğinde oluşur.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Özellik değiştiği zaman oluşturmak için kullanılan yöntem
        '''</summary>
        '''<param name="propertyName">değişen özelliğin adını oluşturan özellik.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call. RaiseEvent does nothing when
            ' no handler is attached, so an unobserved instance pays only that allocation. There
            ' is no equality check, so assigning the same value twice raises the event twice.
            ' Handlers get Me as the sender and only the property name, never the old or new
            ' value. Because XmlSerializer fills objects through these setters, handlers attached
            ' before deserialization fire once for each element read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
