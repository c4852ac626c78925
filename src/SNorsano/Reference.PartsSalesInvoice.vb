' Defines the XML data contracts for a parts sales invoice query response, shaped for
' XmlSerializer. The outer response carries a Data array, each entry of which carries a HeaderList
' array, and each header carries its own Details array of PartsSalesInvoiceResponse rows, along
' with Messages and a Status. GetDataPartsSalesInvoiceResponse1 adds nothing of its own and
' inherits every member from the response base. Each setter stores its value and then raises
' PropertyChanged, so bound consumers see updates made both by the serializer and by code. Option
' Strict Off allows implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataPartsSalesInvoiceResponse1)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceResponsedImvznxydImvznxy
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Top level of the nesting: response, then Data entries, then HeaderList headers, then Details
    ''' rows. A null array here and an empty array serialize differently (see Data).
    ''' </summary>
    Private dataField() As FiModelDataResponseOfPartsSalesInvoiceResponsedImvznxy
    
    ''' <summary>
    ''' The flag and its Specified companion below work as a pair. Setting only IsReCallService
    ''' leaves IsReCallServiceSpecified False, so the value is not written.
    ''' </summary>
    Private isReCallServiceField As Boolean
    
    Private isReCallServiceFieldSpecified As Boolean
    
    Private messagesField() As KeyAndMessagePair
    
    ''' <summary>
    ''' Status is a value type, so it cannot be null. statusFieldSpecified is the only way to tell
    ''' "absent" apart from the enum's default member.
    ''' </summary>
    Private statusField As ServiceResponseStatus
    
    Private statusFieldSpecified As Boolean
    
    ''' <summary>
    ''' With IsNullable true, a null array is written as an element marked xsi:nil rather than left
    ''' out. An empty array is written as an empty wrapper element. Each item element is placed in
    ''' the namespace given by XmlArrayItem, not the class namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Property Data() As FiModelDataResponseOfPartsSalesInvoiceResponsedImvznxy()
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
            Me.RaisePropertyChanged("Data")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values fix the element sequence. XmlSerializer requires that either all serialized
    ''' members of a type carry an Order or none do, so any new member here needs a number after 3.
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
    ''' XmlSerializer looks up a Boolean property named after the member plus "Specified". On write,
    ''' it emits IsReCallService only when this is True. On read, it sets this to True when the
    ''' element is present. Example: IsReCallService = True with this False produces no element, and
    ''' a reader then sees the default, False. XmlIgnore keeps the flag itself out of the XML.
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
    ''' Messages has no XmlArrayItem namespace, unlike Data, so its items use the default namespace
    ''' resolution for KeyAndMessagePair.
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
    ''' Written only when StatusSpecified is True. After deserialization, check StatusSpecified
    ''' before trusting Status, because a missing element leaves the enum's default value here.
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
    ''' Every setter in this class raises this event, including setters for the Specified flags. The
    ''' serializer populating an object therefore fires one notification per element it reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires on every set, even when the new value equals the old one, since no comparison is made.
    ''' Visual Basic's RaiseEvent does nothing when no handler is attached. Protected access lets
    ''' GetDataPartsSalesInvoiceResponse1 reuse it through inheritance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
Partial Public Class FiModelDataResponseOfPartsSalesInvoiceResponsedImvznxy
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds one or more headers per data entry. Nothing here keeps it in step with any count
    ''' elsewhere.
    ''' </summary>
    Private headerListField() As FiDataHeaderResponseOfPartsSalesInvoiceResponsedImvznxy
    
    ''' <summary>
    ''' Same nil-versus-empty behaviour as Data. Items take the class's own namespace because no
    ''' XmlArrayItem overrides it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
    Public Property HeaderList() As FiDataHeaderResponseOfPartsSalesInvoiceResponsedImvznxy()
        Get
            Return Me.headerListField
        End Get
        Set
            Me.headerListField = value
            Me.RaisePropertyChanged("HeaderList")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class in this file declares its own event and raiser. A handler attached to the outer
    ''' response is not told about changes inside nested objects.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
Partial Public Class FiDataHeaderResponseOfPartsSalesInvoiceResponsedImvznxy
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Reference-typed fields have no Specified companion. Their absence is expressed as Nothing,
    ''' which, with IsNullable true, is written as an xsi:nil element.
    ''' </summary>
    Private areaField As String
    
    Private branchCodeField As String
    
    Private cancelledDocumentNoField As String
    
    Private createdByField As String
    
    ''' <summary>
    ''' Date is a value type, so an absent element leaves this at Date.MinValue.
    ''' createdDateFieldSpecified is what records whether the element actually arrived.
    ''' </summary>
    Private createdDateField As Date
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This count is stored as sent. Setting Details does not update it, and it is not derived from
    ''' Details.Length, so the two can disagree.
    ''' </summary>
    Private detailRowCountField As Integer
    
    Private detailRowCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The innermost level of the nesting, holding the invoice rows for this header.
    ''' </summary>
    Private detailsField() As PartsSalesInvoiceResponse
    
    Private documentNoField As String
    
    Private explanationField As String
    
    Private fiCancelDocumentNoField As String
    
    Private fiCancelMessageField As String
    
    Private fiDocumentNoField As String
    
    Private fiMessageField As String
    
    ''' <summary>
    ''' A plain Integer with no enumeration, so any value round-trips unchanged. Its absence is
    ''' tracked only by fiStatusFieldSpecified, because 0 is also a valid value.
    ''' </summary>
    Private fiStatusField As Integer
    
    Private fiStatusFieldSpecified As Boolean
    
    Private headerIdField As String
    
    Private integrationKeyField As String
    
    ''' <summary>
    ''' IsCancel, IsEInvoice, IsMainRecord and IsReverseRecord are Integer rather than Boolean, so
    ''' the serializer does not limit them to 0 or 1. IsDelivered, by contrast, is Boolean.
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
    ''' Long, so values beyond the Integer range survive the round trip. Changing the type to
    ''' Integer would make larger values fail to read.
    ''' </summary>
    Private itemRegisterNoField As Long
    
    Private itemRegisterNoFieldSpecified As Boolean
    
    Private modifiedByField As String
    
    Private modifiedDateField As Date
    
    Private modifiedDateFieldSpecified As Boolean
    
    Private sourceCodeField As String
    
    ''' <summary>
    ''' Elements 0 through 24 are numbered alphabetically by member name. Inserting a member in the
    ''' middle means renumbering every member that follows it, which changes the expected element
    ''' sequence.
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
    
    ''' <summary>
    ''' Serialized as an xs:dateTime. It is omitted on write unless CreatedDateSpecified is True,
    ''' even when a real date has been assigned.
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
    ''' Code that builds a header for sending must set this to True after assigning CreatedDate.
    ''' Otherwise the date is dropped from the XML.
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
    ''' DetailRowCount is written only when DetailRowCountSpecified is True. Without it, a count of
    ''' 0 cannot be told apart from an absent one.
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
    ''' Null is written as xsi:nil, and an empty array as an empty wrapper element, so consumers can
    ''' distinguish "no rows sent" from "zero rows".
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Details() As PartsSalesInvoiceResponse()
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
    ''' Written only when FiStatusSpecified is True.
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
    ''' Unlike the other strings in this class, IntegrationKey lacks IsNullable. A Nothing value is
    ''' therefore simply omitted instead of being written as an xsi:nil element.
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
    ''' Deserializing sets IsCancelSpecified to True alongside this value when the element is
    ''' present.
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
    ''' Written only when IsDeliveredSpecified is True. An unspecified header reads back as False.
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
    ''' Written only when ItemRegisterNoSpecified is True.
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
    ''' Written only when ModifiedDateSpecified is True. An absent element leaves Date.MinValue
    ''' here.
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
    ''' The last element in the sequence at Order 24, so a new member appended to the class would
    ''' take Order 25.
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
    ''' As in the other classes, each property setter raises this event after storing its value, and
    ''' the event carries the property name as a string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The property name is passed as a literal string, so renaming a property without updating its
    ''' setter's string sends handlers the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataPartsSalesInvoiceResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Metho"& _
    "dReponse")>  _
Partial Public Class GetDataPartsSalesInvoiceResponse1
    Inherits ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceResponsedImvznxydImvznxy
    
End Class

End Namespace
