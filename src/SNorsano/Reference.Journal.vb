' Defines two XML-serializable data classes for journal data: JournalResponse carries one journal
' line (item, quantity, unit and total cost and price in plain and ACY variants, dates, flags),
' and FiDataHeaderResponseOfJournalResponsedImvznxy carries a header whose Details array holds
' those lines. Both use one pattern: each property reads or writes a private backing field, and
' each setter then raises PropertyChanged with the property's own name. Every value-typed element
' is paired with an XmlIgnore'd XxxSpecified Boolean that XmlSerializer checks before writing the
' element and sets to True when reading it. The order of elements in the XML comes from the Order
' values.
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace SNorsano

''' <summary>
''' One journal line as exchanged in XML. The XmlType namespace must match the namespace of the
''' incoming elements, or XmlSerializer will not bind them to this class and the properties keep
''' their defaults. DebuggerStepThrough makes the debugger step over these trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
Public Class JournalResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are only touched through the matching properties, so every change made that
    ''' way is announced through PropertyChanged.
    ''' </summary>
    Private areaField As String
    
    Private branchCodeField As String
    
    ''' <summary>
    ''' Value-type fields such as this one default to 0, which XML cannot tell apart from a real
    ''' zero; the Specified flag that follows records whether a value is actually present.
    ''' </summary>
    Private costPerUnitField As Double
    
    ''' <summary>
    ''' Starts False, so a freshly built object writes no CostPerUnit element until the caller sets
    ''' this flag to True.
    ''' </summary>
    Private costPerUnitFieldSpecified As Boolean
    
    Private costPerUnitACYField As Double
    
    Private costPerUnitACYFieldSpecified As Boolean
    
    ''' <summary>
    ''' Defaults to Date.MinValue while creationDateFieldSpecified is False; readers should check
    ''' the flag before trusting the date.
    ''' </summary>
    Private creationDateField As Date
    
    Private creationDateFieldSpecified As Boolean
    
    Private currencyField As String
    
    Private currencyFactorField As Double
    
    Private currencyFactorFieldSpecified As Boolean
    
    Private customerVendorNoField As String
    
    Private customerVendorTypeField As String
    
    Private dbNameField As String
    
    Private detailIdField As String
    
    ''' <summary>
    ''' Long rather than Integer, so line numbers beyond the 32-bit range still round-trip.
    ''' </summary>
    Private documentLineNoField As Long
    
    Private documentLineNoFieldSpecified As Boolean
    
    Private documentNoField As String
    
    Private entryNoField As Long
    
    Private entryNoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as Short here, while the header class stores its flag-like codes as Integer; values
    ''' copied between the two must fit in a Short.
    ''' </summary>
    Private entryTypeField As Short
    
    Private entryTypeFieldSpecified As Boolean
    
    Private headerIdField As String
    
    Private integrationKeyField As String
    
    ''' <summary>
    ''' Short here, but Integer for the header's IsCancel; the two are separate fields with no link
    ''' in this code.
    ''' </summary>
    Private isCancelField As Short
    
    Private isCancelFieldSpecified As Boolean
    
    Private isReverseRecordField As Short
    
    Private isReverseRecordFieldSpecified As Boolean
    
    Private itemDescriptionField As String
    
    Private itemNoField As String
    
    Private makeCodeField As String
    
    Private partTypeField As String
    
    Private postingDateField As Date
    
    Private postingDateFieldSpecified As Boolean
    
    Private pricePerUnitField As Double
    
    Private pricePerUnitFieldSpecified As Boolean
    
    Private pricePerUnitACYField As Double
    
    Private pricePerUnitACYFieldSpecified As Boolean
    
    Private quantityField As Double
    
    Private quantityFieldSpecified As Boolean
    
    Private sourceCodeField As String
    
    Private supplierCodeField As String
    
    Private totalCostField As Double
    
    Private totalCostFieldSpecified As Boolean
    
    Private totalCostACYField As Double
    
    Private totalCostACYFieldSpecified As Boolean
    
    Private totalPriceField As Double
    
    Private totalPriceFieldSpecified As Boolean
    
    Private totalPriceACYField As Double
    
    Private totalPriceACYFieldSpecified As Boolean
    
    Private userIDField As String
    
    Private vatRatioField As Double
    
    Private vatRatioFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an empty element marked xsi:nil rather
    ''' than being omitted, so the element is always present on output. Order:=0 puts it first in
    ''' the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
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
    ''' Order values here run 0 to 34 in declaration order; XmlSerializer rejects a type where some
    ''' serialized members carry Order and others do not, so any new element needs its own Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    ''' A Double element with no IsNullable; whether it is written depends only on
    ''' CostPerUnitSpecified. For example, CostPerUnit = 12.5 with the flag False writes nothing,
    ''' and with the flag True writes a CostPerUnit element holding 12.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CostPerUnit() As Double
        Get
            Return Me.costPerUnitField
        End Get
        Set
            ' Assigning the value does not set CostPerUnitSpecified; callers building a request
            ' must set both, and each assignment raises its own PropertyChanged.
            Me.costPerUnitField = value
            Me.RaisePropertyChanged("CostPerUnit")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer finds it by the name pattern
    ''' property name plus Specified, so renaming either side breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CostPerUnitSpecified() As Boolean
        Get
            Return Me.costPerUnitFieldSpecified
        End Get
        Set
            ' During deserialization XmlSerializer sets this to True when a CostPerUnit element is
            ' present; an absent element leaves it False and CostPerUnit at 0.
            Me.costPerUnitFieldSpecified = value
            Me.RaisePropertyChanged("CostPerUnitSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule as CostPerUnit, tracked by its own separate flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' Written as an xs:dateTime element only when CreationDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    ''' False after reading input that lacks the element; CreationDate is then Date.MinValue, not a
    ''' real date.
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
    ''' A nullable string element: a Nothing value produces an xsi:nil element instead of dropping
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' Stored and exchanged as given; nothing in this class applies it to any amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property CurrencyFactor() As Double
        Get
            Return Me.currencyFactorField
        End Get
        Set
            ' Raises the event even when the new value equals the old one, since no comparison is
            ' made.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CustomerVendorNo() As String
        Get
            Return Me.customerVendorNoField
        End Get
        Set
            Me.customerVendorNoField = value
            Me.RaisePropertyChanged("CustomerVendorNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Order 9 element; like the other strings, only its position and nil handling are controlled
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property DbName() As String
        Get
            Return Me.dbNameField
        End Get
        Set
            Me.dbNameField = value
            Me.RaisePropertyChanged("DbName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Presence governed by DocumentLineNoSpecified; a line number of 0 with the flag False is not
    ''' written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' EntryNo is a Long with its own Specified flag, so 0 and missing remain distinguishable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property EntryNo() As Long
        Get
            Return Me.entryNoField
        End Get
        Set
            Me.entryNoField = value
            Me.RaisePropertyChanged("EntryNo")
        End Set
    End Property
    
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
    ''' EntryType values are carried as raw Short numbers; this class gives them no named meaning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property EntryType() As Short
        Get
            Return Me.entryTypeField
        End Get
        Set
            Me.entryTypeField = value
            Me.RaisePropertyChanged("EntryType")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    ''' Unlike the neighbouring strings this element has no IsNullable, so a Nothing IntegrationKey
    ''' is left out of the output instead of being written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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
    ''' A Short flag, not a Boolean, so any numeric value in the XML is accepted and kept as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
    ''' Same Short-plus-Specified shape as IsCancel, kept independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property ItemDescription() As String
        Get
            Return Me.itemDescriptionField
        End Get
        Set
            Me.itemDescriptionField = value
            Me.RaisePropertyChanged("ItemDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property ItemNo() As String
        Get
            Return Me.itemNoField
        End Get
        Set
            Me.itemNoField = value
            Me.RaisePropertyChanged("ItemNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property MakeCode() As String
        Get
            Return Me.makeCodeField
        End Get
        Set
            Me.makeCodeField = value
            Me.RaisePropertyChanged("MakeCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' PostingDate is separate from CreationDate; both default to Date.MinValue and have their own
    ''' Specified flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
    ''' Unit and total amounts are separate elements; no member of this class computes one from
    ''' another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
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
    ''' Quantity is a Double, so fractional amounts are kept; for example 2.5 read from XML sets
    ''' Quantity to 2.5 and QuantitySpecified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property SourceCode() As String
        Get
            Return Me.sourceCodeField
        End Get
        Set
            Me.sourceCodeField = value
            Me.RaisePropertyChanged("SourceCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property SupplierCode() As String
        Get
            Return Me.supplierCodeField
        End Get
        Set
            Me.supplierCodeField = value
            Me.RaisePropertyChanged("SupplierCode")
        End Set
    End Property
    
    ''' <summary>
    ''' TotalCost is stored as received, not derived; with Quantity 2 and CostPerUnit 5 it stays
    ''' whatever the XML said, not necessarily 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
    ''' TotalPrice, like TotalCost, is independent of PricePerUnit and Quantity in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
    ''' TotalPriceACY is the last amount element, at Order 32, before UserID and VatRatio.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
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
    ''' Nullable string at Order 33; Nothing is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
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
    ''' Last element, Order 34; VatRatio is kept as a raw Double with no range check here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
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
    
    ''' <summary>
    ''' Handlers run synchronously on whatever thread calls a setter, including the thread running
    ''' XmlSerializer while it fills the object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all setters; the name passed must match the property name exactly, so a renamed
    ''' property needs its string changed too or listeners will watch the wrong name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so objects with no subscribers need
        ' no null check.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Header of a journal document as exchanged in XML, wrapping its lines in Details. It uses the
''' same XML namespace as JournalResponse, and the same property and PropertyChanged pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
Public Class FiDataHeaderResponseOfJournalResponsedImvznxy
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Area, BranchCode, DocumentNo, HeaderId, IntegrationKey, IsCancel, IsReverseRecord and
    ''' SourceCode also exist on each JournalResponse; no code here copies or checks them between
    ''' the header and its lines.
    ''' </summary>
    Private areaField As String
    
    Private branchCodeField As String
    
    Private cancelledDocumentNoField As String
    
    Private createdByField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue until CreatedDateSpecified is True.
    ''' </summary>
    Private createdDateField As Date
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held apart from detailsField; nothing keeps it equal to Details.Length, so a header may
    ''' report 3 rows while carrying 2 or none.
    ''' </summary>
    Private detailRowCountField As Integer
    
    Private detailRowCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Array of line objects; Nothing and an empty array are different states, shown below by how
    ''' Details serializes.
    ''' </summary>
    Private detailsField() As JournalResponse
    
    Private documentNoField As String
    
    Private explanationField As String
    
    Private fiCancelDocumentNoField As String
    
    Private fiCancelMessageField As String
    
    Private fiDocumentNoField As String
    
    Private fiMessageField As String
    
    Private fiStatusField As Integer
    
    Private fiStatusFieldSpecified As Boolean
    
    Private headerIdField As String
    
    Private integrationKeyField As String
    
    ''' <summary>
    ''' Integer here, while JournalResponse stores IsCancel as Short.
    ''' </summary>
    Private isCancelField As Integer
    
    Private isCancelFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean element that still has a Specified flag, so False and missing stay distinct:
    ''' IsDelivered False with the flag True writes an element holding false, while the flag False
    ''' writes nothing.
    ''' </summary>
    Private isDeliveredField As Boolean
    
    Private isDeliveredFieldSpecified As Boolean
    
    Private isEInvoiceField As Integer
    
    Private isEInvoiceFieldSpecified As Boolean
    
    Private isMainRecordField As Integer
    
    Private isMainRecordFieldSpecified As Boolean
    
    Private isReverseRecordField As Integer
    
    Private isReverseRecordFieldSpecified As Boolean
    
    ''' <summary>
    ''' Long-valued register number with its own presence flag.
    ''' </summary>
    Private itemRegisterNoField As Long
    
    Private itemRegisterNoFieldSpecified As Boolean
    
    Private modifiedByField As String
    
    Private modifiedDateField As Date
    
    Private modifiedDateFieldSpecified As Boolean
    
    Private sourceCodeField As String
    
    ''' <summary>
    ''' Order values here run 0 to 24 in declaration order; new serialized members must also carry
    ''' an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Area() As String
        Get
            Return Me.areaField
        End Get
        Set
            Me.areaField = value
            Me.RaisePropertyChanged("Area")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BranchCode() As String
        Get
            Return Me.branchCodeField
        End Get
        Set
            Me.branchCodeField = value
            Me.RaisePropertyChanged("BranchCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CancelledDocumentNo() As String
        Get
            Return Me.cancelledDocumentNoField
        End Get
        Set
            Me.cancelledDocumentNoField = value
            Me.RaisePropertyChanged("CancelledDocumentNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As String
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CreatedDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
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
    ''' Written only when DetailRowCountSpecified is True; a count of 0 with the flag False is
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property DetailRowCount() As Integer
        Get
            Return Me.detailRowCountField
        End Get
        Set
            Me.detailRowCountField = value
            Me.RaisePropertyChanged("DetailRowCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DetailRowCountSpecified() As Boolean
        Get
            Return Me.detailRowCountFieldSpecified
        End Get
        Set
            Me.detailRowCountFieldSpecified = value
            Me.RaisePropertyChanged("DetailRowCountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a wrapper Details element with one child per line, named after
    ''' JournalResponse; IsNullable makes a Nothing array appear as a nil wrapper, while an empty
    ''' array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Details() As JournalResponse()
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing the array raises PropertyChanged("Details"), but changing an element in
            ' place or a line's own property does not; those changes surface only on that
            ' JournalResponse's own event.
            Me.detailsField = value
            Me.RaisePropertyChanged("Details")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property DocumentNo() As String
        Get
            Return Me.documentNoField
        End Get
        Set
            Me.documentNoField = value
            Me.RaisePropertyChanged("DocumentNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Explanation() As String
        Get
            Return Me.explanationField
        End Get
        Set
            Me.explanationField = value
            Me.RaisePropertyChanged("Explanation")
        End Set
    End Property
    
    ''' <summary>
    ''' The Fi* strings are stored as received; no member of this class reads or sets them based on
    ''' FiStatus.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property FiCancelDocumentNo() As String
        Get
            Return Me.fiCancelDocumentNoField
        End Get
        Set
            Me.fiCancelDocumentNoField = value
            Me.RaisePropertyChanged("FiCancelDocumentNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FiCancelMessage() As String
        Get
            Return Me.fiCancelMessageField
        End Get
        Set
            Me.fiCancelMessageField = value
            Me.RaisePropertyChanged("FiCancelMessage")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FiDocumentNo() As String
        Get
            Return Me.fiDocumentNoField
        End Get
        Set
            Me.fiDocumentNoField = value
            Me.RaisePropertyChanged("FiDocumentNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FiMessage() As String
        Get
            Return Me.fiMessageField
        End Get
        Set
            Me.fiMessageField = value
            Me.RaisePropertyChanged("FiMessage")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer status code carried without interpretation; FiStatusSpecified tells whether it was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property FiStatus() As Integer
        Get
            Return Me.fiStatusField
        End Get
        Set
            Me.fiStatusField = value
            Me.RaisePropertyChanged("FiStatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FiStatusSpecified() As Boolean
        Get
            Return Me.fiStatusFieldSpecified
        End Get
        Set
            Me.fiStatusFieldSpecified = value
            Me.RaisePropertyChanged("FiStatusSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' No IsNullable, as on JournalResponse, so a Nothing value is left out instead of written as
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property IntegrationKey() As String
        Get
            Return Me.integrationKeyField
        End Get
        Set
            Me.integrationKeyField = value
            Me.RaisePropertyChanged("IntegrationKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property IsCancel() As Integer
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
    ''' Assigning IsDelivered does not touch IsDeliveredSpecified; both must be set for the value to
    ''' be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property IsDelivered() As Boolean
        Get
            Return Me.isDeliveredField
        End Get
        Set
            Me.isDeliveredField = value
            Me.RaisePropertyChanged("IsDelivered")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeliveredSpecified() As Boolean
        Get
            Return Me.isDeliveredFieldSpecified
        End Get
        Set
            Me.isDeliveredFieldSpecified = value
            Me.RaisePropertyChanged("IsDeliveredSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsEInvoice, IsMainRecord and IsReverseRecord are Integer flags, each with its own Specified
    ''' flag and no shared rule between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property IsMainRecord() As Integer
        Get
            Return Me.isMainRecordField
        End Get
        Set
            Me.isMainRecordField = value
            Me.RaisePropertyChanged("IsMainRecord")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsMainRecordSpecified() As Boolean
        Get
            Return Me.isMainRecordFieldSpecified
        End Get
        Set
            Me.isMainRecordFieldSpecified = value
            Me.RaisePropertyChanged("IsMainRecordSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property IsReverseRecord() As Integer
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
    ''' ItemRegisterNo is a Long and is omitted unless ItemRegisterNoSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property ItemRegisterNo() As Long
        Get
            Return Me.itemRegisterNoField
        End Get
        Set
            Me.itemRegisterNoField = value
            Me.RaisePropertyChanged("ItemRegisterNo")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' Defaults to Date.MinValue, which is meaningful only while ModifiedDateSpecified is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
            Me.RaisePropertyChanged("ModifiedDate")
        End Set
    End Property
    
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
    ''' Last element, Order 24; any new element after it would need Order 25 or above to keep it at
    ''' the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Raised after the field is assigned, so handlers reading the property see the new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in JournalResponse but a separate member; each class raises only its own
    ''' events, and the header does not relay events from its lines.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on every call, even when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
