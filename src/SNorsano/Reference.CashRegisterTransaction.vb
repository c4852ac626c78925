' Defines the XML-serializable shapes of a cash-register-transaction data response, nested four
' levels deep. GetDataCashRegisterTransactionResponse1 adds nothing to its base class, whose Data
' array holds FiModelDataResponseOfCashRegisterTransactionResponsedImvznxy objects; each of those
' holds a HeaderList of FiDataHeaderResponseOfCashRegisterTransactionResponsedImvznxy records, and
' each record carries a Details array of CashRegisterTransactionResponse items. XmlSerializer
' reads and writes every public property in the sequence set by its Order value. For optional
' value-type elements it checks the matching XmlIgnore'd ...Specified flag to decide whether the
' element is present. Every setter stores its value and then raises PropertyChanged with the
' property's own name, so listeners see assignments from code and from deserialization alike.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiDataHeaderResponseOfCashRegisterTransactionResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The private fields back the public properties one-to-one and are not serialized
        ''' themselves, so XmlSerializer fills each value through its setter, and every element it
        ''' reads raises PropertyChanged. Strings start as Nothing, and numeric, Boolean and Date
        ''' fields start at 0, False or Date.MinValue until assigned.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until set. Whether it is written out depends on
        ''' createdDateFieldSpecified, not on the date's value.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Pairs with createdDateField. XmlSerializer sets CreatedDateSpecified to True when the
        ''' element appears in the input, and writes CreatedDate only while the flag is True. So
        ''' code that assigns CreatedDate = some date but leaves CreatedDateSpecified False produces
        ''' XML with no CreatedDate element.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of detailsField, and nothing in this class recomputes it from the
        ''' Details length. A header carrying three detail items can still hold whatever count the
        ''' sender wrote.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the array reference exactly as assigned. Replacing an element inside the array
        ''' changes the data without raising PropertyChanged; only assigning a whole array through
        ''' Details notifies listeners.
        ''' </summary>
        Private detailsField() As CashRegisterTransactionResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' An Integer with its own Specified flag, so a status of 0 that was received and a status
        ''' that was never sent differ only in fiStatusFieldSpecified.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        Private integrationKeyField As String
        
        ''' <summary>
        ''' isCancelField, isEInvoiceField, isMainRecordField and isReverseRecordField are Integers
        ''' rather than Booleans, so any integer in the input is kept as it arrives.
        ''' isDeliveredField, by contrast, is a real Boolean.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        Private isDeliveredField As Boolean
        
        Private isDeliveredFieldSpecified As Boolean
        
        Private isEInvoiceField As Integer
        
        Private isEInvoiceFieldSpecified As Boolean
        
        Private isMainRecordField As Integer
        
        Private isMainRecordFieldSpecified As Boolean
        
        Private isReverseRecordField As Integer
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit Long, so the input may carry values beyond the Integer range. Like the other
        ''' value fields, it is written only when itemRegisterNoFieldSpecified is True.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
        ''' <summary>
        ''' With IsNullable set to true, a Nothing string is written as an empty element marked
        ''' xsi:nil instead of being left out, and a nil element in the input reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads Area
                ' inside PropertyChanged already sees the new value.
                Me.areaField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one.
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
        
        ''' <summary>
        ''' Date is a value type and cannot be nil, so this element carries no IsNullable. Its
        ''' presence in the XML is decided by CreatedDateSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer links it to CreatedDate only
        ''' through the name pattern of property name plus "Specified", so renaming either property
        ''' breaks the link.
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
        ''' Written only while DetailRowCountSpecified is True. A deserialized 0 with
        ''' DetailRowCountSpecified False means the element was absent, not that the sender counted
        ''' zero rows.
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
        ''' XmlArray writes a wrapper element with one child per item. A Nothing array becomes a nil
        ''' wrapper, and an empty array becomes a wrapper with no children, so the two cases stay
        ''' distinguishable after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As CashRegisterTransactionResponse()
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
        ''' Value-type elements such as this one rely on their Specified partner rather than
        ''' IsNullable. Sending FiStatus = 0 therefore needs FiStatusSpecified set to True as well.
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
        ''' Unlike the other string properties, this one has no IsNullable. A Nothing IntegrationKey
        ''' is left out of the output entirely instead of being written as a nil element.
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
        ''' Deserializing an IsDelivered element sets IsDeliveredSpecified to True. Leaving the flag
        ''' False on an outgoing object omits IsDelivered even when it holds True.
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
        ''' Reading the Integer back gives exactly the number that was sent. Nothing here limits it
        ''' to 0 or 1.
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
        ''' Without ItemRegisterNoSpecified set to True, even a nonzero ItemRegisterNo is left out
        ''' of the output.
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
        ''' Works like CreatedDate: Date.MinValue by default and governed by ModifiedDateSpecified,
        ''' so both the date and the flag must be set for the value to be sent.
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
        ''' The Order values in this class run from 0 to 24 without gaps. Once some members use
        ''' Order, XmlSerializer requires it on every serialized member, so a new property needs an
        ''' Order value too or the type fails to serialize.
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
        ''' Raising this event with no subscribers does nothing in VB, so objects built purely for
        ''' serialization pay only for the event-args allocation in each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for properties it adds. Callers
        ''' pass the property name as a literal string, which must be changed by hand whenever a
        ''' property is renamed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always Me, so a handler attached to several header objects can tell them
            ' apart by the sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiModelDataResponseOfCashRegisterTransactionResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of this class. Each element is a full header record with its own Details
        ''' array, so one instance can carry many headers with their details.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfCashRegisterTransactionResponsedImvznxy
        
        ''' <summary>
        ''' With Order 0 and IsNullable set to true, a Nothing HeaderList is written as a nil
        ''' wrapper element, and an empty array as a wrapper with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfCashRegisterTransactionResponsedImvznxy()
            Get
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                ' Only assigning a new array raises this event. Editing a header already in the
                ' array raises that header's own PropertyChanged instead.
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event, so a listener on this object hears
        ''' nothing when a nested header changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataCashRegisterTransactionResponse1)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterTransactionResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base class for the top-level response. XmlInclude on this type lets XmlSerializer accept
        ''' GetDataCashRegisterTransactionResponse1 wherever this base type is expected, for example
        ''' through an xsi:type attribute.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfCashRegisterTransactionResponsedImvznxy
        
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Lets a receiver tell an explicit False for IsReCallService apart from an element that
        ''' was never sent.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        Private messagesField() As KeyAndMessagePair
        
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlArrayItem qualifies each Data item element with the same response namespace as the
        ''' header classes, while the Data wrapper stays in this class's own namespace. Both
        ''' namespaces must match the incoming XML for the items to be read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfCashRegisterTransactionResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        ''' <summary>
        ''' Value-type element with no IsNullable. It is written only while IsReCallServiceSpecified
        ''' is True.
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
        ''' Each KeyAndMessagePair element is serialized under the Messages wrapper, and a Nothing
        ''' array is written as a nil wrapper because of IsNullable.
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
        ''' Until it is assigned, statusField holds the zero value of ServiceResponseStatus. Whether
        ''' Status is written depends on StatusSpecified, so an unset status does not appear in the
        ''' output.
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
        ''' Reading StatusSpecified after deserialization shows whether the input contained a Status
        ''' element at all, before the Status value is trusted.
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
        ''' Separate from the events on the nested objects. Changes inside Data elements are not
        ''' forwarded here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Declared Protected, so GetDataCashRegisterTransactionResponse1 inherits it and can raise
        ''' notifications for any properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call. The name string is passed
            ' through unchecked, so a misspelled name reaches handlers as it is.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataCashRegisterTransactionResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodRepons"+ _
        "e")>  _
    Partial Public Class GetDataCashRegisterTransactionResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterTransactionResponsedImvznxydImvznxy
    End Class
    
End Namespace
