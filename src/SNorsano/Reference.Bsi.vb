' Defines XML-serializable classes for a nested service response: a response base holds an array
' of model-data entries, each entry holds a header list, and each header holds an array of
' BsiResponse detail rows plus document, status and audit values. XmlSerializer reads and writes
' every class through its public properties, with Order values fixing the element sequence and
' paired Specified flags deciding whether value-typed elements are present. Each property setter
' stores the value in its private backing field and then raises PropertyChanged with the
' property's own name, so bound views or listeners see every assignment. GetDataBsiResponse1
' declares no members of its own but maps to its own XML type name and is registered on the base
' so the serializer can recognise it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiDataHeaderResponseOfBsiResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one header's values; string fields stay Nothing until set or read from XML, and
        ''' each value-type field below is paired with a Specified Boolean because a value type
        ''' alone cannot show whether its element was present.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        Private cancelledDocumentNoField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue when the element is absent, so only createdDateFieldSpecified
        ''' tells a missing date apart from a real one.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a CreatedDate element and writes
        ''' CreatedDate only when it is True, so code filling an outgoing header must also set
        ''' CreatedDateSpecified or the date is silently dropped.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept apart from detailsField; nothing in this class compares it with the length of the
        ''' Details array, so the two can disagree.
        ''' </summary>
        Private detailRowCountField As Integer
        
        Private detailRowCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the detail rows; because the Details property is nullable, Nothing is written as a
        ''' nil element while an empty array is written as an empty wrapper element, and reading
        ''' keeps that distinction.
        ''' </summary>
        Private detailsField() As BsiResponse
        
        Private documentNoField As String
        
        Private explanationField As String
        
        Private fiCancelDocumentNoField As String
        
        Private fiCancelMessageField As String
        
        Private fiDocumentNoField As String
        
        Private fiMessageField As String
        
        ''' <summary>
        ''' Example: with no FiStatus element this field stays 0 and fiStatusFieldSpecified stays
        ''' False; with an FiStatus element holding 0 the field is also 0 but the flag becomes True,
        ''' which is the only way to tell the two cases apart.
        ''' </summary>
        Private fiStatusField As Integer
        
        Private fiStatusFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other strings this one is not marked nullable, so when it is Nothing the
        ''' serializer omits the element instead of writing a nil element.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' IsCancel, IsEInvoice, IsMainRecord and IsReverseRecord hold Integer values while
        ''' IsDelivered is a Boolean, so code testing these flags compares numbers for the first
        ''' group; no range of allowed numbers is enforced in this class.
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
        ''' Stored as a 64-bit Long, so values above Integer.MaxValue (2147483647) round-trip
        ''' intact; with Option Strict Off an assignment of this value to an Integer still compiles
        ''' and can overflow at run time.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private modifiedByField As String
        
        Private modifiedDateField As Date
        
        Private modifiedDateFieldSpecified As Boolean
        
        Private sourceCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                ' Returns the backing field as is, with no default substitution, so a header never
                ' given an Area yields Nothing.
                Return Me.areaField
            End Get
            Set
                ' Stores before notifying, so a PropertyChanged handler that reads Area back
                ' already sees the new value.
                Me.areaField = value
                ' Fires on every assignment, including one that repeats the current value or
                ' assigns Nothing; no equality check suppresses it.
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BranchCode() As String
            Get
                ' XmlSerializer requires that once one member uses Order every serialized member
                ' does, so a new property added to this class needs its own Order value; the
                ' Specified properties carry XmlIgnore and take no place in the sequence.
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Assigning CreatedDate does not touch CreatedDateSpecified; the value and the
                ' flag each raise their own PropertyChanged, so fully setting one optional element
                ' fires two notifications.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' Set to True by XmlSerializer only when the incoming XML contains the CreatedDate
                ' element; a header built in code starts with False.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Details() As BsiResponse()
            Get
                ' Returns the live array reference, so changing an element of the returned array
                ' alters this header without raising PropertyChanged; only replacing the whole
                ' array through the setter notifies.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property FiStatus() As Integer
            Get
                ' A 0 here is ambiguous on its own; read FiStatusSpecified first to learn whether
                ' the service sent a status at all.
                Return Me.fiStatusField
            End Get
            Set
                Me.fiStatusField = value
                Me.RaisePropertyChanged("FiStatus")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property IntegrationKey() As String
            Get
                ' A Nothing key leaves no element in the output, whereas the nullable strings
                ' around it still emit an element marked nil.
                Return Me.integrationKeyField
            End Get
            Set
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property IsDelivered() As Boolean
            Get
                ' Returns False both when the element was absent and when it held false;
                ' IsDeliveredSpecified separates the two cases.
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
                Me.RaisePropertyChanged("IsDelivered")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property ItemRegisterNo() As Long
            Get
                ' Returns 0 when no ItemRegisterNo element was read; ItemRegisterNoSpecified shows
                ' whether that 0 came from the XML.
                Return Me.itemRegisterNoField
            End Get
            Set
                Me.itemRegisterNoField = value
                Me.RaisePropertyChanged("ItemRegisterNo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                ' Follows the CreatedDate pattern: Order 23 places it between ModifiedBy (22) and
                ' SourceCode (24), and it is written only when ModifiedDateSpecified is True.
                Me.modifiedDateField = value
                Me.RaisePropertyChanged("ModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SourceCode() As String
            Get
                ' Last element of the header sequence (Order 24); reading expects it after
                ' ModifiedDate.
                Return Me.sourceCodeField
            End Get
            Set
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("SourceCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a listener attached to a header hears nothing
        ''' about changes inside its Details rows or on the model-data entry that holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class or another part of this partial class can notify for its
        ''' own properties; names are passed as literal strings, so renaming a property without
        ''' updating its string leaves listeners matching on the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, though a new
            ' PropertyChangedEventArgs is still allocated for each assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Partial Public Class FiModelDataResponseOfBsiResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the header list of one model-data entry; as with Details, Nothing serializes as a
        ''' nil element and an empty array as an empty wrapper element.
        ''' </summary>
        Private headerListField() As FiDataHeaderResponseOfBsiResponsedImvznxy
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
        Public Property HeaderList() As FiDataHeaderResponseOfBsiResponsedImvznxy()
            Get
                ' Returns the stored array itself, so edits to its items bypass the HeaderList
                ' setter and raise no notification.
                Return Me.headerListField
            End Get
            Set
                Me.headerListField = value
                Me.RaisePropertyChanged("HeaderList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataBsiResponse1))>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfBsiResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlInclude on this class registers GetDataBsiResponse1 as a known derived type, so a
        ''' serializer built for the base type can still read or write an instance of the derived
        ''' class, marked with an xsi:type attribute.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfBsiResponsedImvznxy
        
        ''' <summary>
        ''' Paired with isReCallServiceFieldSpecified because a Boolean default of False cannot show
        ''' whether the element arrived.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable array at Order 2, between IsReCallService and Status; Nothing and an empty
        ''' array are kept distinct on the wire.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' An unset Status holds the default value of ServiceResponseStatus, which alone does not
        ''' show whether the service sent a status; statusFieldSpecified records that.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfBsiResponsedImvznxy()
            Get
                ' Items are read and written in the namespace given on XmlArrayItem, which differs
                ' from this class's own namespace; changing either namespace stops messages that
                ' use the current ones from matching.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                ' Returns False when the element was absent; check IsReCallServiceSpecified before
                ' treating False as the service's answer.
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' Written only when StatusSpecified is True; setting Status alone leaves it out of
                ' outgoing XML.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                ' Like the other Specified flags, it steers only whether Status is written and is
                ' True after reading only if the Status element was present.
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Instances of GetDataBsiResponse1 raise this same inherited event, since the derived
        ''' class declares none of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Because GetDataBsiResponse1 inherits this protected method, a property declared on
            ' the derived type can notify through the same event without redeclaring it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataBsiResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Partial Public Class GetDataBsiResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfBsiResponsedImvznxydImvznxy
    End Class
End Namespace
