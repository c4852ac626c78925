' Describes, as three nested data classes, the XML shape of a response that carries cash register
' apply records, so that XmlSerializer can turn that XML into objects and back. The outer
' FiModelDataResponseOfCashRegisterAppliesResponsedImvznxy holds an array of
' FiDataHeaderResponseOfCashRegisterAppliesResponsedImvznxy headers, and each header holds an
' array of CashRegisterAppliesResponse detail rows. Data therefore flows from the root through
' HeaderList and then into each header's Details. Every property keeps its value in a private
' backing field and raises PropertyChanged through its class's own RaisePropertyChanged on each
' set, including the sets XmlSerializer makes while reading. Each value-type element is paired
' with an XmlIgnore'd Specified flag, and that flag decides whether the element is written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace SNorsano
    
    ''' <summary>
    ''' One detail row of the response. XmlType puts its elements in the service's data-contract
    ''' namespace, so incoming element names must match that namespace as well as the local names.
    ''' XmlSerializer ignores elements in any other namespace and leaves the matching properties at
    ''' their defaults. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps design tools from opening the class in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class CashRegisterAppliesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold values exactly as assigned, because the properties do no
        ''' validation or trimming. Any string, including Nothing, is stored as given.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' Starts as Date.MinValue, so on its own this field cannot show whether the element was
        ''' absent; creationDateFieldSpecified records that.
        ''' </summary>
        Private creationDateField As Date
        
        ''' <summary>
        ''' Every Specified flag starts False. A new instance therefore writes none of the paired
        ''' value-type elements until each flag is set to True, and while reading, XmlSerializer
        ''' sets a flag True for each element it finds.
        ''' </summary>
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Starts at 0. A factor of 0 and a missing factor look the same here, so only
        ''' currencyFactorFieldSpecified tells them apart.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private customerVendorNoField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' Long holds 64-bit values, so line numbers up to about 9.2e18 read without overflow.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        Private entryNoField As Long
        
        Private entryNoFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Short here, while the header class uses Integer for its own IsCancel. An incoming value
        ''' outside -32768 to 32767 cannot be converted into this field and makes deserialization
        ''' fail.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private netAmountField As Double
        
        Private netAmountFieldSpecified As Boolean
        
        Private netAmountLCYField As Double
        
        Private netAmountLCYFieldSpecified As Boolean
        
        Private orderNoField As String
        
        Private orderTypeField As Integer
        
        Private orderTypeFieldSpecified As Boolean
        
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        Private toCustomerVendorNoField As String
        
        Private toOrderNoField As String
        
        Private toOrderTypeField As String
        
        Private userIDField As String
        
        ''' <summary>
        ''' IsNullable:=True makes a Nothing value be written as an empty element marked xsi:nil
        ''' instead of being left out, and such an element reads back as Nothing. Order:=0 makes
        ''' this the first element in the sequence. Once any member carries Order, XmlSerializer
        ''' requires it on every serialized member, so a new property needs its own unused Order
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads Area
                ' already sees the new value. The event fires on every set, even when the value is
                ' unchanged.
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
        
        ''' <summary>
        ''' There is no IsNullable here because Date is a value type; whether this element appears
        ''' depends on CreationDateSpecified instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer recognises a member named
        ''' after another member plus Specified and uses it to decide whether CreationDate is
        ''' written. Example: if CreationDate is set but this flag stays False, no CreationDate
        ''' element is sent.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' XmlSerializer writes a Double in invariant format, so 1.5 goes out as 1.5 whatever the
        ''' current thread culture is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        ''' CustomerVendorNo and ToCustomerVendorNo are separate, independent strings; nothing in
        ''' this class links or checks one against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CustomerVendorNo() As String
            Get
                Return Me.customerVendorNoField
            End Get
            Set
                Me.customerVendorNoField = value
                Me.RaisePropertyChanged("CustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Order:=7 places this element after DetailId and before DocumentNo. Reading tolerates
        ''' missing elements, but elements must follow this sequence to be matched reliably.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
        ''' sent as an explicit 0.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' EntryNo follows the same rule: the value is sent only while EntryNoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        ''' Unlike the nullable strings around it, IntegrationKey has no IsNullable, so a Nothing
        ''' value is left out of the XML instead of being written as a nil element. When reading, an
        ''' absent element leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
        ''' Serialized as a number, not as an XML boolean; the code gives no meaning to particular
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
        ''' Example: setting NetAmount to 12.5 while NetAmountSpecified stays False writes no
        ''' NetAmount element, so the 12.5 never reaches the XML. Both must be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
        ''' Kept separately from NetAmount and CurrencyFactor. This class derives none of these from
        ''' the others, so a caller that changes one must set the others itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property NetAmountLCY() As Double
            Get
                Return Me.netAmountLCYField
            End Get
            Set
                Me.netAmountLCYField = value
                Me.RaisePropertyChanged("NetAmountLCY")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' OrderType is an Integer while ToOrderType is a String, so comparing them needs a
        ''' conversion. With Option Strict Off an implicit conversion compiles, but it throws at run
        ''' time on a non-numeric string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property OrderType() As Integer
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("OrderType")
            End Set
        End Property
        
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
        ''' XmlSerializer writes dates in the xs:dateTime format and keeps the value's Kind: a Local
        ''' value gets an offset, a Utc value gets Z, and an Unspecified value gets neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' PostingDate is written only while this is True; a default Date.MinValue is sent as-is if
        ''' the flag is set without a real date.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property ToCustomerVendorNo() As String
            Get
                Return Me.toCustomerVendorNoField
            End Get
            Set
                Me.toCustomerVendorNoField = value
                Me.RaisePropertyChanged("ToCustomerVendorNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
        ''' Stored as a free string and nullable, unlike the numeric OrderType, so no range or
        ''' format is enforced on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
        ''' Order:=22 makes UserID the last element of a detail row; a new member appended after it
        ''' would take Order 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' Implements INotifyPropertyChanged. Listeners attach with AddHandler or WithEvents and
        ''' receive one notification per property set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and its subclasses can raise the event. RaiseEvent does
        ''' nothing when no handler is attached, so no Nothing check is needed, and it passes Me as
        ''' sender. Property names are passed as literal strings, so renaming a property also means
        ''' changing its string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header that groups one document's detail rows with its status, cancellation and audit data.
    ''' It has the same XML namespace as the detail class, so both are read from the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfCashRegisterAppliesResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' CancelledDocumentNo and FiCancelDocumentNo are separate strings; the class neither
        ''' copies one into the other nor checks them against each other.
        ''' </summary>
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0 and is set independently of detailsField.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the array reference itself; Nothing and a zero-length array are distinct states
        ''' and are written differently.
        ''' </summary>
        Private detailsField() As CashRegisterAppliesResponse
        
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
        ''' Integer here, unlike the Short IsCancel on detail rows, so a header accepts values that
        ''' would overflow a detail row.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' A real Boolean, unlike the Integer flags beside it. On reading, the XML boolean type
        ''' accepts true, false, 1 or 0, and on writing it produces true or false.
        ''' </summary>
        Private isDeliveredField As Boolean
        
        Private isDeliveredFieldSpecified As Boolean
        
        Private isEInvoiceField As Integer
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isMainRecordField As Integer
        
        Private isMainRecordFieldSpecified As Boolean
        
        Private isReverseRecordField As Integer
        
        Private isReverseRecordFieldSpecified As Boolean
        
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
        ''' <summary>
        ''' Same element name and Order:=0 as the detail class's Area. Each class has its own
        ''' element sequence, so the two do not conflict.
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
        ''' This class does not keep DetailRowCount in step with Details. Example: a header read
        ''' with three Details rows and DetailRowCount 5 keeps both values as they were read.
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
        ''' XmlArray wraps the rows in a Details container element with one child per row, named
        ''' after the CashRegisterAppliesResponse type. With IsNullable:=True a Nothing array is
        ''' written as a nil container, while a zero-length array is written as an empty container.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As CashRegisterAppliesResponse()
            Get
                Return Me.detailsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing rows inside the
                ' array raises nothing on the header, though each row raises its own events.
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
        ''' FiStatus is written only while FiStatusSpecified is True; the code gives no meaning to
        ''' particular status values.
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
        ''' No IsNullable, as on the detail class: a Nothing key is omitted from the XML rather than
        ''' written as nil.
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
        ''' IsDelivered is sent only when IsDeliveredSpecified is True. Otherwise the receiver sees
        ''' no element, not False.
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
        
        ''' <summary>
        ''' Integer flag with a paired Specified flag, so 0 is sent only when IsMainRecordSpecified
        ''' is True.
        ''' </summary>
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
        ''' Long, like the detail class's EntryNo, so large register numbers read without overflow.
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
        ''' Written with the same Kind-preserving dateTime format as the other dates, and only while
        ''' ModifiedDateSpecified is True.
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
        ''' Order:=24 is the last element of a header, so a new member needs Order 25 or a
        ''' renumbering of the later members.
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
        ''' Handlers attached here fire for header-level sets only; rows in Details raise their own
        ''' separate events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Top-level wrapper that holds only the list of headers. Reading a response fills HeaderList,
    ''' and each header then fills its Details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfCashRegisterAppliesResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set or read, so code that walks the headers must handle a Nothing array as
        ''' well as an empty one.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfCashRegisterAppliesResponsedImvznxy
        
        ''' <summary>
        ''' XmlArray writes a HeaderList container with one child per header, named after the header
        ''' type. A Nothing list becomes a nil container because of IsNullable:=True.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfCashRegisterAppliesResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes: the root raises only for HeaderList, and inner
        ''' headers and rows raise their own events.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
