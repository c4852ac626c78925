' Service reference pieces: customer data types, the response status and the GetCustomerData messages.

Namespace SNorsano
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Enum ServiceResponseStatus
        
        '''<remarks/>
        Success
        
        '''<remarks/>
        Warning
        
        '''<remarks/>
        [Error]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerDataResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>  _
    Public Class ServiceResponseBaseOfArrayOfCustomerDataResponseWTUmGHoB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the customer records of a reply. They are written as an XML array whose item
        ''' elements use the Services.Response namespace, not this class's Model.Core namespace.
        ''' Because IsNullable is true, Nothing is written as a nil element instead of being left
        ''' out.
        ''' </summary>
        Private dataField As CustomerDataResponse()
        
        ''' <summary>
        ''' Holds the reply's key and message pairs. They are written second (Order 1) and, like
        ''' Data, sent as a nil element when Nothing.
        ''' </summary>
        Private messagesField As KeyAndMessagePair()
        
        ''' <summary>
        ''' Holds the outcome. Success is the enum's first member, so a new instance reads Success
        ''' (value 0) before anything is assigned.
        ''' </summary>
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention for Status. While this is False, Status
        ''' is left out of the written XML whatever statusField holds; on read it becomes True only
        ''' when a Status element was present. For example, setting Status to Warning alone sends no
        ''' status; StatusSpecified must also be set to True.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Incadea.Services.Response")>  _
        Public Property Data() As CustomerDataResponse()
            Get
                ' Returns the same array object, so changing its elements alters this reply
                ' without any PropertyChanged notice.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                ' Raised after the field is stored, so a handler that reads Data already sees the
                ' new array. The setter does not compare values, so reassigning the same array
                ' still notifies.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Messages() As KeyAndMessagePair()
            Get
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
                ' The literal must stay identical to the property name. A typo here leaves views
                ' bound to Messages without updates.
                Me.RaisePropertyChanged("Messages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Status() As ServiceResponseStatus
            Get
                ' An unset reply returns Success here even when no Status element was received.
                ' Check StatusSpecified to tell the two cases apart.
                Return Me.statusField
            End Get
            Set
                ' Only the value changes; statusFieldSpecified keeps its current value.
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
                ' Changing this flag changes what is serialized but not Status itself, and it
                ' raises its own notification named StatusSpecified.
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged, so binding code can observe any property of this
        ''' class through the interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The common path for every setter. It is Protected, so a derived reply type can raise
        ''' notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers RaiseEvent does nothing. Each call allocates new event args with
            ' Me as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Incadea.Services.Response")>  _
    Public Class CustomerDataResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element of a customer record (Order 0). The string members are all nullable
        ''' elements numbered 0 to 12, so a Nothing value is written as nil, and their order on the
        ''' wire follows these Order values.
        ''' </summary>
        Private addressField As String
        
        Private cityField As String
        
        Private customerVendorNameField As String
        
        Private districtField As String
        
        ''' <summary>
        ''' A Boolean at Order 4; a new record holds False.
        ''' </summary>
        Private eInvoiceField As Boolean
        
        ''' <summary>
        ''' Specified flag for EInvoice. While it is False the EInvoice element is omitted, so a
        ''' record with EInvoice True but this flag False is sent with no EInvoice element at all.
        ''' </summary>
        Private eInvoiceFieldSpecified As Boolean
        
        Private homeMailField As String
        
        Private homeMobilePhoneNoField As String
        
        Private homePhoneNoField As String
        
        Private mailField As String
        
        Private mobilePhoneNoField As String
        
        Private phoneField As String
        
        Private taxIdentityNoField As String
        
        Private taxOfficeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                ' The notification name must match the property; every member of this class
                ' follows the same pattern.
                Me.RaisePropertyChanged("Address")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("City")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CustomerVendorName() As String
            Get
                Return Me.customerVendorNameField
            End Get
            Set
                Me.customerVendorNameField = value
                Me.RaisePropertyChanged("CustomerVendorName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property District() As String
            Get
                Return Me.districtField
            End Get
            Set
                Me.districtField = value
                Me.RaisePropertyChanged("District")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property EInvoice() As Boolean
            Get
                ' Returns False both when the service sent False and when it sent nothing. After a
                ' read, EInvoiceSpecified tells the two apart.
                Return Me.eInvoiceField
            End Get
            Set
                ' Setting EInvoice does not set eInvoiceFieldSpecified; a caller who wants the
                ' value sent must also set EInvoiceSpecified.
                Me.eInvoiceField = value
                Me.RaisePropertyChanged("EInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EInvoiceSpecified() As Boolean
            Get
                Return Me.eInvoiceFieldSpecified
            End Get
            Set
                Me.eInvoiceFieldSpecified = value
                Me.RaisePropertyChanged("EInvoiceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property HomeMail() As String
            Get
                Return Me.homeMailField
            End Get
            Set
                Me.homeMailField = value
                Me.RaisePropertyChanged("HomeMail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property HomeMobilePhoneNo() As String
            Get
                Return Me.homeMobilePhoneNoField
            End Get
            Set
                Me.homeMobilePhoneNoField = value
                Me.RaisePropertyChanged("HomeMobilePhoneNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property HomePhoneNo() As String
            Get
                Return Me.homePhoneNoField
            End Get
            Set
                Me.homePhoneNoField = value
                Me.RaisePropertyChanged("HomePhoneNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Mail() As String
            Get
                Return Me.mailField
            End Get
            Set
                Me.mailField = value
                Me.RaisePropertyChanged("Mail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property MobilePhoneNo() As String
            Get
                Return Me.mobilePhoneNoField
            End Get
            Set
                Me.mobilePhoneNoField = value
                Me.RaisePropertyChanged("MobilePhoneNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
                Me.RaisePropertyChanged("Phone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property TaxIdentityNo() As String
            Get
                Return Me.taxIdentityNoField
            End Get
            Set
                Me.taxIdentityNoField = value
                Me.RaisePropertyChanged("TaxIdentityNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property TaxOffice() As String
            Get
                Return Me.taxOfficeField
            End Get
            Set
                Me.taxOfficeField = value
                Me.RaisePropertyChanged("TaxOffice")
            End Set
        End Property
        
        ''' <summary>
        ''' The event binding frameworks subscribe to. Each setter in this class raises it after
        ''' storing the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always this record, and the args carry one property name per set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public request As CustomerDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public userCredentialRequest As UserCredentialRequest
        
        '''<remarks/>
        Public Sub New()
            ' Used when the framework builds the message from incoming XML; both body members
            ' start as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal request As CustomerDataRequest, ByVal userCredentialRequest As UserCredentialRequest)
            ' Builds the wrapped GetCustomerData message in one step. Either argument may be
            ' Nothing and is then written as a nil element inside the GetCustomerData wrapper,
            ' with request first (Order 0) and userCredentialRequest second (Order 1).
            MyBase.New
            Me.request = request
            ' Stores the caller's object itself, so later changes to it show up in this message.
            Me.userCredentialRequest = userCredentialRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerDataResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCustomerDataWithNoFilterResult As GetCustomerDataResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply shell that the framework fills while reading the GetCustomerDataResponse
            ' wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCustomerDataWithNoFilterResult As GetCustomerDataResponse)
            MyBase.New
            ' The result member is named GetCustomerDataWithNoFilterResult. With no explicit Name,
            ' the element inside the wrapper is matched by that name, so an element under any
            ' other name leaves this field Nothing.
            Me.GetCustomerDataWithNoFilterResult = GetCustomerDataWithNoFilterResult
        End Sub
    End Class
    
End Namespace
