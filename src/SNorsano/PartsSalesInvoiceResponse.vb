' Holds one parts-sales invoice line as a plain record that XmlSerializer maps, property by
' property, onto child elements in a fixed order inside the namespace named on the class. Data
' enters through the property setters, whether called by your code or by the deserializer. Each
' setter stores the value in its backing field and then calls RaisePropertyChanged, which raises
' PropertyChanged for any listener. Every value-type property is paired with a Boolean Specified
' flag that the serializer reads to decide whether to write the element, and that it sets when it
' reads one. String properties use Nothing and xsi:nil instead of a flag. Setting a value never
' sets its flag, so code that builds an instance for output must set both.
Imports System.ServiceModel

Namespace SNorsano

    ''' <summary>
    ''' Serializable allows formatter-based serialization of the fields, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType puts the type's elements in the given
    ''' namespace. When reading, elements from any other namespace do not bind to these properties:
    ''' they are treated as unknown, so the properties keep their defaults instead of failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class PartsSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing fields hold each value between setter and getter. Numeric fields start at
        ''' zero, Date fields at Date.MinValue, and string fields at Nothing until a setter or the
        ''' deserializer assigns them.
        ''' </summary>
        Private amountIncludingVATField As Double

        ''' <summary>
        ''' Every flag field like this starts False. A newly constructed instance therefore
        ''' serializes with all value-type elements left out, whatever their fields hold, until the
        ''' matching Specified property is set to True.
        ''' </summary>
        Private amountIncludingVATFieldSpecified As Boolean

        Private amountIncludingVATACYField As Double

        Private amountIncludingVATACYFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no companion flag. Whether the serializer writes them depends on
        ''' whether the reference is Nothing, combined with the IsNullable setting on the property.
        ''' </summary>
        Private areaField As String

        Private branchCodeField As String

        Private costPerUnitField As Double

        Private costPerUnitFieldSpecified As Boolean

        Private costPerUnitACYField As Double

        Private costPerUnitACYFieldSpecified As Boolean

        ''' <summary>
        ''' A Date field keeps a full DateTime, including its Kind. When the CreationDate element is
        ''' missing, this stays at Date.MinValue, so check the flag below rather than comparing
        ''' dates.
        ''' </summary>
        Private creationDateField As Date

        Private creationDateFieldSpecified As Boolean

        Private currencyField As String

        Private currencyFactorField As Double

        Private currencyFactorFieldSpecified As Boolean

        Private customerVendorNoField As String

        Private customerVendorTypeField As String

        Private dbNameField As String

        Private departmentCodeField As String

        Private detailIdField As String

        Private discountAmountField As Double

        Private discountAmountFieldSpecified As Boolean

        Private discountAmountACYField As Double

        Private discountAmountACYFieldSpecified As Boolean

        Private discountRateField As Double

        Private discountRateFieldSpecified As Boolean

        ''' <summary>
        ''' This is a Long, unlike the Double amounts, so line numbers round-trip as exact integers.
        ''' An incoming value with a fractional part, or one outside Long's range, makes
        ''' deserialization throw.
        ''' </summary>
        Private documentLineNoField As Long

        Private documentLineNoFieldSpecified As Boolean

        Private documentNoField As String

        Private fCCodeField As String

        Private headerIdField As String

        Private integrationKeyField As String

        ''' <summary>
        ''' Flags of type Short map to xs:short. An incoming value above 32767 or below -32768 makes
        ''' deserialization throw rather than wrap around.
        ''' </summary>
        Private isCancelField As Short

        Private isCancelFieldSpecified As Boolean

        Private isEInvoiceField As Short

        Private isEInvoiceFieldSpecified As Boolean

        Private isReverseRecordField As Short

        Private isReverseRecordFieldSpecified As Boolean

        Private isTevkifatField As Short

        Private isTevkifatFieldSpecified As Boolean

        Private itemCommentField As String

        Private itemDescriptionField As String

        Private itemNoField As String

        ''' <summary>
        ''' LineType is kept as a raw Short. No member here converts it to an enumeration or checks
        ''' it against a set of allowed values.
        ''' </summary>
        Private lineTypeField As Short

        Private lineTypeFieldSpecified As Boolean

        Private makeCodeField As String

        Private modelCodeField As String

        Private modelYearField As String

        Private netAmountField As Double

        Private netAmountFieldSpecified As Boolean

        Private netAmountACYField As Double

        Private netAmountACYFieldSpecified As Boolean

        Private orderDateField As Date

        Private orderDateFieldSpecified As Boolean

        Private orderNoField As String

        Private partTypeField As String

        Private plateField As String

        Private postingDateField As Date

        Private postingDateFieldSpecified As Boolean

        Private pricePerUnitField As Double

        Private pricePerUnitFieldSpecified As Boolean

        Private pricePerUnitACYField As Double

        Private pricePerUnitACYFieldSpecified As Boolean

        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        Private splitCodeField As String

        Private splitGroupField As Short

        Private splitGroupFieldSpecified As Boolean

        Private totalCostField As Double

        Private totalCostFieldSpecified As Boolean

        Private totalCostACYField As Double

        Private totalCostACYFieldSpecified As Boolean

        Private totalPriceField As Double

        Private totalPriceFieldSpecified As Boolean

        Private totalPriceACYField As Double

        Private totalPriceACYFieldSpecified As Boolean

        Private userIDField As String

        Private vINField As String

        Private vatRatioField As Double

        Private vatRatioFieldSpecified As Boolean

        Private vehicleMakeCodeField As String

        ''' <summary>
        ''' Order values 0 through 52 fix the element sequence. Once any member carries an Order,
        ''' XmlSerializer requires one on every serialized member, so any new element property needs
        ''' its own Order value. Renumbering changes the sequence that is both written and expected
        ''' when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AmountIncludingVAT() As Double
            Get
                Return Me.amountIncludingVATField
            End Get
            Set
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' that reads AmountIncludingVAT back sees the new value.
                Me.amountIncludingVATField = value
                ' The string must match the property name exactly, because binding listeners match
                ' notifications by name. If the property is renamed and this literal is not, their
                ' updates stop without any error.
                Me.RaisePropertyChanged("AmountIncludingVAT")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, yet XmlSerializer still reads it through the
        ''' Specified naming convention. For example, with AmountIncludingVAT = 118 and this flag
        ''' False, no AmountIncludingVAT element is written. Set it to True and the element carries
        ''' 118.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountIncludingVATSpecified() As Boolean
            Get
                Return Me.amountIncludingVATFieldSpecified
            End Get
            Set
                ' When reading, the serializer sets this to True whenever the AmountIncludingVAT
                ' element is present. False after deserialization therefore means the element was
                ' absent, not that the amount was zero.
                Me.amountIncludingVATFieldSpecified = value
                Me.RaisePropertyChanged("AmountIncludingVATSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The value and its flag are independent: assigning AmountIncludingVATACY leaves
        ''' AmountIncludingVATACYSpecified as it was. Code that fills an instance must set both, or
        ''' the new value is left out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        ''' IsNullable True means a Nothing Area is written as an empty element marked
        ''' xsi:nil="true" instead of being left out. Reading that element back produces Nothing
        ''' again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' Strings are stored exactly as given, with no trimming or length checks. An empty
                ' string serializes as an empty element without the nil marker, so it stays
                ' distinct from Nothing.
                Me.areaField = value
                Me.RaisePropertyChanged("Area")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Doubles are written in invariant-culture form, so 12.5 appears as 12.5 whatever the
        ''' machine's decimal separator. NaN and infinities are written as NaN and INF rather than
        ''' being rejected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        ''' Flag setters raise their own notification under the Specified name. A listener therefore
        ''' receives two PropertyChanged events when code sets both CostPerUnit and this flag.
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
        ''' The serializer writes the DateTime according to its Kind. A Utc value gets a Z suffix, a
        ''' Local value gets the machine's UTC offset, and an Unspecified value gets neither. Two
        ''' machines can therefore write different text for the same Date.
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
        ''' While this flag is False, CreationDate is left out even if it holds a real date. After
        ''' reading, False together with CreationDate = Date.MinValue means no date was present in
        ''' the XML.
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
        ''' Currency is plain text that nothing here validates. Only Nothing triggers the nil form;
        ''' any other string, including an empty one, is written as it stands.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' CurrencyFactor is carried exactly as received. No member here relates it to Currency or
        ''' to the ACY amounts, so any conversion is left to the caller.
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
        ''' This flag is the only way to tell the two zero cases apart. CurrencyFactor = 0 with the
        ''' flag False means the element was missing, while 0 with the flag True means the XML
        ''' actually contained 0.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        ''' CustomerVendorType is a free string rather than an enumeration. Any text received is
        ''' kept, and unexpected values pass through deserialization without error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        ''' No ElementName is given, so the element name is taken from the property name. Renaming
        ''' DbName changes the element the reader looks for, and incoming DbName values would then
        ''' be ignored as unknown.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        ''' DetailId and HeaderId are both strings. Whatever identifier format arrives is accepted,
        ''' and no member here links a detail to a header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        ''' DiscountAmount, DiscountAmountACY and DiscountRate are stored separately. Nothing here
        ''' recomputes one from another, so setting DiscountRate = 10 leaves DiscountAmount
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' As with every value-type element, DiscountRate = 0 is still written when
        ''' DiscountRateSpecified is True. Only the flag controls whether the element is written,
        ''' not whether the value is zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' DocumentNo and OrderNo are separate strings with no relationship enforced between them.
        ''' Either can be Nothing independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property DocumentNo() As String
            Get
                Return Me.documentNoField
            End Get
            Set
                Me.documentNoField = value
                Me.RaisePropertyChanged("DocumentNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property FCCode() As String
            Get
                Return Me.fCCodeField
            End Get
            Set
                Me.fCCodeField = value
                Me.RaisePropertyChanged("FCCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
        ''' Unlike the other strings, IntegrationKey has no IsNullable. Nothing therefore makes the
        ''' serializer leave the element out entirely instead of writing a nil one. On reading, both
        ''' a missing element and a nil one leave IntegrationKey as Nothing.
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
        ''' For example, reading an element IsCancel with text 1 stores IsCancel = 1 and sets
        ''' IsCancelSpecified to True. The raw number is kept; nothing converts it to a Boolean.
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

        ''' <summary>
        ''' IsCancel defaults to 0 whether or not the element was present. A consumer that must tell
        ''' "absent" from 0 has to test this flag.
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
        ''' No range is enforced on IsEInvoice. Any Short from -32768 to 32767 is stored, raises the
        ''' notification, and is written when IsEInvoiceSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
        ''' IsReverseRecord follows the same pattern of a Short value plus a flag. Setting it to a
        ''' new number does not touch any amount or sign elsewhere in the record.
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

        ''' <summary>
        ''' IsTevkifat is stored as it stands. Its flag must be True for a set value to reach the
        ''' XML output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property IsTevkifat() As Short
            Get
                Return Me.isTevkifatField
            End Get
            Set
                Me.isTevkifatField = value
                Me.RaisePropertyChanged("IsTevkifat")
            End Set
        End Property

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
        ''' The element names ItemComment, ItemDescription and ItemNo come directly from the
        ''' property names, since no ElementName is given. All three accept Nothing and then
        ''' serialize in the nil form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property ItemComment() As String
            Get
                Return Me.itemCommentField
            End Get
            Set
                Me.itemCommentField = value
                Me.RaisePropertyChanged("ItemComment")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
                Me.RaisePropertyChanged("ItemDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property ItemNo() As String
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("ItemNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
        ''' If this flag stays False, LineType is left out of the output. A receiver would then see
        ''' no line type at all rather than 0.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
        ''' Amounts are Doubles, so decimal fractions such as 0.1 are held approximately. Adding
        ''' several line values can differ from an exact decimal total in the last digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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
        ''' The ACY amounts are stored independently of their plain counterparts. Setting NetAmount
        ''' does not change NetAmountACY or its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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
        ''' OrderDate follows the same DateTime Kind rules as CreationDate when it is written. A
        ''' missing element leaves Date.MinValue here and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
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
        ''' Set this to True alongside OrderDate when building output. Assigning the date alone
        ''' leaves the element out.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
                Me.RaisePropertyChanged("OrderNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property PartType() As String
            Get
                Return Me.partTypeField
            End Get
            Set
                Me.partTypeField = value
                Me.RaisePropertyChanged("PartType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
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
        ''' PostingDate is independent of OrderDate and CreationDate. No member here checks their
        ''' chronological order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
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
        ''' No member multiplies PricePerUnit by Quantity. For example, PricePerUnit 10, Quantity 3
        ''' and TotalPrice 25 are all kept and written exactly as set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        ''' Quantity is a Double, so fractional quantities such as 2.5 are accepted. Negative values
        ''' are stored without any check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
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
        ''' When this flag is False, Quantity is omitted from the output even if it is non-zero. For
        ''' example, Quantity 4 with the flag False produces no Quantity element.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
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
        ''' SplitGroup is a Short with its own flag, while SplitCode is a string without one. A
        ''' SplitCode can be written while SplitGroup is left out, and the other way round.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property SplitGroup() As Short
            Get
                Return Me.splitGroupField
            End Get
            Set
                Me.splitGroupField = value
                Me.RaisePropertyChanged("SplitGroup")
            End Set
        End Property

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
        ''' TotalCost is not derived from CostPerUnit and Quantity. Every total in this class is a
        ''' stored value that the caller must keep consistent if that matters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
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
        ''' TotalPrice and TotalPriceACY each need their own flag set to True. Otherwise one can
        ''' appear in the output without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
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
        ''' UserID is written in the nil form when it is Nothing. No member here checks its format
        ''' or length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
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
        ''' Because the element name comes from the property name, the element is literally named
        ''' VIN. Changing the capitalisation would break matching, since XML element names are
        ''' case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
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
        ''' No member derives AmountIncludingVAT from NetAmount and VatRatio. All three are
        ''' independent stored values, and VatRatio's scale is whatever the sender used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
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
        ''' This is the last Specified flag in the class. Like the others, it is ignored as an
        ''' element but still read by the serializer's naming convention.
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
        ''' VehicleMakeCode holds the highest Order, 52, so a new element added at the end must take
        ''' 53. It is a separate string from MakeCode, and nothing keeps the two equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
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
        ''' The event is declared as the implementation of INotifyPropertyChanged.PropertyChanged.
        ''' Code that holds the object only through the interface therefore receives every setter's
        ''' notification.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Protected so a derived class can raise notifications for its own properties
        ''' through the same event. Because the deserializer assigns values through the setters,
        ''' notifications also fire while XML is being read.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on an instance
            ' nobody listens to. Handlers run synchronously on the setter's thread. A handler that
            ' throws makes the assignment appear to fail, even though the field was already
            ' stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
