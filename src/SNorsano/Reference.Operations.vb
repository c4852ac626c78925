' Service reference pieces: operation bodies and message contracts of IVirtualInterface.

Namespace SNorsano
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataPartsSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for this call, written as the first child element (Order 0). Because IsNullable
        ''' is true, a Nothing value is still sent as an element marked xsi:nil instead of being
        ''' left out, so the service always receives the element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials go second (Order 1) inside the same element. The class keeps no other state,
        ''' so a request is just these two references.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored reference, not a copy. Changing members of the returned
                ' DataRequest changes what this object will send, and raises no PropertyChanged
                ' here.
                Return Me.dataRequestField
            End Get
            Set
                ' No check is made: Nothing, or an object already used by another request, is
                ' stored as given.
                Me.dataRequestField = value
                ' The string must match the property name exactly, including the lower-case d.
                ' Otherwise listeners bound to dataRequest are never told it changed, and renaming
                ' the property means editing this literal too.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Plain read of the field. A new instance returns Nothing until a caller assigns
                ' credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised only after the assignment above, so a handler that reads
                ' userCredentialRequest sees the new value.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements the INotifyPropertyChanged event, so binding code can watch this object
        ''' through the interface without knowing the concrete type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class goes through this helper. It is Protected, so a derived class
        ''' can announce its own properties on the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised on the caller's thread. With no subscriber RaiseEvent does nothing, and a new
            ' event-args object is built on every set even when the value is unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataServiceInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload of the service-invoice cancel call. The class is an anonymous XML type, so this
        ''' element's layout is fixed by its position inside the operation element, not by a named
        ''' schema type.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Second child element. Once one serialized member of a class has an Order, XmlSerializer
        ''' requires every serialized member to have one, so any member added here must be numbered
        ''' as well.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' No lazy creation: the getter returns Nothing until something is assigned.
                Return Me.dataRequestField
            End Get
            Set
                Me.dataRequestField = value
                ' Comes after the store on purpose. Raising first would give listeners the old
                ' dataRequest.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notifies under the lower-case name, which matches the property declaration
                ' rather than the type name.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing inside the class subscribes, so notifications matter only to outside code such
        ''' as UI bindings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires whether or not the value actually changed, because the setters never compare
            ' old and new values.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataServiceInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the service's answer for this operation. A nil or missing element leaves it
        ''' Nothing after a read.
        ''' </summary>
        Private getCancelDataServiceInvoiceResultField As GetCancelDataServiceInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataServiceInvoiceResult() As GetCancelDataServiceInvoiceResponse1
            Get
                ' Callers reach this value by unwrapping GetCancelDataServiceInvoiceResponse2
                ' first, then this object, so both levels can be Nothing and need checking.
                Return Me.getCancelDataServiceInvoiceResultField
            End Get
            Set
                Me.getCancelDataServiceInvoiceResultField = value
                ' The literal, the property and the serialized element all share the name
                ' GetCancelDataServiceInvoiceResult, because XmlElementAttribute gives no other
                ' name.
                Me.RaisePropertyChanged("GetCancelDataServiceInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates fresh event args naming one property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataServiceInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataServiceInvoice As GetCancelDataServiceInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless constructor that the service framework can call when it builds the
            ' message. The body member stays Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataServiceInvoice As GetCancelDataServiceInvoice)
            ' Chains to Object's constructor before the body member is set.
            MyBase.New
            ' With IsWrapped false no wrapper element surrounds this member, so the
            ' GetCancelDataServiceInvoice element, named after this field and placed in the
            ' tempuri namespace, is the whole message body.
            Me.GetCancelDataServiceInvoice = GetCancelDataServiceInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataServiceInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataServiceInvoiceResponse As GetCancelDataServiceInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply shell, filled in from the body element when a reply is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataServiceInvoiceResponse As GetCancelDataServiceInvoiceResponse)
            MyBase.New
            ' Keeps the reference it is given. Passing Nothing makes a reply whose body member is
            ' Nothing.
            Me.GetCancelDataServiceInvoiceResponse = GetCancelDataServiceInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataUsedVehiclePurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for cancelling a used-vehicle purchase invoice. It is written first, and
        ''' as a nil element when Nothing.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credential block, written after the payload. The order on the wire comes from the Order
        ''' values, so swapping 0 and 1 would put credentials first and change the contract.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the live object. Edits to it made before the call is sent end up in the
                ' request.
                Return Me.dataRequestField
            End Get
            Set
                ' Any value is accepted, including Nothing; completeness of the payload is not
                ' checked here.
                Me.dataRequestField = value
                ' Listeners are notified even when the same object is assigned again.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Same notification rule as the payload: the event follows the store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets binding code observe both members through one event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds the event args from the given name and raises the event synchronously. A
            ' handler that throws stops the setter, after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataUsedVehiclePurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result slot of the reply. Its XML element takes the property's name, because no explicit
        ''' name is given.
        ''' </summary>
        Private getCancelDataUsedVehiclePurchaseInvoiceResultField As GetCancelDataUsedVehiclePurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataUsedVehiclePurchaseInvoiceResult() As GetCancelDataUsedVehiclePurchaseInvoiceResponse1
            Get
                ' Returns Nothing when the reply had no result element or marked it nil.
                Return Me.getCancelDataUsedVehiclePurchaseInvoiceResultField
            End Get
            Set
                Me.getCancelDataUsedVehiclePurchaseInvoiceResultField = value
                ' Also fires when XmlSerializer fills the property through this setter while
                ' reading a reply.
                Me.RaisePropertyChanged("GetCancelDataUsedVehiclePurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataUsedVehiclePurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataUsedVehiclePurchaseInvoice As GetCancelDataUsedVehiclePurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Shell for the framework to create the request message before setting its body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataUsedVehiclePurchaseInvoice As GetCancelDataUsedVehiclePurchaseInvoice)
            MyBase.New
            ' The only body member, so Order 0 is its only position. The element name is this
            ' field's name.
            Me.GetCancelDataUsedVehiclePurchaseInvoice = GetCancelDataUsedVehiclePurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataUsedVehiclePurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataUsedVehiclePurchaseInvoiceResponse As GetCancelDataUsedVehiclePurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Used when a reply message is created before its body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataUsedVehiclePurchaseInvoiceResponse As GetCancelDataUsedVehiclePurchaseInvoiceResponse)
            MyBase.New
            ' Stores the unwrapped response body for the caller.
            Me.GetCancelDataUsedVehiclePurchaseInvoiceResponse = GetCancelDataUsedVehiclePurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataUsedVehicleSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the used-vehicle sales invoice cancel call, the first element inside
        ''' GetCancelDataUsedVehicleSalesInvoice.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element. Nothing is allowed and is sent as nil, leaving it to
        ''' the service to reject the call.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' A reference read with no side effects. Reading it never raises PropertyChanged.
                Return Me.dataRequestField
            End Get
            Set
                ' Overwrites the previous payload. The old object is simply no longer referenced
                ' by this request.
                Me.dataRequestField = value
                ' The event is keyed by the string dataRequest, so a binding path must use the
                ' same spelling and case.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns whatever was last assigned, or Nothing.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notifies after storing, so handlers see the current credential object.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately on each class here; the classes share no base type that raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A subscriber that is removed during the event is still called for this raise, as
            ' with any multicast delegate invocation.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataUsedVehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Answer for the used-vehicle sales invoice cancel. It is read from the element of the
        ''' same name inside the response element.
        ''' </summary>
        Private getCancelDataUsedVehicleSalesInvoiceResultField As GetCancelDataUsedVehicleSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataUsedVehicleSalesInvoiceResult() As GetCancelDataUsedVehicleSalesInvoiceResponse1
            Get
                ' Nothing means the service returned no result element, or marked it nil.
                Return Me.getCancelDataUsedVehicleSalesInvoiceResultField
            End Get
            Set
                Me.getCancelDataUsedVehicleSalesInvoiceResultField = value
                ' The event name and the serialized element name match, so renaming the property
                ' changes both the notification and the wire format.
                Me.RaisePropertyChanged("GetCancelDataUsedVehicleSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise. Handlers run before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataUsedVehicleSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataUsedVehicleSalesInvoice As GetCancelDataUsedVehicleSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Default constructor for the framework. Without it, message creation during reading
            ' would need another way to build the object.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataUsedVehicleSalesInvoice As GetCancelDataUsedVehicleSalesInvoice)
            MyBase.New
            ' Sets the only body part. Because the message is unwrapped, this element sits
            ' directly in the body.
            Me.GetCancelDataUsedVehicleSalesInvoice = GetCancelDataUsedVehicleSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataUsedVehicleSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataUsedVehicleSalesInvoiceResponse As GetCancelDataUsedVehicleSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply message, filled in after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataUsedVehicleSalesInvoiceResponse As GetCancelDataUsedVehicleSalesInvoiceResponse)
            MyBase.New
            ' Holds the response body element. Reading the result goes through this field, then
            ' GetCancelDataUsedVehicleSalesInvoiceResult.
            Me.GetCancelDataUsedVehicleSalesInvoiceResponse = GetCancelDataUsedVehicleSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataVehiclePurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the vehicle purchase invoice cancel call. It is the first child element,
        ''' written as nil when Nothing.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials for the same call, numbered 1 so they always follow the payload.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload. A caller that keeps this reference and edits it
                ' later affects any later send of this request.
                Return Me.dataRequestField
            End Get
            Set
                ' Replaces the payload reference; there is no copy, so the caller and this object
                ' share one DataRequest.
                Me.dataRequestField = value
                ' Raised after the store, with the property name as written in the declaration.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' No default credentials: a new instance returns Nothing here.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Listeners watching userCredentialRequest are notified on every assignment,
                ' including assigning Nothing.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' The interface event that binding frameworks attach to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates the args and raises in one step; nothing is queued or deferred.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataVehiclePurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the vehicle purchase invoice cancel call, nullable so a nil reply element
        ''' reads back as Nothing.
        ''' </summary>
        Private getCancelDataVehiclePurchaseInvoiceResultField As GetCancelDataVehiclePurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataVehiclePurchaseInvoiceResult() As GetCancelDataVehiclePurchaseInvoiceResponse1
            Get
                ' Read after the reply has been unwrapped through
                ' GetCancelDataVehiclePurchaseInvoiceResponse2 and this class.
                Return Me.getCancelDataVehiclePurchaseInvoiceResultField
            End Get
            Set
                Me.getCancelDataVehiclePurchaseInvoiceResultField = value
                ' Raised also while the serializer populates the reply, if a handler was attached
                ' by then.
                Me.RaisePropertyChanged("GetCancelDataVehiclePurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notification runs inline with the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataVehiclePurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataVehiclePurchaseInvoice As GetCancelDataVehiclePurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Framework-facing constructor, leaving the body Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataVehiclePurchaseInvoice As GetCancelDataVehiclePurchaseInvoice)
            MyBase.New
            ' Body member, written as the GetCancelDataVehiclePurchaseInvoice element in the
            ' tempuri namespace with no extra wrapper around it.
            Me.GetCancelDataVehiclePurchaseInvoice = GetCancelDataVehiclePurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataVehiclePurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataVehiclePurchaseInvoiceResponse As GetCancelDataVehiclePurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Starts empty; the reply body is assigned afterwards.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataVehiclePurchaseInvoiceResponse As GetCancelDataVehiclePurchaseInvoiceResponse)
            MyBase.New
            ' Stores the reply body element for callers to unwrap.
            Me.GetCancelDataVehiclePurchaseInvoiceResponse = GetCancelDataVehiclePurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataVehicleSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First child of the vehicle sales invoice cancel element. The anonymous XML type keeps
        ''' this structure inline rather than under a named type.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Second child. Its position is fixed by Order 1, not by where the field is declared.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Gives direct access to the shared payload object.
                Return Me.dataRequestField
            End Get
            Set
                ' The assignment is unconditional; equal or identical values are stored again.
                Me.dataRequestField = value
                ' Bindings keyed on dataRequest refresh after this line.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns the credential object last stored, or Nothing.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The event carries only the name, not the old or new value, so handlers must read
                ' the property again.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive Me as sender and can tell which property changed from the args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new args object on each set; there is no caching per property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetCancelDataVehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Answer for the vehicle sales invoice cancel. Nothing after a read means the element was
        ''' missing or nil.
        ''' </summary>
        Private getCancelDataVehicleSalesInvoiceResultField As GetCancelDataVehicleSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetCancelDataVehicleSalesInvoiceResult() As GetCancelDataVehicleSalesInvoiceResponse1
            Get
                ' Callers must check for Nothing before reading members of the result.
                Return Me.getCancelDataVehicleSalesInvoiceResultField
            End Get
            Set
                Me.getCancelDataVehicleSalesInvoiceResultField = value
                ' Both the notification and the element name follow the property name.
                Me.RaisePropertyChanged("GetCancelDataVehicleSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously after the field update.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataVehicleSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataVehicleSalesInvoice As GetCancelDataVehicleSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Creates the request message with no body yet.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataVehicleSalesInvoice As GetCancelDataVehicleSalesInvoice)
            MyBase.New
            ' The only body member. The field name becomes the element name, so renaming it
            ' changes the message the service receives.
            Me.GetCancelDataVehicleSalesInvoice = GetCancelDataVehicleSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCancelDataVehicleSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCancelDataVehicleSalesInvoiceResponse As GetCancelDataVehicleSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Creates the reply message before the body is read into it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCancelDataVehicleSalesInvoiceResponse As GetCancelDataVehicleSalesInvoiceResponse)
            MyBase.New
            ' Stores the reply body; callers unwrap it to reach
            ' GetCancelDataVehicleSalesInvoiceResult.
            Me.GetCancelDataVehicleSalesInvoiceResponse = GetCancelDataVehicleSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataBOSP
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload of the GetDataBOSP call, at Order 0 and nullable, so it is always present as an
        ''' element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials at Order 1. Together with the payload, these are the only two children of
        ''' the GetDataBOSP element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the payload reference as stored.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores without cloning, so the caller keeps a live handle on this request's
                ' payload.
                Me.dataRequestField = value
                ' The literal must track the property name if either is renamed.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until credentials are assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the credential reference is updated.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' The only event the class exposes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached; otherwise each handler runs in turn.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataBOSPResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the GetDataBOSP result, typed as GetDataBOSPResponse1 and read from the
        ''' GetDataBOSPResult element.
        ''' </summary>
        Private getDataBOSPResultField As GetDataBOSPResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataBOSPResult() As GetDataBOSPResponse1
            Get
                ' Nothing when the reply omitted the result or marked it nil.
                Return Me.getDataBOSPResultField
            End Get
            Set
                Me.getDataBOSPResultField = value
                ' Notifies after the result is stored, including when a reply is deserialized into
                ' this object.
                Me.RaisePropertyChanged("GetDataBOSPResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise on the setter's thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataBOSPRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataBOSP As GetDataBOSP
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor that leaves GetDataBOSP Nothing until it is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataBOSP As GetDataBOSP)
            MyBase.New
            ' Body member of the unwrapped message. The GetDataBOSP element is the body's direct
            ' child.
            Me.GetDataBOSP = GetDataBOSP
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataBOSPResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataBOSPResponse As GetDataBOSPResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell, created before the body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataBOSPResponse As GetDataBOSPResponse)
            MyBase.New
            ' Reply body. Callers reach the result through GetDataBOSPResponse, then
            ' GetDataBOSPResult.
            Me.GetDataBOSPResponse = GetDataBOSPResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataBsi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the GetDataBsi call, the first element, sent as nil when Nothing.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, always after the payload because of Order 1.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload; changes made through it are not announced.
                Return Me.dataRequestField
            End Get
            Set
                ' No guard against Nothing or repeated values.
                Me.dataRequestField = value
                ' Fires even if the assigned object is the one already held.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the stored credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The string matches the lower-case property name, as the other setters in this
                ' class do.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Binding code subscribes here through INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each raise creates a new args object naming one property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataBsiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result element of GetDataBsi, nullable, typed GetDataBsiResponse1.
        ''' </summary>
        Private getDataBsiResultField As GetDataBsiResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataBsiResult() As GetDataBsiResponse1
            Get
                ' Callers test for Nothing before using the result.
                Return Me.getDataBsiResultField
            End Get
            Set
                Me.getDataBsiResultField = value
                ' Renaming the property would change this notification and the expected element
                ' name together.
                Me.RaisePropertyChanged("GetDataBsiResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataBsiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataBsi As GetDataBsi
        
        '''<remarks/>
        Public Sub New()
            ' Creates an empty GetDataBsi request message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataBsi As GetDataBsi)
            MyBase.New
            ' The single body part, written directly into the message body in the tempuri
            ' namespace.
            Me.GetDataBsi = GetDataBsi
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataBsiResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataBsiResponse As GetDataBsiResponse
        
        '''<remarks/>
        Public Sub New()
            ' Created empty when a reply arrives.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataBsiResponse As GetDataBsiResponse)
            MyBase.New
            ' Holds the reply body read from the GetDataBsiResponse element.
            Me.GetDataBsiResponse = GetDataBsiResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterApplies
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the cash-register applies call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element. If either member is Nothing it is still sent, as nil.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Plain field read with no side effects.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores the reference as given.
                Me.dataRequestField = value
                ' Notifies listeners once per assignment.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing for a fresh instance.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notifies after the credential store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' The change event bindings listen to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Not thread-marshalled: a handler that touches UI must handle its own thread
            ' switching when the setter runs off the UI thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterAppliesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the cash-register applies call, read from the GetDataCashRegisterAppliesResult
        ''' element.
        ''' </summary>
        Private getDataCashRegisterAppliesResultField As GetDataCashRegisterAppliesResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataCashRegisterAppliesResult() As GetDataCashRegisterAppliesResponse1
            Get
                ' Nothing when no result element, or a nil one, came back.
                Return Me.getDataCashRegisterAppliesResultField
            End Get
            Set
                Me.getDataCashRegisterAppliesResultField = value
                ' The same name serves as the event key and as the element name.
                Me.RaisePropertyChanged("GetDataCashRegisterAppliesResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised inline.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterAppliesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterApplies As GetDataCashRegisterApplies
        
        '''<remarks/>
        Public Sub New()
            ' Default message constructor with the body unset.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterApplies As GetDataCashRegisterApplies)
            MyBase.New
            ' Body member. Its element name comes from this field, and there is no wrapper above
            ' it because IsWrapped is false.
            Me.GetDataCashRegisterApplies = GetDataCashRegisterApplies
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterAppliesResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterAppliesResponse As GetDataCashRegisterAppliesResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply message for the framework to fill.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterAppliesResponse As GetDataCashRegisterAppliesResponse)
            MyBase.New
            ' Reply body element; unwrap it to reach GetDataCashRegisterAppliesResult.
            Me.GetDataCashRegisterAppliesResponse = GetDataCashRegisterAppliesResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterCustomer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the cash-register customer call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second. Both members can be Nothing and are then sent as nil
        ''' elements.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored object itself.
                Return Me.dataRequestField
            End Get
            Set
                ' Reassignment simply swaps the reference held by this request.
                Me.dataRequestField = value
                ' Listeners see the new payload when they handle this event.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' No default value: Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The name string has to stay in step with the property declaration.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed through the INotifyPropertyChanged interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh args object per raise, sender Me.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterCustomerResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result slot for the cash-register customer call, typed
        ''' GetDataCashRegisterCustomerResponse1.
        ''' </summary>
        Private getDataCashRegisterCustomerResultField As GetDataCashRegisterCustomerResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataCashRegisterCustomerResult() As GetDataCashRegisterCustomerResponse1
            Get
                ' Returns Nothing if the service sent no result.
                Return Me.getDataCashRegisterCustomerResultField
            End Get
            Set
                Me.getDataCashRegisterCustomerResultField = value
                ' Fires on every assignment, including during deserialization.
                Me.RaisePropertyChanged("GetDataCashRegisterCustomerResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterCustomerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterCustomer As GetDataCashRegisterCustomer
        
        '''<remarks/>
        Public Sub New()
            ' Lets the framework create the request before setting its body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterCustomer As GetDataCashRegisterCustomer)
            MyBase.New
            ' Sole body member; the GetDataCashRegisterCustomer element is sent as the direct body
            ' content.
            Me.GetDataCashRegisterCustomer = GetDataCashRegisterCustomer
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterCustomerResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterCustomerResponse As GetDataCashRegisterCustomerResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell for the framework.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterCustomerResponse As GetDataCashRegisterCustomerResponse)
            MyBase.New
            ' Stores the body of the reply for unwrapping.
            Me.GetDataCashRegisterCustomerResponse = GetDataCashRegisterCustomerResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterJournal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the cash-register journal call, at element position 0.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials at position 1. Removing the Order values from only one member would make
        ''' XmlSerializer reject the class.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Gives the caller the live payload object.
                Return Me.dataRequestField
            End Get
            Set
                ' Overwrites the old payload reference without any check.
                Me.dataRequestField = value
                ' Raised after the store, never before.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns the current credentials or Nothing.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised for every assignment, whether or not the value differs.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for data-binding consumers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers are called in subscription order on the current thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterJournalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the cash-register journal call, from the GetDataCashRegisterJournalResult
        ''' element.
        ''' </summary>
        Private getDataCashRegisterJournalResultField As GetDataCashRegisterJournalResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataCashRegisterJournalResult() As GetDataCashRegisterJournalResponse1
            Get
                ' Nothing when the result was absent or nil in the reply.
                Return Me.getDataCashRegisterJournalResultField
            End Get
            Set
                Me.getDataCashRegisterJournalResultField = value
                ' The property name doubles as the event key and the XML element name.
                Me.RaisePropertyChanged("GetDataCashRegisterJournalResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires synchronously.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterJournalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterJournal As GetDataCashRegisterJournal
        
        '''<remarks/>
        Public Sub New()
            ' Constructs the request message with no body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterJournal As GetDataCashRegisterJournal)
            MyBase.New
            ' Body element placed directly in the message body, since IsWrapped is false.
            Me.GetDataCashRegisterJournal = GetDataCashRegisterJournal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterJournalResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterJournalResponse As GetDataCashRegisterJournalResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterJournalResponse As GetDataCashRegisterJournalResponse)
            MyBase.New
            ' Reply body; the result sits one level further down, in
            ' GetDataCashRegisterJournalResult.
            Me.GetDataCashRegisterJournalResponse = GetDataCashRegisterJournalResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterTransaction
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the cash-register transaction call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload reference.
                Return Me.dataRequestField
            End Get
            Set
                ' No copy is made, so caller and request share the payload.
                Me.dataRequestField = value
                ' Notifies with the exact lower-case property name.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until credentials are assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notification follows the assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Binding frameworks attach through this interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No handlers means no work beyond building the args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataCashRegisterTransactionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the cash-register transaction call, nullable.
        ''' </summary>
        Private getDataCashRegisterTransactionResultField As GetDataCashRegisterTransactionResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataCashRegisterTransactionResult() As GetDataCashRegisterTransactionResponse1
            Get
                ' Check for Nothing before reading result members.
                Return Me.getDataCashRegisterTransactionResultField
            End Get
            Set
                Me.getDataCashRegisterTransactionResultField = value
                ' Raised whenever the result is assigned, including by the serializer.
                Me.RaisePropertyChanged("GetDataCashRegisterTransactionResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterTransactionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterTransaction As GetDataCashRegisterTransaction
        
        '''<remarks/>
        Public Sub New()
            ' Request message created empty for the framework.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterTransaction As GetDataCashRegisterTransaction)
            MyBase.New
            ' The single body part, sent in the tempuri namespace with no wrapper.
            Me.GetDataCashRegisterTransaction = GetDataCashRegisterTransaction
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataCashRegisterTransactionResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataCashRegisterTransactionResponse As GetDataCashRegisterTransactionResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply message before its body is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataCashRegisterTransactionResponse As GetDataCashRegisterTransactionResponse)
            MyBase.New
            ' Holds the reply body for the caller to unwrap.
            Me.GetDataCashRegisterTransactionResponse = GetDataCashRegisterTransactionResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataEDefter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the GetDataEDefter call, the first child element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second child element; with Nothing they still appear, as nil.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Direct reference to the payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores whatever is passed, Nothing included.
                Me.dataRequestField = value
                ' Handlers see the new payload when they read the property.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns the last credentials assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The event name matches the declared property spelling.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event for bindings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One args allocation per set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataEDefterResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of GetDataEDefter, typed GetDataEDefterResponse1.
        ''' </summary>
        Private getDataEDefterResultField As GetDataEDefterResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataEDefterResult() As GetDataEDefterResponse1
            Get
                ' Nothing when the reply carried no usable result.
                Return Me.getDataEDefterResultField
            End Get
            Set
                Me.getDataEDefterResultField = value
                ' Notification and element name share GetDataEDefterResult.
                Me.RaisePropertyChanged("GetDataEDefterResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataEDefterRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataEDefter As GetDataEDefter
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor; the body starts Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataEDefter As GetDataEDefter)
            MyBase.New
            ' Body member, written directly as the message body's child element.
            Me.GetDataEDefter = GetDataEDefter
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataEDefterResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataEDefterResponse As GetDataEDefterResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell created before reading.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataEDefterResponse As GetDataEDefterResponse)
            MyBase.New
            ' Reply body that callers unwrap to reach the result.
            Me.GetDataEDefterResponse = GetDataEDefterResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataEDispatch
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the GetDataEDispatch call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the shared payload object.
                Return Me.dataRequestField
            End Get
            Set
                ' No validation or copy.
                Me.dataRequestField = value
                ' Raised after the new value is stored.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the stored credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires on every assignment, even of the same object.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' The event for INotifyPropertyChanged consumers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this request; the args name the changed property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataEDispatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of GetDataEDispatch, read from the GetDataEDispatchResult element.
        ''' </summary>
        Private getDataEDispatchResultField As GetDataEDispatchResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataEDispatchResult() As GetDataEDispatchResponse1
            Get
                ' Nothing means no result element, or a nil one.
                Return Me.getDataEDispatchResultField
            End Get
            Set
                Me.getDataEDispatchResultField = value
                ' Raised after the store, including during deserialization.
                Me.RaisePropertyChanged("GetDataEDispatchResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataEDispatchRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataEDispatch As GetDataEDispatch
        
        '''<remarks/>
        Public Sub New()
            ' Empty request message for the framework.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataEDispatch As GetDataEDispatch)
            MyBase.New
            ' Body member; the element name is this field's name.
            Me.GetDataEDispatch = GetDataEDispatch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataEDispatchResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataEDispatchResponse As GetDataEDispatchResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply created empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataEDispatchResponse As GetDataEDispatchResponse)
            MyBase.New
            ' Stores the reply body for unwrapping.
            Me.GetDataEDispatchResponse = GetDataEDispatchResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataExtendedWarranty
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the extended-warranty call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload as is.
                Return Me.dataRequestField
            End Get
            Set
                ' Shares the caller's object instead of copying it.
                Me.dataRequestField = value
                ' Notifies after the store, by exact property name.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Listeners are told after the credentials change.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event for change tracking.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised inline with fresh args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataExtendedWarrantyResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the extended-warranty call, typed GetDataExtendedWarrantyResponse1.
        ''' </summary>
        Private getDataExtendedWarrantyResultField As GetDataExtendedWarrantyResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataExtendedWarrantyResult() As GetDataExtendedWarrantyResponse1
            Get
                ' Check for Nothing; a missing result element leaves this unset.
                Return Me.getDataExtendedWarrantyResultField
            End Get
            Set
                Me.getDataExtendedWarrantyResultField = value
                ' Event key and element name are both GetDataExtendedWarrantyResult.
                Me.RaisePropertyChanged("GetDataExtendedWarrantyResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataExtendedWarrantyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataExtendedWarranty As GetDataExtendedWarranty
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor with the body Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataExtendedWarranty As GetDataExtendedWarranty)
            MyBase.New
            ' The only body part, with no wrapper element above it.
            Me.GetDataExtendedWarranty = GetDataExtendedWarranty
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataExtendedWarrantyResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataExtendedWarrantyResponse As GetDataExtendedWarrantyResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataExtendedWarrantyResponse As GetDataExtendedWarrantyResponse)
            MyBase.New
            ' Reply body, unwrapped by callers to reach the result.
            Me.GetDataExtendedWarrantyResponse = GetDataExtendedWarrantyResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataJournalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In this operation the request body class itself is named GetDataJournalResponse; this
        ''' field is its payload, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials for the journal-response call, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the payload reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores without any check.
                Me.dataRequestField = value
                ' Raised after the store, under the property's own name.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the stored credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires for each assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise with fresh args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataJournalResponseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply nests one level further in name: GetDataJournalResponseResponse holds the
        ''' result, typed GetDataJournalResponse1, under GetDataJournalResponseResult. Keep the
        ''' similar names apart when you trace a call.
        ''' </summary>
        Private getDataJournalResponseResultField As GetDataJournalResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataJournalResponseResult() As GetDataJournalResponse1
            Get
                ' Nothing when the reply has no result element, or a nil one.
                Return Me.getDataJournalResponseResultField
            End Get
            Set
                Me.getDataJournalResponseResultField = value
                ' The notification name matches the property and the serialized element.
                Me.RaisePropertyChanged("GetDataJournalResponseResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run on the setter's thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataJournalResponseRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataJournalResponse As GetDataJournalResponse
        
        '''<remarks/>
        Public Sub New()
            ' Creates the request message with its body member Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataJournalResponse As GetDataJournalResponse)
            MyBase.New
            ' Sets the body member, the GetDataJournalResponse element that forms the request
            ' body, even though its name says Response.
            Me.GetDataJournalResponse = GetDataJournalResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataJournalResponseResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataJournalResponseResponse As GetDataJournalResponseResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply message here is GetDataJournalResponseResponse1, not a name ending in 2 as
            ' in the other operations; it is created empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataJournalResponseResponse As GetDataJournalResponseResponse)
            MyBase.New
            ' Holds the reply body, from which GetDataJournalResponseResult is read.
            Me.GetDataJournalResponseResponse = GetDataJournalResponseResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataPartPurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the part purchase invoice call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the live payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores Nothing or any object unchanged.
                Me.dataRequestField = value
                ' Notifies with the exact property spelling.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the credential update.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' For INotifyPropertyChanged consumers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds args and raises inline.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataPartPurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the part purchase invoice call, typed GetDataPartPurchaseInvoiceResponse1.
        ''' </summary>
        Private getDataPartPurchaseInvoiceResultField As GetDataPartPurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataPartPurchaseInvoiceResult() As GetDataPartPurchaseInvoiceResponse1
            Get
                ' Check for Nothing before use.
                Return Me.getDataPartPurchaseInvoiceResultField
            End Get
            Set
                Me.getDataPartPurchaseInvoiceResultField = value
                ' The property, the event key and the element name all agree.
                Me.RaisePropertyChanged("GetDataPartPurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataPartPurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataPartPurchaseInvoice As GetDataPartPurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request for the framework.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataPartPurchaseInvoice As GetDataPartPurchaseInvoice)
            MyBase.New
            ' Body element with no surrounding wrapper.
            Me.GetDataPartPurchaseInvoice = GetDataPartPurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataPartPurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataPartPurchaseInvoiceResponse As GetDataPartPurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataPartPurchaseInvoiceResponse As GetDataPartPurchaseInvoiceResponse)
            MyBase.New
            ' Reply body to unwrap.
            Me.GetDataPartPurchaseInvoiceResponse = GetDataPartPurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataPartsSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the parts sales invoice call, the first element. Unlike the cancel variant,
        ''' it is read and sent through the same two-member layout with its own result type.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Assigns the reference directly.
                Me.dataRequestField = value
                ' Listeners are notified after the payload changes.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the stored credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notifies under userCredentialRequest.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs with no effect when nobody is subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataPartsSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the parts sales invoice call, from the GetDataPartsSalesInvoiceResult element.
        ''' </summary>
        Private getDataPartsSalesInvoiceResultField As GetDataPartsSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataPartsSalesInvoiceResult() As GetDataPartsSalesInvoiceResponse1
            Get
                ' Nothing when no result came back.
                Return Me.getDataPartsSalesInvoiceResultField
            End Get
            Set
                Me.getDataPartsSalesInvoiceResultField = value
                ' Fires on every assignment, including deserialization.
                Me.RaisePropertyChanged("GetDataPartsSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataPartsSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataPartsSalesInvoice As GetDataPartsSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Constructs an empty request message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataPartsSalesInvoice As GetDataPartsSalesInvoice)
            MyBase.New
            ' Sole body member, named after this field in the tempuri namespace.
            Me.GetDataPartsSalesInvoice = GetDataPartsSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataPartsSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataPartsSalesInvoiceResponse As GetDataPartsSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply created empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataPartsSalesInvoiceResponse As GetDataPartsSalesInvoiceResponse)
            MyBase.New
            ' Stores the reply body.
            Me.GetDataPartsSalesInvoiceResponse = GetDataPartsSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataServiceInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the service invoice call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the payload reference.
                Return Me.dataRequestField
            End Get
            Set
                ' No copy or validation.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until credentials are set.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised for each assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new args object per notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataServiceInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the service invoice call, typed GetDataServiceInvoiceResponse1.
        ''' </summary>
        Private getDataServiceInvoiceResultField As GetDataServiceInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataServiceInvoiceResult() As GetDataServiceInvoiceResponse1
            Get
                ' Nothing when the element was absent or nil.
                Return Me.getDataServiceInvoiceResultField
            End Get
            Set
                Me.getDataServiceInvoiceResultField = value
                ' Name shared by the event and the serialized element.
                Me.RaisePropertyChanged("GetDataServiceInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataServiceInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataServiceInvoice As GetDataServiceInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor with no body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataServiceInvoice As GetDataServiceInvoice)
            MyBase.New
            ' Body element sent directly as the body's child.
            Me.GetDataServiceInvoice = GetDataServiceInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataServiceInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataServiceInvoiceResponse As GetDataServiceInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Empty reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataServiceInvoiceResponse As GetDataServiceInvoiceResponse)
            MyBase.New
            ' Reply body for unwrapping.
            Me.GetDataServiceInvoiceResponse = GetDataServiceInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehicleCharges
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the used-vehicle charges call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the live payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores the reference as passed.
                Me.dataRequestField = value
                ' Notifies after the payload changes.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The notification follows the store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event for bindings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised inline.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehicleChargesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the used-vehicle charges call, typed GetDataUsedVehicleChargesResponse1.
        ''' </summary>
        Private getDataUsedVehicleChargesResultField As GetDataUsedVehicleChargesResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataUsedVehicleChargesResult() As GetDataUsedVehicleChargesResponse1
            Get
                ' Nothing when the reply lacks a result.
                Return Me.getDataUsedVehicleChargesResultField
            End Get
            Set
                Me.getDataUsedVehicleChargesResultField = value
                ' Raised also while the reply is deserialized.
                Me.RaisePropertyChanged("GetDataUsedVehicleChargesResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehicleChargesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehicleCharges As GetDataUsedVehicleCharges
        
        '''<remarks/>
        Public Sub New()
            ' Empty request message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehicleCharges As GetDataUsedVehicleCharges)
            MyBase.New
            ' The single body member, with no wrapper.
            Me.GetDataUsedVehicleCharges = GetDataUsedVehicleCharges
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehicleChargesResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehicleChargesResponse As GetDataUsedVehicleChargesResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehicleChargesResponse As GetDataUsedVehicleChargesResponse)
            MyBase.New
            ' Reply body holding GetDataUsedVehicleChargesResult.
            Me.GetDataUsedVehicleChargesResponse = GetDataUsedVehicleChargesResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehiclePremiums
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the used-vehicle premiums call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                Return Me.dataRequestField
            End Get
            Set
                ' Stores with no check.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the stored credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires for every credential assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args and an inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehiclePremiumsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the used-vehicle premiums call, typed GetDataUsedVehiclePremiumsResponse1.
        ''' </summary>
        Private getDataUsedVehiclePremiumsResultField As GetDataUsedVehiclePremiumsResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataUsedVehiclePremiumsResult() As GetDataUsedVehiclePremiumsResponse1
            Get
                ' Check for Nothing first.
                Return Me.getDataUsedVehiclePremiumsResultField
            End Get
            Set
                Me.getDataUsedVehiclePremiumsResultField = value
                ' The event key matches the element name.
                Me.RaisePropertyChanged("GetDataUsedVehiclePremiumsResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehiclePremiumsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehiclePremiums As GetDataUsedVehiclePremiums
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehiclePremiums As GetDataUsedVehiclePremiums)
            MyBase.New
            ' Body element sent unwrapped.
            Me.GetDataUsedVehiclePremiums = GetDataUsedVehiclePremiums
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehiclePremiumsResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehiclePremiumsResponse As GetDataUsedVehiclePremiumsResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehiclePremiumsResponse As GetDataUsedVehiclePremiumsResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataUsedVehiclePremiumsResponse = GetDataUsedVehiclePremiumsResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehiclePurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the used-vehicle purchase invoice read call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the shared payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores Nothing or an object unchanged.
                Me.dataRequestField = value
                ' Notifies after the assignment.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until set.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised on the calling thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehiclePurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the used-vehicle purchase invoice call, typed
        ''' GetDataUsedVehiclePurchaseInvoiceResponse1.
        ''' </summary>
        Private getDataUsedVehiclePurchaseInvoiceResultField As GetDataUsedVehiclePurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataUsedVehiclePurchaseInvoiceResult() As GetDataUsedVehiclePurchaseInvoiceResponse1
            Get
                ' Nothing when absent or nil.
                Return Me.getDataUsedVehiclePurchaseInvoiceResultField
            End Get
            Set
                Me.getDataUsedVehiclePurchaseInvoiceResultField = value
                ' Fires on every set, including deserialization.
                Me.RaisePropertyChanged("GetDataUsedVehiclePurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehiclePurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehiclePurchaseInvoice As GetDataUsedVehiclePurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehiclePurchaseInvoice As GetDataUsedVehiclePurchaseInvoice)
            MyBase.New
            ' Body member; its element name comes from this field.
            Me.GetDataUsedVehiclePurchaseInvoice = GetDataUsedVehiclePurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehiclePurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehiclePurchaseInvoiceResponse As GetDataUsedVehiclePurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehiclePurchaseInvoiceResponse As GetDataUsedVehiclePurchaseInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataUsedVehiclePurchaseInvoiceResponse = GetDataUsedVehiclePurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehicleSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the used-vehicle sales invoice read call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the stored payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Direct assignment.
                Me.dataRequestField = value
                ' Listeners are told after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise with fresh args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataUsedVehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the used-vehicle sales invoice call, typed
        ''' GetDataUsedVehicleSalesInvoiceResponse1.
        ''' </summary>
        Private getDataUsedVehicleSalesInvoiceResultField As GetDataUsedVehicleSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataUsedVehicleSalesInvoiceResult() As GetDataUsedVehicleSalesInvoiceResponse1
            Get
                ' Check for Nothing before use.
                Return Me.getDataUsedVehicleSalesInvoiceResultField
            End Get
            Set
                Me.getDataUsedVehicleSalesInvoiceResultField = value
                ' The event name tracks the property name.
                Me.RaisePropertyChanged("GetDataUsedVehicleSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehicleSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehicleSalesInvoice As GetDataUsedVehicleSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehicleSalesInvoice As GetDataUsedVehicleSalesInvoice)
            MyBase.New
            ' Single unwrapped body part.
            Me.GetDataUsedVehicleSalesInvoice = GetDataUsedVehicleSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataUsedVehicleSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataUsedVehicleSalesInvoiceResponse As GetDataUsedVehicleSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataUsedVehicleSalesInvoiceResponse As GetDataUsedVehicleSalesInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataUsedVehicleSalesInvoiceResponse = GetDataUsedVehicleSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleCharges
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the vehicle charges call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the live payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores without copying.
                Me.dataRequestField = value
                ' Notifies after the change.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing for a new instance.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after storing credentials.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised inline.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleChargesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the vehicle charges call, typed GetDataVehicleChargesResponse1.
        ''' </summary>
        Private getDataVehicleChargesResultField As GetDataVehicleChargesResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehicleChargesResult() As GetDataVehicleChargesResponse1
            Get
                ' Nothing if the result element was missing or nil.
                Return Me.getDataVehicleChargesResultField
            End Get
            Set
                Me.getDataVehicleChargesResultField = value
                ' Raised also during deserialization.
                Me.RaisePropertyChanged("GetDataVehicleChargesResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleChargesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleCharges As GetDataVehicleCharges
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleCharges As GetDataVehicleCharges)
            MyBase.New
            ' Body element with no wrapper.
            Me.GetDataVehicleCharges = GetDataVehicleCharges
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleChargesResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleChargesResponse As GetDataVehicleChargesResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleChargesResponse As GetDataVehicleChargesResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehicleChargesResponse = GetDataVehicleChargesResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehiclePremiums
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the vehicle premiums call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Unconditional store.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires each time credentials are assigned.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args, inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehiclePremiumsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the vehicle premiums call, typed GetDataVehiclePremiumsResponse1.
        ''' </summary>
        Private getDataVehiclePremiumsResultField As GetDataVehiclePremiumsResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehiclePremiumsResult() As GetDataVehiclePremiumsResponse1
            Get
                ' Check for Nothing.
                Return Me.getDataVehiclePremiumsResultField
            End Get
            Set
                Me.getDataVehiclePremiumsResultField = value
                ' The event key equals the element name.
                Me.RaisePropertyChanged("GetDataVehiclePremiumsResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehiclePremiumsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehiclePremiums As GetDataVehiclePremiums
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehiclePremiums As GetDataVehiclePremiums)
            MyBase.New
            ' Unwrapped body member.
            Me.GetDataVehiclePremiums = GetDataVehiclePremiums
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehiclePremiumsResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehiclePremiumsResponse As GetDataVehiclePremiumsResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehiclePremiumsResponse As GetDataVehiclePremiumsResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehiclePremiumsResponse = GetDataVehiclePremiumsResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehiclePurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the vehicle purchase invoice read call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the shared payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores the reference.
                Me.dataRequestField = value
                ' Notifies after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until set.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs inline.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehiclePurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the vehicle purchase invoice call, typed
        ''' GetDataVehiclePurchaseInvoiceResponse1.
        ''' </summary>
        Private getDataVehiclePurchaseInvoiceResultField As GetDataVehiclePurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehiclePurchaseInvoiceResult() As GetDataVehiclePurchaseInvoiceResponse1
            Get
                ' Nothing when absent or nil.
                Return Me.getDataVehiclePurchaseInvoiceResultField
            End Get
            Set
                Me.getDataVehiclePurchaseInvoiceResultField = value
                ' Fires on every set.
                Me.RaisePropertyChanged("GetDataVehiclePurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehiclePurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehiclePurchaseInvoice As GetDataVehiclePurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehiclePurchaseInvoice As GetDataVehiclePurchaseInvoice)
            MyBase.New
            ' Body element named after this field.
            Me.GetDataVehiclePurchaseInvoice = GetDataVehiclePurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehiclePurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehiclePurchaseInvoiceResponse As GetDataVehiclePurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehiclePurchaseInvoiceResponse As GetDataVehiclePurchaseInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehiclePurchaseInvoiceResponse = GetDataVehiclePurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the vehicle sales invoice read call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the live payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Direct store.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Notifies after the credentials change.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the vehicle sales invoice call, typed GetDataVehicleSalesInvoiceResponse1.
        ''' </summary>
        Private getDataVehicleSalesInvoiceResultField As GetDataVehicleSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehicleSalesInvoiceResult() As GetDataVehicleSalesInvoiceResponse1
            Get
                ' Check for Nothing.
                Return Me.getDataVehicleSalesInvoiceResultField
            End Get
            Set
                Me.getDataVehicleSalesInvoiceResultField = value
                ' The name is shared by the event and the element.
                Me.RaisePropertyChanged("GetDataVehicleSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleSalesInvoice As GetDataVehicleSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleSalesInvoice As GetDataVehicleSalesInvoice)
            MyBase.New
            ' Unwrapped body member.
            Me.GetDataVehicleSalesInvoice = GetDataVehicleSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleSalesInvoiceResponse As GetDataVehicleSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleSalesInvoiceResponse As GetDataVehicleSalesInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehicleSalesInvoiceResponse = GetDataVehicleSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleTransferBranch
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the branch-transfer read call, the first element.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the payload reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores as given.
                Me.dataRequestField = value
                ' Notifies after the change.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args, inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleTransferBranchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the branch-transfer call, typed GetDataVehicleTransferBranchResponse1.
        ''' </summary>
        Private getDataVehicleTransferBranchResultField As GetDataVehicleTransferBranchResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehicleTransferBranchResult() As GetDataVehicleTransferBranchResponse1
            Get
                ' Nothing when missing or nil.
                Return Me.getDataVehicleTransferBranchResultField
            End Get
            Set
                Me.getDataVehicleTransferBranchResultField = value
                ' Raised also during deserialization.
                Me.RaisePropertyChanged("GetDataVehicleTransferBranchResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleTransferBranchRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleTransferBranch As GetDataVehicleTransferBranch
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleTransferBranch As GetDataVehicleTransferBranch)
            MyBase.New
            ' Body element with no wrapper.
            Me.GetDataVehicleTransferBranch = GetDataVehicleTransferBranch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleTransferBranchResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleTransferBranchResponse As GetDataVehicleTransferBranchResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleTransferBranchResponse As GetDataVehicleTransferBranchResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehicleTransferBranchResponse = GetDataVehicleTransferBranchResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleTransferLocation
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the location-transfer read call, written first.
        ''' </summary>
        Private dataRequestField As DataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As DataRequest
            Get
                ' Returns the shared payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Unconditional store.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDataVehicleTransferLocationResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the location-transfer call, typed GetDataVehicleTransferLocationResponse1.
        ''' </summary>
        Private getDataVehicleTransferLocationResultField As GetDataVehicleTransferLocationResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetDataVehicleTransferLocationResult() As GetDataVehicleTransferLocationResponse1
            Get
                ' Check for Nothing.
                Return Me.getDataVehicleTransferLocationResultField
            End Get
            Set
                Me.getDataVehicleTransferLocationResultField = value
                ' The event key equals the element name.
                Me.RaisePropertyChanged("GetDataVehicleTransferLocationResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleTransferLocationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleTransferLocation As GetDataVehicleTransferLocation
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleTransferLocation As GetDataVehicleTransferLocation)
            MyBase.New
            ' Unwrapped body part.
            Me.GetDataVehicleTransferLocation = GetDataVehicleTransferLocation
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetDataVehicleTransferLocationResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataVehicleTransferLocationResponse As GetDataVehicleTransferLocationResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetDataVehicleTransferLocationResponse As GetDataVehicleTransferLocationResponse)
            MyBase.New
            ' Reply body.
            Me.GetDataVehicleTransferLocationResponse = GetDataVehicleTransferLocationResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiAreaItemList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of this body, so it takes Order 0: this call sends credentials and no
        ''' data request at all.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until credentials are assigned; with Nothing the element goes
                ' out as nil.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The single notification this class ever raises.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise with fresh args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiAreaItemListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the item-list call, typed GetFiAreaItemListResponse1.
        ''' </summary>
        Private getFiAreaItemListResultField As GetFiAreaItemListResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetFiAreaItemListResult() As GetFiAreaItemListResponse1
            Get
                ' Nothing when no result came back.
                Return Me.getFiAreaItemListResultField
            End Get
            Set
                Me.getFiAreaItemListResultField = value
                ' Fires on every set, including deserialization.
                Me.RaisePropertyChanged("GetFiAreaItemListResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiAreaItemListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiAreaItemList As GetFiAreaItemList
        
        '''<remarks/>
        Public Sub New()
            ' Empty request message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiAreaItemList As GetFiAreaItemList)
            MyBase.New
            ' Body element holding only credentials, with no wrapper.
            Me.GetFiAreaItemList = GetFiAreaItemList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiAreaItemListResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiAreaItemListResponse As GetFiAreaItemListResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiAreaItemListResponse As GetFiAreaItemListResponse)
            MyBase.New
            ' Reply body.
            Me.GetFiAreaItemListResponse = GetFiAreaItemListResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike most operations here, the payload is a FiDataRequest rather than a DataRequest,
        ''' so a DataRequest object cannot be assigned to it. It is still the first element.
        ''' </summary>
        Private dataRequestField As FiDataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As FiDataRequest
            Get
                ' Returns the FiDataRequest as stored.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores the reference without a copy.
                Me.dataRequestField = value
                ' Notifies under dataRequest, the same key the DataRequest-based classes use, even
                ' though the type differs.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiDataResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of GetFiData, typed GetFiDataResponse1.
        ''' </summary>
        Private getFiDataResultField As GetFiDataResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetFiDataResult() As GetFiDataResponse1
            Get
                ' Check for Nothing.
                Return Me.getFiDataResultField
            End Get
            Set
                Me.getFiDataResultField = value
                ' The event key matches the element name.
                Me.RaisePropertyChanged("GetFiDataResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiData As GetFiData
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiData As GetFiData)
            MyBase.New
            ' Unwrapped body member.
            Me.GetFiData = GetFiData
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiDataResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiDataResponse As GetFiDataResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiDataResponse As GetFiDataResponse)
            MyBase.New
            ' Reply body.
            Me.GetFiDataResponse = GetFiDataResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiDataHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload type here is FiDataHeaderRequest, which differs from the GetFiData body even
        ''' though the member name dataRequest is the same.
        ''' </summary>
        Private dataRequestField As FiDataHeaderRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As FiDataHeaderRequest
            Get
                ' Returns the header request reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Direct store.
                Me.dataRequestField = value
                ' Notifies with the shared name dataRequest.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Returns Nothing until set.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args, inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiDataHeaderResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the header call, typed GetFiDataHeaderResponse1.
        ''' </summary>
        Private getFiDataHeaderResultField As GetFiDataHeaderResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetFiDataHeaderResult() As GetFiDataHeaderResponse1
            Get
                ' Nothing when missing or nil.
                Return Me.getFiDataHeaderResultField
            End Get
            Set
                Me.getFiDataHeaderResultField = value
                ' Raised also during deserialization.
                Me.RaisePropertyChanged("GetFiDataHeaderResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiDataHeaderRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiDataHeader As GetFiDataHeader
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiDataHeader As GetFiDataHeader)
            MyBase.New
            ' Body element with no wrapper.
            Me.GetFiDataHeader = GetFiDataHeader
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiDataHeaderResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiDataHeaderResponse As GetFiDataHeaderResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiDataHeaderResponse As GetFiDataHeaderResponse)
            MyBase.New
            ' Reply body.
            Me.GetFiDataHeaderResponse = GetFiDataHeaderResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiStatusItemList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only element of this body (Order 0): like GetFiAreaItemList, the call carries
        ''' credentials alone.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' The only property notification in this class.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetFiStatusItemListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private getFiStatusItemListResultField As GetFiStatusItemListResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetFiStatusItemListResult() As GetFiStatusItemListResponse1
            Get
                ' Check for Nothing.
                Return Me.getFiStatusItemListResultField
            End Get
            Set
                Me.getFiStatusItemListResultField = value
                ' The event name equals the element name.
                Me.RaisePropertyChanged("GetFiStatusItemListResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiStatusItemListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiStatusItemList As GetFiStatusItemList
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiStatusItemList As GetFiStatusItemList)
            MyBase.New
            ' Credential-only body, sent unwrapped.
            Me.GetFiStatusItemList = GetFiStatusItemList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFiStatusItemListResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFiStatusItemListResponse As GetFiStatusItemListResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFiStatusItemListResponse As GetFiStatusItemListResponse)
            MyBase.New
            ' Reply body.
            Me.GetFiStatusItemListResponse = GetFiStatusItemListResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataPartsPurchaseInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload here is a ReverseDataRequest, a type distinct from DataRequest; it is
        ''' written first and as nil when Nothing.
        ''' </summary>
        Private dataRequestField As ReverseDataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As ReverseDataRequest
            Get
                ' Returns the reverse request reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores without a check.
                Me.dataRequestField = value
                ' Notifies under dataRequest, the same name used by the other payload types.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until set.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataPartsPurchaseInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the parts purchase reverse call, typed
        ''' GetReverseDataPartsPurchaseInvoiceResponse1.
        ''' </summary>
        Private getReverseDataPartsPurchaseInvoiceResultField As GetReverseDataPartsPurchaseInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetReverseDataPartsPurchaseInvoiceResult() As GetReverseDataPartsPurchaseInvoiceResponse1
            Get
                ' Nothing when absent or nil.
                Return Me.getReverseDataPartsPurchaseInvoiceResultField
            End Get
            Set
                Me.getReverseDataPartsPurchaseInvoiceResultField = value
                ' Fires on every set.
                Me.RaisePropertyChanged("GetReverseDataPartsPurchaseInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataPartsPurchaseInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataPartsPurchaseInvoice As GetReverseDataPartsPurchaseInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataPartsPurchaseInvoice As GetReverseDataPartsPurchaseInvoice)
            MyBase.New
            ' Unwrapped body element.
            Me.GetReverseDataPartsPurchaseInvoice = GetReverseDataPartsPurchaseInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataPartsPurchaseInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataPartsPurchaseInvoiceResponse As GetReverseDataPartsPurchaseInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataPartsPurchaseInvoiceResponse As GetReverseDataPartsPurchaseInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetReverseDataPartsPurchaseInvoiceResponse = GetReverseDataPartsPurchaseInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataPartsSalesInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ReverseDataRequest payload for the parts sales reverse call, the first element.
        ''' </summary>
        Private dataRequestField As ReverseDataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As ReverseDataRequest
            Get
                ' Returns the shared payload.
                Return Me.dataRequestField
            End Get
            Set
                ' Direct store.
                Me.dataRequestField = value
                ' Raised after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Reads the credentials.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Fires per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args, inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataPartsSalesInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the parts sales reverse call, typed GetReverseDataPartsSalesInvoiceResponse1.
        ''' </summary>
        Private getReverseDataPartsSalesInvoiceResultField As GetReverseDataPartsSalesInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetReverseDataPartsSalesInvoiceResult() As GetReverseDataPartsSalesInvoiceResponse1
            Get
                ' Check for Nothing.
                Return Me.getReverseDataPartsSalesInvoiceResultField
            End Get
            Set
                Me.getReverseDataPartsSalesInvoiceResultField = value
                ' The event key equals the element name.
                Me.RaisePropertyChanged("GetReverseDataPartsSalesInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataPartsSalesInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataPartsSalesInvoice As GetReverseDataPartsSalesInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Framework constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataPartsSalesInvoice As GetReverseDataPartsSalesInvoice)
            MyBase.New
            ' Body element with no wrapper.
            Me.GetReverseDataPartsSalesInvoice = GetReverseDataPartsSalesInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataPartsSalesInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataPartsSalesInvoiceResponse As GetReverseDataPartsSalesInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataPartsSalesInvoiceResponse As GetReverseDataPartsSalesInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetReverseDataPartsSalesInvoiceResponse = GetReverseDataPartsSalesInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataServiceInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ReverseDataRequest payload for the service invoice reverse call, written first.
        ''' </summary>
        Private dataRequestField As ReverseDataRequest
        
        ''' <summary>
        ''' Credentials, written second.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As ReverseDataRequest
            Get
                ' Returns the payload reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores as given.
                Me.dataRequestField = value
                ' Notifies after the change.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised per assignment.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetReverseDataServiceInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of the service invoice reverse call, typed GetReverseDataServiceInvoiceResponse1.
        ''' </summary>
        Private getReverseDataServiceInvoiceResultField As GetReverseDataServiceInvoiceResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property GetReverseDataServiceInvoiceResult() As GetReverseDataServiceInvoiceResponse1
            Get
                ' Nothing when missing or nil.
                Return Me.getReverseDataServiceInvoiceResultField
            End Get
            Set
                Me.getReverseDataServiceInvoiceResultField = value
                ' Raised also during deserialization.
                Me.RaisePropertyChanged("GetReverseDataServiceInvoiceResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataServiceInvoiceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataServiceInvoice As GetReverseDataServiceInvoice
        
        '''<remarks/>
        Public Sub New()
            ' Empty request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataServiceInvoice As GetReverseDataServiceInvoice)
            MyBase.New
            ' Unwrapped body member.
            Me.GetReverseDataServiceInvoice = GetReverseDataServiceInvoice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReverseDataServiceInvoiceResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReverseDataServiceInvoiceResponse As GetReverseDataServiceInvoiceResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReverseDataServiceInvoiceResponse As GetReverseDataServiceInvoiceResponse)
            MyBase.New
            ' Reply body.
            Me.GetReverseDataServiceInvoiceResponse = GetReverseDataServiceInvoiceResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class UpdateStatus
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload is an UpdateDataRequest, the only member type of its kind in this file; it
        ''' is the first element of the UpdateStatus body.
        ''' </summary>
        Private dataRequestField As UpdateDataRequest
        
        ''' <summary>
        ''' Credentials, the second element.
        ''' </summary>
        Private userCredentialRequestField As UserCredentialRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property dataRequest() As UpdateDataRequest
            Get
                ' Returns the update request reference.
                Return Me.dataRequestField
            End Get
            Set
                ' Stores without any copy or check.
                Me.dataRequestField = value
                ' Notifies under dataRequest after the store.
                Me.RaisePropertyChanged("dataRequest")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property userCredentialRequest() As UserCredentialRequest
            Get
                ' Nothing until assigned.
                Return Me.userCredentialRequestField
            End Get
            Set
                Me.userCredentialRequestField = value
                ' Raised after the credentials change.
                Me.RaisePropertyChanged("userCredentialRequest")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fresh args, inline raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class UpdateStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of UpdateStatus, typed UpdateStatusResponse1 and read from the UpdateStatusResult
        ''' element.
        ''' </summary>
        Private updateStatusResultField As UpdateStatusResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property UpdateStatusResult() As UpdateStatusResponse1
            Get
                ' Check for Nothing before reading the outcome.
                Return Me.updateStatusResultField
            End Get
            Set
                Me.updateStatusResultField = value
                ' The event key equals the element name.
                Me.RaisePropertyChanged("UpdateStatusResult")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Synchronous.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateStatus As UpdateStatus
        
        '''<remarks/>
        Public Sub New()
            ' Empty request message for the framework.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal UpdateStatus As UpdateStatus)
            MyBase.New
            ' The body member: the UpdateStatus element sent directly as the body's child.
            Me.UpdateStatus = UpdateStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateStatusResponse2
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateStatusResponse As UpdateStatusResponse
        
        '''<remarks/>
        Public Sub New()
            ' Reply shell, created before the body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal UpdateStatusResponse As UpdateStatusResponse)
            MyBase.New
            ' Holds the reply body, from which UpdateStatusResult is read.
            Me.UpdateStatusResponse = UpdateStatusResponse
        End Sub
    End Class
    
End Namespace
