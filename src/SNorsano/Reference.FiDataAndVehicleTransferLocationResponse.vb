' Defines XML-serializable data classes for a service exchange: a request carrying branch, header
' and integration identifiers, two response envelopes, a code/description pair, and a vehicle
' transfer location record. Each envelope holds a Data array, a recall flag, a Messages array and
' a Status. An empty subclass of each envelope only re-tags it with a different XML type name, and
' XmlInclude on the base lets the serializer recognise that subclass. XmlSerializer writes and
' reads the elements in their declared Order. Every property setter stores its value and then
' raises PropertyChanged, and value-type elements are written only when their paired Specified
' flag is True.
Option Strict On
Option Explicit On

Imports System

Namespace SNorsano
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFiDataResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiDataResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the payload rows of the envelope. Because Data is marked IsNullable, a Nothing
        ''' array is written as an element marked xsi:nil rather than being left out. A zero-length
        ''' array is written as an empty wrapper element, so the two cases stay distinct on the
        ''' wire.
        ''' </summary>
        Private dataField() As FiDataResponse
        
        ''' <summary>
        ''' Holds the recall flag. It has no effect on the XML output unless
        ''' isReCallServiceFieldSpecified is also True.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Follows the XmlSerializer "Specified" convention. When it is False, IsReCallService is
        ''' omitted on write. On read, it is set to True only when the element was present. This is
        ''' how a False that was sent can be told apart from a flag that was never sent.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the envelope's message list. It uses the same nullable-array rule as Data, but its
        ''' items take the element namespace of the array rather than a separate item namespace.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Holds the response status. Like the recall flag, its element appears only when
        ''' statusFieldSpecified is True.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiDataResponse()
            Get
                ' Returns the stored array reference itself. Changing one element in place
                ' therefore raises no PropertyChanged; only assigning a new array through the
                ' setter does.
                Return Me.dataField
            End Get
            Set
                ' The field is assigned before the event is raised, so any PropertyChanged handler
                ' that reads Data back sees the new array, not the old one.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                ' No equality check is made. Assigning the value the property already holds still
                ' raises PropertyChanged.
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReCallServiceSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. The serializer consults it only to
                ' decide whether IsReCallService is written.
                Return Me.isReCallServiceFieldSpecified
            End Get
            Set
                ' Setting IsReCallService does not set this flag. For example, assigning
                ' IsReCallService = True while this stays False writes no IsReCallService element
                ' at all.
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
                ' Replacing the Messages array raises a notification. Adding to or editing the
                ' existing array does not.
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' Order 3 places Status after Messages. XmlSerializer requires an Order on every
                ' serialized member once any member has one, so a new element needs the next free
                ' index.
                Return Me.statusField
            End Get
            Set
                ' Storing a Status does not mark it as present. StatusSpecified must also be set
                ' to True, or the element is dropped when serialized.
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                ' On read, XmlSerializer sets this to True only when a Status element was found. A
                ' False here after deserializing means Status still holds its default value.
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The property name travels as a string literal from each setter. Renaming a property
            ' without updating its literal leaves listeners watching the old name. With no
            ' subscribers, RaiseEvent does nothing. If a handler throws, the exception leaves the
            ' setter after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetFiDataResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services" & _ 
        ".MethodReponse")>  _
    Public Class GetFiDataResponse1
        Inherits ResponseBaseOfArrayOfFiDataResponsedImvznxy
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Request")>  _
    Public Class FiDataRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All three request strings are marked IsNullable, so each Nothing value is sent as an
        ''' explicit nil element instead of being left out of the request.
        ''' </summary>
        Private branchCodeField As String
        
        ''' <summary>
        ''' Occupies element position 1, between BranchCode and IntegrationKey.
        ''' </summary>
        Private headerIdField As String
        
        ''' <summary>
        ''' This is the last element of the request, at Order 2.
        ''' </summary>
        Private integrationKeyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                ' String properties have no Specified partner. Presence in the XML is decided only
                ' by the value, with Nothing producing a nil element.
                Me.branchCodeField = value
                Me.RaisePropertyChanged("BranchCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property HeaderId() As String
            Get
                Return Me.headerIdField
            End Get
            Set
                ' No trimming, validation or length check is applied. Whatever string is assigned
                ' is the one serialized.
                Me.headerIdField = value
                Me.RaisePropertyChanged("HeaderId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property IntegrationKey() As String
            Get
                Return Me.integrationKeyField
            End Get
            Set
                ' Assigning the same key again still raises PropertyChanged, because there is no
                ' comparison before the event.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The request raises its own PropertyChanged event, separate from the envelopes'
            ' events. A listener must subscribe to each instance it cares about.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class FiAreaItemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the code half of a code/description pair, written first at Order 0.
        ''' </summary>
        Private codeField As String
        
        ''' <summary>
        ''' Holds the description half, written second at Order 1. A Nothing value is sent as a nil
        ''' element.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                ' The value is stored exactly as given, and the notification follows the store.
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Setting Description does not touch Code. Each property raises only its own name.
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This has the same event pattern as the other classes. Subscribers attach per
            ' instance and receive the name of the property that changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFiAreaItemListResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiAreaItemResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field mirrors the other envelope's payload but holds FiAreaItemResponse rows. Its
        ''' items are written in the Response namespace given on the Data property's XmlArrayItem.
        ''' </summary>
        Private dataField() As FiAreaItemResponse
        
        ''' <summary>
        ''' This is the same recall flag as in the other envelope, with the same dependence on its
        ''' Specified partner.
        ''' </summary>
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' It is False by default, so a new envelope writes no IsReCallService element until this
        ''' is set.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the list of messages. A Nothing value serializes as a nil element because of
        ''' IsNullable on the Messages property.
        ''' </summary>
        Private messagesField() As KeyAndMessagePair
        
        ''' <summary>
        ''' Holds the status value. It is written only when statusFieldSpecified is True.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' On read, this is True only if a Status element was present in the incoming XML.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiAreaItemResponse()
            Get
                ' Callers receive the live array rather than a copy, so edits to its elements
                ' bypass change notification.
                Return Me.dataField
            End Get
            Set
                ' Assigning Nothing is allowed. It later serializes as a nil Data element rather
                ' than an absent one.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                ' The event fires on every assignment, including the one XmlSerializer makes while
                ' reading a document.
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
                ' This flag must be set together with IsReCallService when building an outgoing
                ' envelope, or the flag is silently omitted.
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
                ' Store-then-raise order matches the other setters, so handlers always read the
                ' updated array.
                Me.messagesField = value
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                Return Me.statusField
            End Get
            Set
                ' A handler listening for "Status" will not also learn whether StatusSpecified
                ' changed. That flag raises its own separate notification.
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on whatever thread performs the assignment, including the
            ' deserializing thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetFiAreaItemListResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services" & _ 
        ".MethodReponse")>  _
    Public Class GetFiAreaItemListResponse1
        Inherits ResponseBaseOfArrayOfFiAreaItemResponsedImvznxy
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
    Public Class VehicleTransferLocationResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record's string fields have no Specified partner. A Nothing string is either a nil
        ''' element or absent, depending on IsNullable.
        ''' </summary>
        Private areaField As String
        
        Private branchCodeField As String
        
        ''' <summary>
        ''' A Date cannot be Nothing, so it defaults to Date.MinValue. creationDateFieldSpecified is
        ''' what marks whether a real creation date was sent or received.
        ''' </summary>
        Private creationDateField As Date
        
        ''' <summary>
        ''' It stays False until set. Until then, CreationDate is not written even if a date was
        ''' assigned.
        ''' </summary>
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        ''' <summary>
        ''' Defaults to 0 until assigned. Only currencyFactorFieldSpecified distinguishes a factor
        ''' of 0 that was sent from one that was never sent.
        ''' </summary>
        Private currencyFactorField As Double
        
        Private currencyFactorFieldSpecified As Boolean
        
        Private dbNameField As String
        
        Private detailIdField As String
        
        ''' <summary>
        ''' Stored as a 64-bit Long, so line numbers are read from and written as long integers in
        ''' the XML.
        ''' </summary>
        Private documentLineNoField As Long
        
        Private documentLineNoFieldSpecified As Boolean
        
        Private documentNoField As String
        
        ''' <summary>
        ''' Also a Long, paired with its own Specified flag in the same way as documentLineNoField.
        ''' </summary>
        Private entryNoField As Long
        
        Private entryNoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Short rather than an enum, so any 16-bit value in the XML is accepted as-is.
        ''' </summary>
        Private entryTypeField As Short
        
        Private entryTypeFieldSpecified As Boolean
        
        Private headerIdField As String
        
        ''' <summary>
        ''' Unlike the other strings in this record, IntegrationKey's element carries no IsNullable.
        ''' A Nothing key is omitted entirely rather than written as nil.
        ''' </summary>
        Private integrationKeyField As String
        
        ''' <summary>
        ''' Kept as a Short, not a Boolean, so values other than 0 and 1 are carried through
        ''' unchanged. Its default 0 is indistinguishable from a sent 0 unless
        ''' isCancelFieldSpecified is checked.
        ''' </summary>
        Private isCancelField As Short
        
        Private isCancelFieldSpecified As Boolean
        
        ''' <summary>
        ''' This uses the same Short-plus-Specified arrangement as isCancelField.
        ''' </summary>
        Private isReverseRecordField As Short
        
        Private isReverseRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long identifier. It is written only while itemRegisterNoFieldSpecified is True.
        ''' </summary>
        Private itemRegisterNoField As Long
        
        Private itemRegisterNoFieldSpecified As Boolean
        
        Private makeCodeField As String
        
        Private modelCodeField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue, like creationDateField. Check postingDateFieldSpecified
        ''' before treating it as a real posting date.
        ''' </summary>
        Private postingDateField As Date
        
        Private postingDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Double, so fractional quantities are kept. For example, Quantity = 2.5 with
        ''' QuantitySpecified = True writes a Quantity element of 2.5; with the flag False, nothing
        ''' is written.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private sourceTargetBranchField As String
        
        ''' <summary>
        ''' Holds the cost total, kept separately from totalCostACYField. Nothing in this class
        ''' computes one from the other or from CurrencyFactor.
        ''' </summary>
        Private totalCostField As Double
        
        Private totalCostFieldSpecified As Boolean
        
        ''' <summary>
        ''' An independent Double with its own Specified flag. Setting TotalCost does not set this.
        ''' </summary>
        Private totalCostACYField As Double
        
        Private totalCostACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the price total. Like the cost totals, it is stored as given with no arithmetic
        ''' applied here.
        ''' </summary>
        Private totalPriceField As Double
        
        Private totalPriceFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the ACY price figure. It is written only when totalPriceACYFieldSpecified is
        ''' True.
        ''' </summary>
        Private totalPriceACYField As Double
        
        Private totalPriceACYFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nullable string written at Order 25.
        ''' </summary>
        Private userIDField As String
        
        ''' <summary>
        ''' Holds the last element of the record, at Order 26.
        ''' </summary>
        Private vINField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
                ' Store-then-raise here too, so Area listeners see the new value.
                Me.RaisePropertyChanged("Area")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                ' The Date is written only when CreationDateSpecified is True. Assigning a date
                ' alone leaves the element out.
                Me.creationDateField = value
                Me.RaisePropertyChanged("CreationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when a CreationDate element is read, which is
                ' the only sign the date came from the document.
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("CreationDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CurrencyFactor() As Double
            Get
                Return Me.currencyFactorField
            End Get
            Set
                ' Any Double is accepted, including 0 and negative values. No check is made before
                ' storing.
                Me.currencyFactorField = value
                Me.RaisePropertyChanged("CurrencyFactor")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DbName() As String
            Get
                Return Me.dbNameField
            End Get
            Set
                Me.dbNameField = value
                Me.RaisePropertyChanged("DbName")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property DocumentLineNo() As Long
            Get
                Return Me.documentLineNoField
            End Get
            Set
                ' After deserializing, a DocumentLineNo of 0 with DocumentLineNoSpecified False
                ' means the element was missing, not that the line number is 0.
                Me.documentLineNoField = value
                Me.RaisePropertyChanged("DocumentLineNo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property EntryType() As Short
            Get
                Return Me.entryTypeField
            End Get
            Set
                ' The Short is stored without range mapping. Whatever number arrives is kept.
                Me.entryTypeField = value
                Me.RaisePropertyChanged("EntryType")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property IntegrationKey() As String
            Get
                ' Returns Nothing when no key was assigned or read. Because this element is not
                ' nillable, such a record is written with no IntegrationKey element at all.
                Return Me.integrationKeyField
            End Get
            Set
                ' Order 12 keeps IntegrationKey between HeaderId and IsCancel whether or not it is
                ' written.
                Me.integrationKeyField = value
                Me.RaisePropertyChanged("IntegrationKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property IsCancel() As Short
            Get
                Return Me.isCancelField
            End Get
            Set
                ' No translation to True/False is made. The raw Short is stored and notified.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property IsReverseRecord() As Short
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property ItemRegisterNo() As Long
            Get
                Return Me.itemRegisterNoField
            End Get
            Set
                ' Callers setting ItemRegisterNo for output must also set ItemRegisterNoSpecified
                ' to True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
                Me.RaisePropertyChanged("MakeCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
                Me.RaisePropertyChanged("ModelCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                ' A Date assigned here is written only alongside PostingDateSpecified = True.
                Me.postingDateField = value
                Me.RaisePropertyChanged("PostingDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' Stored without rounding. Double precision applies to the value written out.
                Me.quantityField = value
                Me.RaisePropertyChanged("Quantity")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property SourceTargetBranch() As String
            Get
                Return Me.sourceTargetBranchField
            End Get
            Set
                Me.sourceTargetBranchField = value
                Me.RaisePropertyChanged("SourceTargetBranch")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property TotalCost() As Double
            Get
                Return Me.totalCostField
            End Get
            Set
                ' The cost total is stored as-is, and TotalCostSpecified must be True for it to be
                ' written.
                Me.totalCostField = value
                Me.RaisePropertyChanged("TotalCost")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property TotalCostACY() As Double
            Get
                Return Me.totalCostACYField
            End Get
            Set
                Me.totalCostACYField = value
                Me.RaisePropertyChanged("TotalCostACY")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                ' Same pattern as TotalCost: store, notify, and rely on the Specified flag for
                ' output.
                Me.totalPriceField = value
                Me.RaisePropertyChanged("TotalPrice")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property TotalPriceACY() As Double
            Get
                Return Me.totalPriceACYField
            End Get
            Set
                Me.totalPriceACYField = value
                Me.RaisePropertyChanged("TotalPriceACY")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                ' A Nothing UserID serializes as a nil element because of IsNullable at Order 25.
                Me.userIDField = value
                Me.RaisePropertyChanged("UserID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                ' This is the final element in the sequence. New elements would need Order 27 or
                ' later, or the existing indices renumbered.
                Me.vINField = value
                Me.RaisePropertyChanged("VIN")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event for this record only. The envelope classes in the same namespace
            ' each raise their own separate PropertyChanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
