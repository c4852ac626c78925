' Defines XML-serializable data classes for a used-vehicle sales invoice service response, nested
' in three levels: a response base holds an array of model-data objects, each of those holds a
' HeaderList of header records, and each header holds a Details array of
' UsedVehicleSalesInvoiceResponse items. XmlSerializer maps each public property to an element in
' the sequence set by its Order value. Value-type properties are paired with XmlIgnore'd
' ...Specified flags that decide whether the element is written and record whether it was read.
' Every setter stores the value and then raises PropertyChanged with the property's name, so any
' attached handler sees each assignment. The final class adds no members; the XmlInclude on the
' base lets a serializer typed to the base read and write it under its own XML type name and
' namespace. Option Strict Off allows implicit narrowing conversions and late binding throughout
' the file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiDataHeaderResponseOfUsedVehicleSalesInvoiceResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the area text and stays Nothing until assigned; because Area is marked IsNullable,
        ''' Nothing is written as an element carrying xsi:nil rather than being left out.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue and reaches the XML only when createdDateFieldSpecified is
        ''' True.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Starts False on a new object, so a CreatedDate assigned without also setting
        ''' CreatedDateSpecified to True is dropped on serialization.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and is written only when detailRowCountFieldSpecified is True, so a 0 here
        ''' cannot be told apart from an absent element without checking the flag.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Details property returns and stores this same array reference, so every caller
        ''' shares one array.
        ''' </summary>
        Private detailsField() As UsedVehicleSalesInvoiceResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' Integer status value, written only when fiStatusFieldSpecified is True.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other String elements in this class, IntegrationKey is not marked IsNullable,
        ''' so Nothing here makes the serializer omit the element entirely instead of writing a nil
        ''' element.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Held as Integer rather than Boolean, so the element is serialized as a number; it is
        ''' written only when isCancelFieldSpecified is True.
        ''' </summary>
        Private isCancelField As Integer
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to False; while isDeliveredFieldSpecified is also False nothing is written, so
        ''' a reader cannot tell a sent False from an absent element.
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
        ''' Long, so values above the Integer limit of 2,147,483,647 round-trip without overflow;
        ''' written only when itemRegisterNoFieldSpecified is True.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        ''' <summary>
        ''' Follows the same pairing as createdDateField: it defaults to Date.MinValue and needs
        ''' modifiedDateFieldSpecified to appear in the XML.
        ''' </summary>
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element in the header's sequence (Order 24); Nothing is written as a nil element.
        ''' </summary>
        Private sourceCodeField As String
        
        '''<summary>
        '''The Area property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                ' Returns the stored reference directly with no defaulting, so a header that never
                ' received an Area element yields Nothing.
                Return Me.areaField
            End Get
            Set
                ' Stores the value before raising the event, so a handler that reads Area back
                ' sees the new value.
                Me.areaField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        '''<summary>
        '''The BranchCode property.
        '''</summary>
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
        
        '''<summary>
        '''The CancelledDocumentNo property.
        '''</summary>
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
        
        '''<summary>
        '''The CreatedBy property.
        '''</summary>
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
        
        '''<summary>
        '''The CreatedDate property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CreatedDate() As Date
            Get
                ' Returns Date.MinValue when the element was absent on reading; check
                ' CreatedDateSpecified before relying on the value.
                Return Me.createdDateField
            End Get
            Set
                ' Assigning here does not touch CreatedDateSpecified, so a caller building a
                ' header must set both, for example a date here and True on the flag, or the date
                ' is not serialized.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<summary>
        '''The CreatedDateSpecified property.
        '''</summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' The serializer finds this flag by the <Property>Specified naming convention:
                ' True writes the CreatedDate element and False skips it, and on reading it
                ' becomes True when the element is present.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Raises a notification separate from the one for CreatedDate, so listeners must
                ' watch both names to see a date become serializable.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<summary>
        '''The DetailRowCount property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DetailRowCount() As Integer
            Get
                ' Example: XML without a DetailRowCount element leaves 0 here with
                ' DetailRowCountSpecified False, while XML that sends 0 gives 0 with the flag
                ' True.
                Return Me.detailRowCountField
            End Get
            Set
                Me.detailRowCountField = value
                Me.RaisePropertyChanged("DetailRowCount")
            End Set
        End Property
        
        '''<summary>
        '''The DetailRowCountSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The Details property.
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As UsedVehicleSalesInvoiceResponse()
            Get
                ' Returns the live array; replacing an element inside it raises no
                ' PropertyChanged, since only the setter notifies.
                Return Me.detailsField
            End Get
            Set
                ' With XmlArray IsNullable, Nothing is written as a nil wrapper element and an
                ' empty array as an empty wrapper, so the two stay distinguishable in the XML.
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property
        
        '''<summary>
        '''The DocumentNo property.
        '''</summary>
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
        
        '''<summary>
        '''The Explanation property.
        '''</summary>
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
        
        '''<summary>
        '''The FiCancelDocumentNo property.
        '''</summary>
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
        
        '''<summary>
        '''The FiCancelMessage property.
        '''</summary>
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
        
        '''<summary>
        '''The FiDocumentNo property.
        '''</summary>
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
        
        '''<summary>
        '''The FiMessage property.
        '''</summary>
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
        
        '''<summary>
        '''The FiStatus property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property FiStatus() As Integer
            Get
                ' Meaningful only when FiStatusSpecified is True; otherwise the 0 returned here is
                ' just the field default.
                Return Me.fiStatusField
            End Get
            Set
                Me.fiStatusField = value
                Me.RaisePropertyChanged("FiStatus")
            End Set
        End Property
        
        '''<summary>
        '''The FiStatusSpecified property.
        '''</summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FiStatusSpecified() As Boolean
            Get
                Return Me.fiStatusFieldSpecified
            End Get
            Set
                ' Set True to emit FiStatus even when its value is 0.
                Me.fiStatusFieldSpecified = value
                Me.RaisePropertyChanged("FiStatusSpecified")
            End Set
        End Property
        
        '''<summary>
        '''The HeaderId property.
        '''</summary>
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
        
        '''<summary>
        '''The IntegrationKey property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property IntegrationKey() As String
            Get
                ' Can return Nothing after reading when the element was absent, because without
                ' IsNullable there is no nil marker.
                Return Me.integrationKeyField
            End Get
            Set
                ' Setting Nothing drops the IntegrationKey element on the next serialization.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<summary>
        '''The IsCancel property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property IsCancel() As Integer
            Get
                ' Returns the raw Integer; any reading of it as true or false is left to callers.
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
                Me.RaisePropertyChanged("IsCancel")
            End Set
        End Property
        
        '''<summary>
        '''The IsCancelSpecified property.
        '''</summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsCancelSpecified() As Boolean
            Get
                Return Me.isCancelFieldSpecified
            End Get
            Set
                ' Example: IsCancel = 0 with IsCancelSpecified True writes an element containing
                ' 0, while with the flag False no element is written.
                Me.isCancelFieldSpecified = value
                Me.RaisePropertyChanged("IsCancelSpecified")
            End Set
        End Property
        
        '''<summary>
        '''The IsDelivered property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property IsDelivered() As Boolean
            Get
                ' Returns False both for an absent element and for an explicit false;
                ' IsDeliveredSpecified separates the two cases.
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
                Me.RaisePropertyChanged("IsDelivered")
            End Set
        End Property
        
        '''<summary>
        '''The IsDeliveredSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The IsEInvoice property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property IsEInvoice() As Integer
            Get
                Return Me.isEInvoiceField
            End Get
            Set
                ' Stored as given, with no range check, so any Integer is accepted.
                Me.isEInvoiceField = value
                Me.RaisePropertyChanged("IsEInvoice")
            End Set
        End Property
        
        '''<summary>
        '''The IsEInvoiceSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The IsMainRecord property.
        '''</summary>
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
        
        '''<summary>
        '''The IsMainRecordSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The IsReverseRecord property.
        '''</summary>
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
        
        '''<summary>
        '''The IsReverseRecordSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The ItemRegisterNo property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property ItemRegisterNo() As Long
            Get
                ' Returns 0 when the element was absent on reading; pair it with
                ' ItemRegisterNoSpecified.
                Return Me.itemRegisterNoField
            End Get
            Set
                Me.itemRegisterNoField = value
                Me.RaisePropertyChanged("ItemRegisterNo")
            End Set
        End Property
        
        '''<summary>
        '''The ItemRegisterNoSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The ModifiedBy property.
        '''</summary>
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
        
        '''<summary>
        '''The ModifiedDate property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                ' XmlSerializer writes Date as xs:dateTime and adds a time-zone designator only
                ' when the value's Kind is Local or Utc, so the Kind of the value assigned here
                ' changes the text sent.
                Me.modifiedDateField = value
                Me.RaisePropertyChanged("ModifiedDate")
            End Set
        End Property
        
        '''<summary>
        '''The ModifiedDateSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The SourceCode property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SourceCode() As String
            Get
                Return Me.sourceCodeField
            End Get
            Set
                ' Nothing is written as a nil element, consistent with the other IsNullable
                ' strings.
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create the hidden PropertyChangedEvent delegate
        ''' field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name as a literal, and bindings react only when
        ''' that string matches the property name exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler removed on another thread between
            ' the check and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender and a new PropertyChangedEventArgs on each call, invoking
                ' every attached handler in subscription order.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Middle level of the nesting: each header in this array carries its own Details array.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfUsedVehicleSalesInvoiceResponsedImvznxy
        
        '''<summary>
        '''The HeaderList property.
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfUsedVehicleSalesInvoiceResponsedImvznxy()
            Get
                ' Returns the shared array reference, which is Nothing when the HeaderList element
                ' was nil.
                Return Me.headerListField
            End Get
            Set
                ' Replacing the array notifies HeaderList, while edits to headers inside it raise
                ' only the headers' own events.
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        ''' <summary>
        ''' Backs RaisePropertyChanged below through the hidden PropertyChangedEvent field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same snapshot-then-check pattern as the header class, so concurrent
            ' unsubscription cannot cause a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataUsedVehicleSalesInvoiceResponse1)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class sits in the Core XML namespace, while its items belong to the namespace of
        ''' the header classes; that is why Data declares an XmlArrayItem with that namespace, so
        ''' the item elements match on reading and writing.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxy
        
        ''' <summary>
        ''' Boolean read from the IsReCallService element, meaningful only when
        ''' isReCallServiceFieldSpecified is True.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of KeyAndMessagePair entries; Nothing is written as a nil element and an empty
        ''' array as an empty one.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Written only while statusFieldSpecified is True, so a new object serializes with no
        ''' Status element at all.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        '''<summary>
        '''The Data property.
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxy()
            Get
                ' Returns the outer array; to reach the line items, walk Data, then each
                ' HeaderList, then each Details.
                Return Me.dataField
            End Get
            Set
                ' Assigning notifies Data once, while the nested arrays keep their own
                ' notifications.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<summary>
        '''The IsReCallService property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                ' Returns False when the element was absent; check IsReCallServiceSpecified to
                ' know whether it was sent.
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property
        
        '''<summary>
        '''The IsReCallServiceSpecified property.
        '''</summary>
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
        
        '''<summary>
        '''The Messages property.
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                ' Messages may be Nothing or empty independently of Status, so test for Nothing
                ' before iterating.
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<summary>
        '''The Status property.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' Returns the default value of ServiceResponseStatus when the element was absent
                ' on reading.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<summary>
        '''The StatusSpecified property.
        '''</summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                ' Set True before serializing if Status must be sent; the serializer sets it True
                ' on reading when the element exists.
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Derived classes, including GetDataUsedVehicleSalesInvoiceResponse1, inherit this event,
        ''' and the base setters raise it for them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a snapshot of the delegate before the null check, as in the other two classes.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, which for a GetDataUsedVehicleSalesInvoiceResponse1 instance
                ' is the derived object, so handlers see the runtime type.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataUsedVehicleSalesInvoiceResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Metho"& _
        "dReponse")>  _
    Partial Public Class GetDataUsedVehicleSalesInvoiceResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxydImvznxy
    End Class
End Namespace
