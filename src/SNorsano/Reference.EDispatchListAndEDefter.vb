' Defines XML-serializable data classes for service responses; they hold data and contain no
' business logic. The first class is a response envelope with a data array, a recall flag,
' messages and a status, and GetDataEDispatchResponse1 reuses it unchanged under its own XML type
' name. FiModelDataResponseOfEDefterResponsedImvznxy holds a header list, each header holds an
' array of EDefterResponse detail rows, and that gives a three-level tree that XmlSerializer reads
' and writes in one pass. Every class stores values in private fields and raises PropertyChanged
' from each setter. Value-type members rely on a companion Specified flag that callers must set
' themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SNorsano
    
    ''' <summary>
    ''' Envelope shared by dispatch responses, with elements in the fixed order Data,
    ''' IsReCallService, Messages, Status. The XmlInclude lets XmlSerializer accept the derived
    ''' GetDataEDispatchResponse1 where this base type is declared, for example when an xsi:type
    ''' attribute names it. DebuggerStepThrough makes the debugger step over these accessors instead
    ''' of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataEDispatchResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiEDispatchModelDataResponseOfEDispatchResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here until a caller or the deserializer assigns it, so readers must handle
        ''' Nothing as well as a zero-length array.
        ''' </summary>
        Private dataField() As FiEDispatchModelDataResponseOfEDispatchResponsedImvznxy
        
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Paired with isReCallServiceField because a Boolean cannot be null. It is the only record
        ''' of whether the element was present in the XML or should be written.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        Private messagesField() As KeyAndMessagePair
        
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable makes a Nothing array serialize as an element marked xsi:nil rather than
        ''' being left out, so Nothing and an empty array can be told apart on the wire. The item
        ''' elements use a different namespace from the wrapper, so changing either attribute breaks
        ''' matching against the service's XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiEDispatchModelDataResponseOfEDispatchResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                ' The event fires after the field is assigned, so handlers that read Data back see
                ' the new array. It also fires when the same array is assigned again, because the
                ' setter makes no equality check.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element right after Data. XmlSerializer rejects a type in which some
        ''' serialized members carry Order and others do not, so any new element must get its own
        ''' Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer still links it to
        ''' IsReCallService by name: the element is written only when this is True, and it is set to
        ''' True when the element is read. For example, IsReCallService = True with this flag left
        ''' False writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReCallServiceSpecified() As Boolean
            Get
                Return Me.isReCallServiceFieldSpecified
            End Get
            Set
                Me.isReCallServiceFieldSpecified = value
                Me.RaisePropertyChanged("IsReCallServiceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same nil handling as Data. The items take the class's own namespace because
        ''' there is no XmlArrayItem override.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order 3. The enum value is written by member name, so a name in the XML
        ''' that ServiceResponseStatus lacks makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, Status is never written, and a reader gets the enum's
        ''' default value. That default cannot be told apart from a real status unless this flag is
        ''' checked.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides the event from property grids. Its hidden backing field is what
        ''' RaisePropertyChanged reads.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this with its own property name as a literal string. A
        ''' renamed property must have its string changed too, or bound listeners will watch the
        ''' wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler that is removed between the null
            ' check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the call is skipped, so setters work
            ' without any listener attached.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds no members. TypeName maps it to the XML type GetDataEDispatchResponse, while the .NET
    ''' name carries a trailing 1. Its content is exactly the inherited element sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataEDispatchResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class GetDataEDispatchResponse1
        Inherits ResponseBaseOfArrayOfFiEDispatchModelDataResponseOfEDispatchResponsedImvznxydImvznxy
    End Class
    
    ''' <summary>
    ''' One detail row of the e-ledger data, nested under a header's Details array. There are
    ''' sixteen elements, Order 0 to 15. Strings can be null directly, while Date and Integer
    ''' members each carry a Specified companion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class EDefterResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private areaField As String
        
        Private branchCodeField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' A Date cannot be null, so this holds DateTime.MinValue until it is assigned. Only
        ''' creationDateFieldSpecified tells whether a real value is present.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private entryNoField As Integer
        
        Private entryNoFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        Private invoicePageCountField As Integer
        
        Private invoicePageCountFieldSpecified As Boolean
        
        Private invoiceTypeField As String
        
        Private invoiceYearField As Integer
        
        Private invoiceYearFieldSpecified As Boolean
        
        Private lastSequenceNoField As String
        
        Private modificationDateField As Date
        
        Private modificationDateFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private printerNameField As String
        
        Private sequenceNoField As String
        
        Private serialNoField As String
        
        ''' <summary>
        ''' IsNullable on a string writes Nothing as an element marked xsi:nil, and on reading that
        ''' element gives Nothing again rather than an empty string.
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
        ''' XmlSerializer writes this as an xs:dateTime value. It is left out of the output unless
        ''' CreationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ''' Setting CreationDate does not set this flag, so callers must set both. Otherwise the
        ''' date is silently dropped from the XML.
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
        ''' Worked case: EntryNo = 42 with EntryNoSpecified left False writes no EntryNo element, so
        ''' the receiver reads 0. Set EntryNoSpecified = True to send 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property EntryNo() As Integer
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' Unlike the other strings, this has no IsNullable. A Nothing value leaves the element out
        ''' entirely instead of writing xsi:nil, and a missing element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        ''' There is no range check, so negative or zero counts pass through unchanged. It is
        ''' written only when InvoicePageCountSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property InvoicePageCount() As Integer
            Get
                Return Me.invoicePageCountField
            End Get
            Set
                Me.invoicePageCountField = value
                Me.RaisePropertyChanged("InvoicePageCount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' Carried as a plain Integer with its own Specified flag. Any Int32 value round-trips, and
        ''' nothing ties it to CreationDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property InvoiceYear() As Integer
            Get
                Return Me.invoiceYearField
            End Get
            Set
                Me.invoiceYearField = value
                Me.RaisePropertyChanged("InvoiceYear")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        ''' Like CreationDate, this is an xs:dateTime that is written only when
        ''' ModificationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property ModificationDate() As Date
            Get
                Return Me.modificationDateField
            End Get
            Set
                Me.modificationDateField = value
                Me.RaisePropertyChanged("ModificationDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ModificationDateSpecified() As Boolean
            Get
                Return Me.modificationDateFieldSpecified
            End Get
            Set
                Me.modificationDateFieldSpecified = value
                Me.RaisePropertyChanged("ModificationDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
                Me.RaisePropertyChanged("ModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property PrinterName() As String
            Get
                Return Me.printerNameField
            End Get
            Set
                Me.printerNameField = value
                Me.RaisePropertyChanged("PrinterName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' Highest Order in this class. A new element must take 16 or later, or the existing ones
        ''' must be renumbered, so that the sequence matches what the service sends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property SerialNo() As String
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("SerialNo")
            End Set
        End Property
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as the envelope class. Each class declares its own copy
        ''' because none of them inherit from another here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Header of one ledger document. It carries identifiers, status values and flags, plus its
    ''' EDefterResponse rows in Details. Its twenty-five elements run from Order 0 to 24.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiDataHeaderResponseOfEDefterResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' This array is the link from header to detail rows. It is the only member in this class
        ''' whose type is another class shown here.
        ''' </summary>
        Private detailsField() As EDefterResponse
        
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
        ''' Stored as an Integer rather than a Boolean, so the XML carries a number. This class does
        ''' not limit it to 0 or 1.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only flag in this class typed as Boolean. It is written as true or false, and it
        ''' still depends on IsDeliveredSpecified to appear at all.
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
        ''' A Long maps to xs:long, so values beyond the Int32 range round-trip without loss.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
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
        ''' Stored independently. Nothing in this class derives it from the length of Details or
        ''' checks the two against each other.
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
        ''' Nothing and an empty array are distinguished through xsi:nil. Each item is serialized as
        ''' a full EDefterResponse element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As EDefterResponse()
            Get
                Return Me.detailsField
            End Get
            Set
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
        ''' An integer status that is written only when FiStatusSpecified is True. It is separate
        ''' from FiMessage, which this class neither sets nor checks.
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
        ''' As in EDefterResponse, this has no IsNullable. A Nothing value means the element is
        ''' omitted rather than marked nil.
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
        
        ''' <summary>
        ''' Setting this without IsCancelSpecified = True sends nothing, and a reader then sees 0
        ''' whether or not the service meant 0.
        ''' </summary>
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
        ''' Because of the Specified pattern, a False value still needs IsDeliveredSpecified = True
        ''' to be written. Otherwise a receiver cannot tell False from absent.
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
        ''' Requires ItemRegisterNoSpecified = True to be written. When read, a missing element
        ''' leaves 0 and the flag False.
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
        ''' Spelled ModifiedDate here but ModificationDate in EDefterResponse. Each name must match
        ''' its own XML element exactly.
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
        ''' Last element, Order 24. New members must follow it or the order must be renumbered as a
        ''' whole.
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
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every assignment. Deserialization goes through the public setters, so reading
        ''' XML also fires this event for each element once handlers are attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Top of the e-ledger tree, holding only the header list. A caller walks HeaderList, then each
    ''' header's Details, to reach individual EDefterResponse rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiModelDataResponseOfEDefterResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned or deserialized. An empty wrapper element in the XML yields a
        ''' zero-length array instead.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfEDefterResponsedImvznxy
        
        ''' <summary>
        ''' Replacing the whole array raises HeaderList, but changing an element inside it raises
        ''' nothing at this level.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfEDefterResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires only for HeaderList, since that is this class's sole property. Changes inside
        ''' headers are raised by the header objects themselves.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
