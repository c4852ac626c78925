Namespace SNorsano
    
    ''' <summary>
    ''' Client proxy for the IVirtualInterface contract. Each operation appears four times: an
    ''' explicit interface member taking the wrapped request message, its task-based twin, and two
    ''' public conveniences that build the wrapper from a bare body. The blocking convenience
    ''' unwraps the reply body. The async convenience returns the task of the whole wrapper, so
    ''' callers unwrap after awaiting. DebuggerStepThrough makes the debugger step over every member
    ''' of this class. After a communication error the instance is Faulted and can only be aborted,
    ''' so follow a failed call with Abort and a new client. A Using block around a faulted client
    ''' raises a second error from Dispose, which hides the first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VirtualInterfaceClient
        Inherits System.ServiceModel.ClientBase(Of TelreDor.SNorsano.IVirtualInterface)
        Implements TelreDor.SNorsano.IVirtualInterface
        
        ''' <summary>
        ''' Reads the single client endpoint for IVirtualInterface from application configuration.
        ''' It throws when configuration has no such endpoint or more than one, in which case use
        ''' the named overload.
        ''' </summary>
        Public Sub New()
            ' The client starts in the Created state. The base constructor builds its channel
            ' factory from configuration, but nothing is sent and no connection is opened until
            ' Open or the first operation call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured client endpoint by its name. Binding, behaviors and address all
        ''' come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against client endpoints for this contract while the object is
            ' built, so a misspelt configuration name throws here rather than at the first
            ' operation call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named entry's binding and behaviors but replaces its address with this string.
        ''' The string must parse as an absolute URI, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base class turns the string into an EndpointAddress, and Nothing for either
            ' argument raises ArgumentNullException. Only the address is replaced, so timeouts and
            ' quotas still come from the named entry's binding.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' that a bare URI cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Headers carried by the EndpointAddress are added to every outgoing message of every
            ' operation this client calls. Put per-client headers here rather than on individual
            ' requests.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration. Every binding setting, including timeouts and message size
        ''' quotas, is the caller's to set before the first call.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing for either argument raises ArgumentNullException. Set credentials on
            ' ClientCredentials and behaviors on Endpoint before the first call, because once the
            ' factory has opened, later changes there no longer reach this client.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsableState.Advanced only hides this member from completion lists that filter
        ''' advanced members. It stays Public, callable by this name, and behaves the same at run
        ''' time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataPartsSalesInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest) As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataPartsSalesInvoice
            ' MyBase.Channel opens the client on first use if it has not been opened. SOAP faults,
            ' transport errors and timeouts surface as exceptions from this call.
            Return MyBase.Channel.GetCancelDataPartsSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' The 1 suffix keeps the parameter name distinct from the function name. The async form,
        ''' whose name ends in Async, uses the bare type name.
        ''' </summary>
        Public Function GetCancelDataPartsSalesInvoice(ByVal GetCancelDataPartsSalesInvoice1 As TelreDor.SNorsano.GetCancelDataPartsSalesInvoice) As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceResponse
            ' Each call gets a fresh request wrapper, so no message object is shared between calls
            ' or threads.
            Dim inValue As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest()
            ' No Nothing check guards the argument. A Nothing body is stored as is and still sent,
            ' and serialization and the service decide what it produces.
            inValue.GetCancelDataPartsSalesInvoice = GetCancelDataPartsSalesInvoice1
            ' The cast sends the call through the Implements mapping into the explicit member
            ' above. Interface callers and public callers then share one path to the channel.
            Dim retVal As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataPartsSalesInvoice(inValue)
            ' Only the body property is returned. Any other content of
            ' GetCancelDataPartsSalesInvoiceResponse2 is discarded here.
            Return retVal.GetCancelDataPartsSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' The Implements clause, not the method name, ties this member to the contract's
        ''' task-based operation. That is why the public convenience method reaches it through an
        ''' interface cast rather than by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataPartsSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataPartsSalesInvoiceAsync
            ' The returned task takes no cancellation token, so only the binding's send timeout
            ' bounds how long it can stay pending.
            Return MyBase.Channel.GetCancelDataPartsSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking wrapper, this returns the task of the whole
        ''' GetCancelDataPartsSalesInvoiceResponse2. After awaiting, read
        ''' GetCancelDataPartsSalesInvoiceResponse to get the body the blocking call returns.
        ''' </summary>
        Public Function GetCancelDataPartsSalesInvoiceAsync(ByVal GetCancelDataPartsSalesInvoice As TelreDor.SNorsano.GetCancelDataPartsSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceResponse2)
            ' The wrapper is built synchronously on the calling thread before any task exists, so
            ' this step runs even if the caller never awaits what is returned.
            Dim inValue As TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataPartsSalesInvoiceRequest()
            ' Here the parameter carries the bare type name. The left side resolves as a property
            ' of inValue, while the right side means the argument.
            inValue.GetCancelDataPartsSalesInvoice = GetCancelDataPartsSalesInvoice
            ' No Await is used, so this method adds no continuation of its own. The caller's await
            ' decides which context its remaining code resumes on.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataPartsSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Calling this public name directly bypasses the convenience overload. The caller must
        ''' supply a fully built GetCancelDataServiceInvoiceRequest and receives the
        ''' GetCancelDataServiceInvoiceResponse2 wrapper back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataServiceInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest) As TelreDor.SNorsano.GetCancelDataServiceInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataServiceInvoice
            ' MyBase.Channel is the one channel the base class holds for this instance, so this
            ' call shares it with every other operation made through the same client object.
            Return MyBase.Channel.GetCancelDataServiceInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetCancelDataServiceInvoice. It wraps the body, waits for the reply
        ''' and returns the GetCancelDataServiceInvoiceResponse body. Failures arrive as exceptions,
        ''' never as a Nothing result from this method.
        ''' </summary>
        Public Function GetCancelDataServiceInvoice(ByVal GetCancelDataServiceInvoice1 As TelreDor.SNorsano.GetCancelDataServiceInvoice) As TelreDor.SNorsano.GetCancelDataServiceInvoiceResponse
            ' The Request suffix keeps the wrapper type apart from the body type
            ' GetCancelDataServiceInvoice that the caller passes in.
            Dim inValue As TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest = New TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest()
            ' Inside a VB Function, the function's own name acts as the implicit return variable.
            ' That is what a parameter with exactly that name would collide with.
            inValue.GetCancelDataServiceInvoice = GetCancelDataServiceInvoice1
            ' The thread stays here for the whole round trip. The wait is bounded by
            ' InnerChannel.OperationTimeout, which takes its default from the binding's send
            ' timeout.
            Dim retVal As TelreDor.SNorsano.GetCancelDataServiceInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataServiceInvoice(inValue)
            ' The property read is the last step, so a reply that arrived is returned with no
            ' further checks or processing.
            Return retVal.GetCancelDataServiceInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Callers holding an IVirtualInterface reference reach this member for the task-based
        ''' operation, and so does the public GetCancelDataServiceInvoiceAsync through its cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataServiceInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataServiceInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataServiceInvoiceAsync
            ' The channel's task is returned untouched, so its result, fault or cancellation is
            ' exactly what the channel produces.
            Return MyBase.Channel.GetCancelDataServiceInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetCancelDataServiceInvoiceResponse2. The awaited value still needs
        ''' .GetCancelDataServiceInvoiceResponse to reach the body.
        ''' </summary>
        Public Function GetCancelDataServiceInvoiceAsync(ByVal GetCancelDataServiceInvoice As TelreDor.SNorsano.GetCancelDataServiceInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataServiceInvoiceResponse2)
            ' This is the same GetCancelDataServiceInvoiceRequest wrapper type the blocking form
            ' builds. The two forms differ only in which interface member they call.
            Dim inValue As TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest = New TelreDor.SNorsano.GetCancelDataServiceInvoiceRequest()
            ' Plain assignment. Nothing here validates the body, so empty or missing fields reach
            ' the service as the caller set them.
            inValue.GetCancelDataServiceInvoice = GetCancelDataServiceInvoice
            ' Await the returned task before reading its body. Reading Result instead blocks the
            ' calling thread just as the blocking form does.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataServiceInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The prefixed name leaves GetCancelDataUsedVehiclePurchaseInvoice free for the public
        ''' convenience method. The contract binding comes from Implements, so renaming this member
        ''' would not affect callers that use the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataUsedVehiclePurchaseInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest) As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataUsedVehiclePurchaseInvoice
            ' No wrapping or unwrapping happens here. The request wrapper passes to the channel
            ' unchanged, and its reply wrapper comes back as is.
            Return MyBase.Channel.GetCancelDataUsedVehiclePurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. The argument becomes
        ''' GetCancelDataUsedVehiclePurchaseInvoiceRequest.GetCancelDataUsedVehiclePurchaseInvoice,
        ''' and the reply body is returned without its wrapper.
        ''' </summary>
        Public Function GetCancelDataUsedVehiclePurchaseInvoice(ByVal GetCancelDataUsedVehiclePurchaseInvoice1 As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoice) As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceResponse
            ' One naming scheme holds for each operation. For GetFiData, for example, the request
            ' wrapper is GetFiDataRequest, the reply wrapper GetFiDataResponse2, and the body
            ' returned to the caller GetFiDataResponse.
            Dim inValue As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest()
            ' Only the body property is set, so this method gives callers no way to fill anything
            ' else on the wrapper.
            inValue.GetCancelDataUsedVehiclePurchaseInvoice = GetCancelDataUsedVehiclePurchaseInvoice1
            ' If the call throws, retVal is never assigned and the return is skipped, so the
            ' caller gets the exception and no partial body.
            Dim retVal As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataUsedVehiclePurchaseInvoice(inValue)
            ' Returns the GetCancelDataUsedVehiclePurchaseInvoiceResponse body. Nothing refers to
            ' the wrapper once this method ends.
            Return retVal.GetCancelDataUsedVehiclePurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based twin of the member above, bound to the contract by Implements. Its task
        ''' yields the same Response2 wrapper that the blocking member returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataUsedVehiclePurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataUsedVehiclePurchaseInvoiceAsync
            ' This member neither awaits the channel's task nor attaches a continuation. It
            ' returns as soon as the channel hands back the task.
            Return MyBase.Channel.GetCancelDataUsedVehiclePurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of the GetCancelDataUsedVehiclePurchaseInvoiceResponse2 wrapper. Unwrap
        ''' GetCancelDataUsedVehiclePurchaseInvoiceResponse after awaiting.
        ''' </summary>
        Public Function GetCancelDataUsedVehiclePurchaseInvoiceAsync(ByVal GetCancelDataUsedVehiclePurchaseInvoice As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceResponse2)
            ' The wrapper is built on the calling thread before the channel is reached.
            Dim inValue As TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetCancelDataUsedVehiclePurchaseInvoiceRequest()
            ' Inside this method the parameter shadows the simple name of its own type. The fully
            ' qualified type names used throughout keep the type reachable.
            inValue.GetCancelDataUsedVehiclePurchaseInvoice = GetCancelDataUsedVehiclePurchaseInvoice
            ' Starting this and the blocking form at the same time on one client issues two
            ' separate requests over the same channel. Nothing here links or orders them.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataUsedVehiclePurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The prefixed name leaves GetCancelDataUsedVehicleSalesInvoice free for the public method
        ''' below. The mapping to the contract comes entirely from the Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataUsedVehicleSalesInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest) As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataUsedVehicleSalesInvoice
            ' There is no Try block and no translation, so any exception from the channel reaches
            ' the caller unchanged.
            Return MyBase.Channel.GetCancelDataUsedVehicleSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for the used-vehicle sales cancellation data. It blocks the calling thread
        ''' for the whole round trip, so avoid it on a UI thread.
        ''' </summary>
        Public Function GetCancelDataUsedVehicleSalesInvoice(ByVal GetCancelDataUsedVehicleSalesInvoice1 As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoice) As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceResponse
            ' Creating the wrapper never touches the network. Only the interface call does.
            Dim inValue As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest()
            ' The argument is assigned as passed, and a Nothing body is not stopped here.
            inValue.GetCancelDataUsedVehicleSalesInvoice = GetCancelDataUsedVehicleSalesInvoice1
            ' The cast converts the Me reference to the interface. It cannot fail, because the
            ' class declares Implements IVirtualInterface.
            Dim retVal As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataUsedVehicleSalesInvoice(inValue)
            ' If the reply carries no body, this property is Nothing and Nothing is returned
            ' without an exception.
            Return retVal.GetCancelDataUsedVehicleSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' The prefix and the Advanced state keep this wrapper-based overload out of the way of the
        ''' body-based GetCancelDataUsedVehicleSalesInvoiceAsync in completion lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataUsedVehicleSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataUsedVehicleSalesInvoiceAsync
            ' Whatever task the channel returns is passed on, including one that has already
            ' completed or faulted.
            Return MyBase.Channel.GetCancelDataUsedVehicleSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Read GetCancelDataUsedVehicleSalesInvoiceResponse from the awaited
        ''' GetCancelDataUsedVehicleSalesInvoiceResponse2.
        ''' </summary>
        Public Function GetCancelDataUsedVehicleSalesInvoiceAsync(ByVal GetCancelDataUsedVehicleSalesInvoice As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceResponse2)
            ' Wrap step on the calling thread, done before the task exists.
            Dim inValue As TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataUsedVehicleSalesInvoiceRequest()
            ' A Nothing body is stored as passed, and the request is still issued.
            inValue.GetCancelDataUsedVehicleSalesInvoice = GetCancelDataUsedVehicleSalesInvoice
            ' Awaiting this task on a UI thread resumes there afterwards unless the caller applies
            ' ConfigureAwait(False).
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataUsedVehicleSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Direct callers build GetCancelDataVehiclePurchaseInvoiceRequest themselves. In return
        ''' they receive the whole GetCancelDataVehiclePurchaseInvoiceResponse2, not only its body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataVehiclePurchaseInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest) As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataVehiclePurchaseInvoice
            ' The public convenience method funnels into this member through the interface. Every
            ' blocking call of this operation made through this client therefore reaches the
            ' channel here.
            Return MyBase.Channel.GetCancelDataVehiclePurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. Its wrap, call through the interface and unwrap steps match every other
        ''' convenience method. Keep them in that order, because the interface member only accepts
        ''' the wrapper.
        ''' </summary>
        Public Function GetCancelDataVehiclePurchaseInvoice(ByVal GetCancelDataVehiclePurchaseInvoice1 As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoice) As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceResponse
            ' inValue is local to this call and is dropped once the method returns.
            Dim inValue As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest()
            ' The caller's body object goes into the wrapper carrying whatever properties the
            ' caller set on it.
            inValue.GetCancelDataVehiclePurchaseInvoice = GetCancelDataVehiclePurchaseInvoice1
            ' retVal is typed as the Response2 wrapper because the interface member returns the
            ' wrapper, not the body.
            Dim retVal As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataVehiclePurchaseInvoice(inValue)
            ' Unwrap step: only GetCancelDataVehiclePurchaseInvoiceResponse is handed back to the
            ' caller.
            Return retVal.GetCancelDataVehiclePurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the member above. Both send through MyBase.Channel for the
        ''' same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataVehiclePurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataVehiclePurchaseInvoiceAsync
            ' This member takes and returns wrapper types, so code written only against
            ' IVirtualInterface can drive this client without the convenience overloads.
            Return MyBase.Channel.GetCancelDataVehiclePurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetCancelDataVehiclePurchaseInvoiceResponse2, not of the body. This is the
        ''' asymmetry with the blocking form.
        ''' </summary>
        Public Function GetCancelDataVehiclePurchaseInvoiceAsync(ByVal GetCancelDataVehiclePurchaseInvoice As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceResponse2)
            ' Same wrap step as the blocking form.
            Dim inValue As TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetCancelDataVehiclePurchaseInvoiceRequest()
            ' The argument is stored unchecked, and no other wrapper member is set.
            inValue.GetCancelDataVehiclePurchaseInvoice = GetCancelDataVehiclePurchaseInvoice
            ' If the returned task is never awaited, its exception goes unobserved, but the call
            ' to the channel has already been made.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataVehiclePurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Receives both calls made through IVirtualInterface and the cast in
        ''' GetCancelDataVehicleSalesInvoice. Both paths end at the channel call below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataVehicleSalesInvoice(ByVal request As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest) As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataVehicleSalesInvoice
            ' Sends GetCancelDataVehicleSalesInvoiceRequest over this instance's channel and waits
            ' for GetCancelDataVehicleSalesInvoiceResponse2.
            Return MyBase.Channel.GetCancelDataVehicleSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call returning the GetCancelDataVehicleSalesInvoiceResponse body taken from the
        ''' Response2 wrapper.
        ''' </summary>
        Public Function GetCancelDataVehicleSalesInvoice(ByVal GetCancelDataVehicleSalesInvoice1 As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoice) As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceResponse
            ' Wrap step: a new GetCancelDataVehicleSalesInvoiceRequest for this call only.
            Dim inValue As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest()
            ' The body is set without inspection.
            inValue.GetCancelDataVehicleSalesInvoice = GetCancelDataVehicleSalesInvoice1
            ' Control stays here until the reply arrives, the operation timeout expires or the
            ' channel fails.
            Dim retVal As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataVehicleSalesInvoice(inValue)
            ' The GetCancelDataVehicleSalesInvoiceResponse body is read from the wrapper and
            ' returned.
            Return retVal.GetCancelDataVehicleSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Still Public despite the Advanced state. It matches the contract's
        ''' GetCancelDataVehicleSalesInvoiceAsync through Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetCancelDataVehicleSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetCancelDataVehicleSalesInvoiceAsync
            ' Returns the channel's task directly. Errors come from the channel, not from this
            ' member.
            Return MyBase.Channel.GetCancelDataVehicleSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. After awaiting, read GetCancelDataVehicleSalesInvoiceResponse.
        ''' </summary>
        Public Function GetCancelDataVehicleSalesInvoiceAsync(ByVal GetCancelDataVehicleSalesInvoice As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceResponse2)
            ' Built synchronously before the task starts.
            Dim inValue As TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetCancelDataVehicleSalesInvoiceRequest()
            ' Any argument, including Nothing, is stored as passed.
            inValue.GetCancelDataVehicleSalesInvoice = GetCancelDataVehicleSalesInvoice
            ' Returns the task without awaiting it, and the property read that the blocking form
            ' does is left to the caller.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCancelDataVehicleSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Accepts a ready GetDataBOSPRequest, which suits a caller that already holds the wrapper
        ''' and wants the full GetDataBOSPResponse2 back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataBOSP(ByVal request As TelreDor.SNorsano.GetDataBOSPRequest) As TelreDor.SNorsano.GetDataBOSPResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataBOSP
            ' Direct channel call with no wrapping, unwrapping or error handling of its own.
            Return MyBase.Channel.GetDataBOSP(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataBOSP. It returns the GetDataBOSPResponse body taken from
        ''' GetDataBOSPResponse2.
        ''' </summary>
        Public Function GetDataBOSP(ByVal GetDataBOSP1 As TelreDor.SNorsano.GetDataBOSP) As TelreDor.SNorsano.GetDataBOSPResponse
            ' Fresh GetDataBOSPRequest for this call only.
            Dim inValue As TelreDor.SNorsano.GetDataBOSPRequest = New TelreDor.SNorsano.GetDataBOSPRequest()
            ' Sets the only member this method fills on the wrapper.
            inValue.GetDataBOSP = GetDataBOSP1
            ' Dispatch through the interface lands in SNorsano_IVirtualInterface_GetDataBOSP, the
            ' same member that interface callers reach.
            Dim retVal As TelreDor.SNorsano.GetDataBOSPResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataBOSP(inValue)
            ' Returns the GetDataBOSPResponse property. Nothing else from the reply wrapper
            ' survives this method.
            Return retVal.GetDataBOSPResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for GetDataBOSP, hidden from filtered completion lists by the Advanced
        ''' state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataBOSPAsync(ByVal request As TelreDor.SNorsano.GetDataBOSPRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataBOSPResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataBOSPAsync
            ' The task is returned exactly as the channel produced it.
            Return MyBase.Channel.GetDataBOSPAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the GetDataBOSPResponse2 task. The body is its GetDataBOSPResponse property.
        ''' </summary>
        Public Function GetDataBOSPAsync(ByVal GetDataBOSP As TelreDor.SNorsano.GetDataBOSP) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataBOSPResponse2)
            ' Wrap step, using the same wrapper type as the blocking call.
            Dim inValue As TelreDor.SNorsano.GetDataBOSPRequest = New TelreDor.SNorsano.GetDataBOSPRequest()
            ' GetDataBOSP here names three things: the type, the property on inValue and the
            ' parameter. The left side resolves on inValue and the right side to the argument.
            inValue.GetDataBOSP = GetDataBOSP
            ' Returns at once with the pending task, so the calling thread is not blocked.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataBOSPAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface callers reach this member as IVirtualInterface.GetDataBsi. Its public name
        ''' serves direct use and plays no part in the contract mapping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataBsi(ByVal request As TelreDor.SNorsano.GetDataBsiRequest) As TelreDor.SNorsano.GetDataBsiResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataBsi
            ' Uses the same channel instance as every other operation on this client object.
            Return MyBase.Channel.GetDataBsi(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataBsi. The body goes in as GetDataBsiRequest.GetDataBsi and the
        ''' reply body is returned.
        ''' </summary>
        Public Function GetDataBsi(ByVal GetDataBsi1 As TelreDor.SNorsano.GetDataBsi) As TelreDor.SNorsano.GetDataBsiResponse
            ' A new request wrapper for each call.
            Dim inValue As TelreDor.SNorsano.GetDataBsiRequest = New TelreDor.SNorsano.GetDataBsiRequest()
            ' The body is assigned without any check.
            inValue.GetDataBsi = GetDataBsi1
            ' Blocks until GetDataBsiResponse2 arrives or the call fails. On failure the exception
            ' leaves here and the unwrap never runs.
            Dim retVal As TelreDor.SNorsano.GetDataBsiResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataBsi(inValue)
            ' Reads the GetDataBsiResponse body. A reply without it yields Nothing.
            Return retVal.GetDataBsiResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetDataBsiAsync by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataBsiAsync(ByVal request As TelreDor.SNorsano.GetDataBsiRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataBsiResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataBsiAsync
            ' No continuation and no await: the channel's task is passed straight back.
            Return MyBase.Channel.GetDataBsiAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataBsiResponse2. Unwrap GetDataBsiResponse after awaiting.
        ''' </summary>
        Public Function GetDataBsiAsync(ByVal GetDataBsi As TelreDor.SNorsano.GetDataBsi) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataBsiResponse2)
            ' Built before the task exists.
            Dim inValue As TelreDor.SNorsano.GetDataBsiRequest = New TelreDor.SNorsano.GetDataBsiRequest()
            ' The argument is stored as passed.
            inValue.GetDataBsi = GetDataBsi
            ' The calling thread returns at once, and the network work continues inside the
            ' returned task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataBsiAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes and returns wrapper types. The public GetDataCashRegisterApplies is the body-based
        ''' path that ends up here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterApplies(ByVal request As TelreDor.SNorsano.GetDataCashRegisterAppliesRequest) As TelreDor.SNorsano.GetDataCashRegisterAppliesResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterApplies
            ' Service faults and transport errors for this operation surface as exceptions from
            ' this call.
            Return MyBase.Channel.GetDataCashRegisterApplies(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataCashRegisterApplies. It returns the body from
        ''' GetDataCashRegisterAppliesResponse2.
        ''' </summary>
        Public Function GetDataCashRegisterApplies(ByVal GetDataCashRegisterApplies1 As TelreDor.SNorsano.GetDataCashRegisterApplies) As TelreDor.SNorsano.GetDataCashRegisterAppliesResponse
            ' A new GetDataCashRegisterAppliesRequest is made for every call.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterAppliesRequest = New TelreDor.SNorsano.GetDataCashRegisterAppliesRequest()
            ' The caller's GetDataCashRegisterApplies body is placed on the wrapper exactly as
            ' passed.
            inValue.GetDataCashRegisterApplies = GetDataCashRegisterApplies1
            ' The call goes through the interface rather than naming the prefixed member, so only
            ' the Implements mapping ties the two together.
            Dim retVal As TelreDor.SNorsano.GetDataCashRegisterAppliesResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterApplies(inValue)
            ' Unwraps GetDataCashRegisterAppliesResponse, so callers on this path never handle
            ' GetDataCashRegisterAppliesResponse2.
            Return retVal.GetDataCashRegisterAppliesResponse
        End Function
        
        ''' <summary>
        ''' Task-based counterpart, bound by Implements to
        ''' IVirtualInterface.GetDataCashRegisterAppliesAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterAppliesAsync(ByVal request As TelreDor.SNorsano.GetDataCashRegisterAppliesRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterAppliesResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterAppliesAsync
            ' Returns at once with the channel's task, and the reply is awaited by the caller.
            Return MyBase.Channel.GetDataCashRegisterAppliesAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. The awaited value exposes GetDataCashRegisterAppliesResponse.
        ''' </summary>
        Public Function GetDataCashRegisterAppliesAsync(ByVal GetDataCashRegisterApplies As TelreDor.SNorsano.GetDataCashRegisterApplies) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterAppliesResponse2)
            ' The wrapper is built synchronously on the caller's thread.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterAppliesRequest = New TelreDor.SNorsano.GetDataCashRegisterAppliesRequest()
            ' Nothing is checked before the body is stored.
            inValue.GetDataCashRegisterApplies = GetDataCashRegisterApplies
            ' The result type is the Response2 wrapper, the same one the blocking path unwraps.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterAppliesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level entry point. Direct callers supply GetDataCashRegisterCustomerRequest and
        ''' get GetDataCashRegisterCustomerResponse2 back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterCustomer(ByVal request As TelreDor.SNorsano.GetDataCashRegisterCustomerRequest) As TelreDor.SNorsano.GetDataCashRegisterCustomerResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterCustomer
            ' Returns whatever the channel returns for this operation, without inspecting it.
            Return MyBase.Channel.GetDataCashRegisterCustomer(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataCashRegisterCustomer. It is separate from GetCustomerData and,
        ''' unlike that operation, sends a single body with no credential part.
        ''' </summary>
        Public Function GetDataCashRegisterCustomer(ByVal GetDataCashRegisterCustomer1 As TelreDor.SNorsano.GetDataCashRegisterCustomer) As TelreDor.SNorsano.GetDataCashRegisterCustomerResponse
            ' Wrap step for this call.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterCustomerRequest = New TelreDor.SNorsano.GetDataCashRegisterCustomerRequest()
            ' The body is assigned without a check.
            inValue.GetDataCashRegisterCustomer = GetDataCashRegisterCustomer1
            ' Waits on the calling thread for GetDataCashRegisterCustomerResponse2.
            Dim retVal As TelreDor.SNorsano.GetDataCashRegisterCustomerResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterCustomer(inValue)
            ' Returns the GetDataCashRegisterCustomerResponse body from the wrapper.
            Return retVal.GetDataCashRegisterCustomerResponse
        End Function
        
        ''' <summary>
        ''' Task-based entry point, bound to IVirtualInterface.GetDataCashRegisterCustomerAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterCustomerAsync(ByVal request As TelreDor.SNorsano.GetDataCashRegisterCustomerRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterCustomerResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterCustomerAsync
            ' Passes back the channel's task unchanged.
            Return MyBase.Channel.GetDataCashRegisterCustomerAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataCashRegisterCustomerResponse2. Read GetDataCashRegisterCustomerResponse
        ''' after awaiting.
        ''' </summary>
        Public Function GetDataCashRegisterCustomerAsync(ByVal GetDataCashRegisterCustomer As TelreDor.SNorsano.GetDataCashRegisterCustomer) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterCustomerResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterCustomerRequest = New TelreDor.SNorsano.GetDataCashRegisterCustomerRequest()
            ' The argument is stored as passed, Nothing included.
            inValue.GetDataCashRegisterCustomer = GetDataCashRegisterCustomer
            ' The task resolves to the wrapper, and the caller unwraps it.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterCustomerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Public under this prefixed name, and interface callers reach it as
        ''' IVirtualInterface.GetDataCashRegisterJournal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterJournal(ByVal request As TelreDor.SNorsano.GetDataCashRegisterJournalRequest) As TelreDor.SNorsano.GetDataCashRegisterJournalResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterJournal
            ' The request travels in a GetDataCashRegisterJournalRequest and the reply comes back
            ' as GetDataCashRegisterJournalResponse2, untouched by this member.
            Return MyBase.Channel.GetDataCashRegisterJournal(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataCashRegisterJournal. Its reply type is distinct from
        ''' GetDataJournalResponse's, so do not interchange the two.
        ''' </summary>
        Public Function GetDataCashRegisterJournal(ByVal GetDataCashRegisterJournal1 As TelreDor.SNorsano.GetDataCashRegisterJournal) As TelreDor.SNorsano.GetDataCashRegisterJournalResponse
            ' New request wrapper for this call.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterJournalRequest = New TelreDor.SNorsano.GetDataCashRegisterJournalRequest()
            ' Stores the caller's journal query body unchecked.
            inValue.GetDataCashRegisterJournal = GetDataCashRegisterJournal1
            ' Control leaves this client until the reply arrives or an exception is raised.
            Dim retVal As TelreDor.SNorsano.GetDataCashRegisterJournalResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterJournal(inValue)
            ' Hands back the GetDataCashRegisterJournalResponse body, which is a different type
            ' from what GetDataJournalResponse returns.
            Return retVal.GetDataCashRegisterJournalResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, reached through the interface by the public async overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterJournalAsync(ByVal request As TelreDor.SNorsano.GetDataCashRegisterJournalRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterJournalResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterJournalAsync
            ' No await and no continuation, so the channel's task is returned as is.
            Return MyBase.Channel.GetDataCashRegisterJournalAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. The body is GetDataCashRegisterJournalResponse on the awaited value.
        ''' </summary>
        Public Function GetDataCashRegisterJournalAsync(ByVal GetDataCashRegisterJournal As TelreDor.SNorsano.GetDataCashRegisterJournal) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterJournalResponse2)
            ' Built before the channel is reached.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterJournalRequest = New TelreDor.SNorsano.GetDataCashRegisterJournalRequest()
            ' The body is assigned as passed.
            inValue.GetDataCashRegisterJournal = GetDataCashRegisterJournal
            ' Returns the pending task of GetDataCashRegisterJournalResponse2.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterJournalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Entry point for callers that hold the GetDataCashRegisterTransactionRequest wrapper
        ''' themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterTransaction(ByVal request As TelreDor.SNorsano.GetDataCashRegisterTransactionRequest) As TelreDor.SNorsano.GetDataCashRegisterTransactionResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterTransaction
            ' A single channel call with no handling around it.
            Return MyBase.Channel.GetDataCashRegisterTransaction(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataCashRegisterTransaction. It returns the unwrapped body.
        ''' </summary>
        Public Function GetDataCashRegisterTransaction(ByVal GetDataCashRegisterTransaction1 As TelreDor.SNorsano.GetDataCashRegisterTransaction) As TelreDor.SNorsano.GetDataCashRegisterTransactionResponse
            ' The wrapper is local to this call.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterTransactionRequest = New TelreDor.SNorsano.GetDataCashRegisterTransactionRequest()
            ' The caller's body is stored without validation.
            inValue.GetDataCashRegisterTransaction = GetDataCashRegisterTransaction1
            ' The cast routes through the Implements mapping to the wrapper-level member above.
            Dim retVal As TelreDor.SNorsano.GetDataCashRegisterTransactionResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterTransaction(inValue)
            ' Returns the GetDataCashRegisterTransactionResponse body and drops the wrapper.
            Return retVal.GetDataCashRegisterTransactionResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, bound to the contract through Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataCashRegisterTransactionAsync(ByVal request As TelreDor.SNorsano.GetDataCashRegisterTransactionRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterTransactionResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataCashRegisterTransactionAsync
            ' The channel's task is handed back unmodified.
            Return MyBase.Channel.GetDataCashRegisterTransactionAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataCashRegisterTransactionResponse2. Unwrap
        ''' GetDataCashRegisterTransactionResponse after awaiting.
        ''' </summary>
        Public Function GetDataCashRegisterTransactionAsync(ByVal GetDataCashRegisterTransaction As TelreDor.SNorsano.GetDataCashRegisterTransaction) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataCashRegisterTransactionResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataCashRegisterTransactionRequest = New TelreDor.SNorsano.GetDataCashRegisterTransactionRequest()
            ' The body is assigned as passed.
            inValue.GetDataCashRegisterTransaction = GetDataCashRegisterTransaction
            ' The caller awaits the wrapper task, and nothing here blocks.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataCashRegisterTransactionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The name GetDataEDefter is used as it stands throughout. The prefixed member binds to
        ''' IVirtualInterface.GetDataEDefter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataEDefter(ByVal request As TelreDor.SNorsano.GetDataEDefterRequest) As TelreDor.SNorsano.GetDataEDefterResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataEDefter
            ' Sends the GetDataEDefterRequest and returns GetDataEDefterResponse2 without looking
            ' inside it.
            Return MyBase.Channel.GetDataEDefter(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataEDefter. It returns the GetDataEDefterResponse body.
        ''' </summary>
        Public Function GetDataEDefter(ByVal GetDataEDefter1 As TelreDor.SNorsano.GetDataEDefter) As TelreDor.SNorsano.GetDataEDefterResponse
            ' A new GetDataEDefterRequest for each call.
            Dim inValue As TelreDor.SNorsano.GetDataEDefterRequest = New TelreDor.SNorsano.GetDataEDefterRequest()
            ' The body goes into the wrapper unchecked.
            inValue.GetDataEDefter = GetDataEDefter1
            ' The thread waits here for the reply, bounded by the client's operation timeout.
            Dim retVal As TelreDor.SNorsano.GetDataEDefterResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataEDefter(inValue)
            ' The GetDataEDefterResponse property is the method's whole result.
            Return retVal.GetDataEDefterResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetDataEDefterAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataEDefterAsync(ByVal request As TelreDor.SNorsano.GetDataEDefterRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataEDefterResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataEDefterAsync
            ' Returns the channel's task unchanged.
            Return MyBase.Channel.GetDataEDefterAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. After awaiting, read GetDataEDefterResponse.
        ''' </summary>
        Public Function GetDataEDefterAsync(ByVal GetDataEDefter As TelreDor.SNorsano.GetDataEDefter) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataEDefterResponse2)
            ' The wrapper is built before the task is created.
            Dim inValue As TelreDor.SNorsano.GetDataEDefterRequest = New TelreDor.SNorsano.GetDataEDefterRequest()
            ' The argument is stored as passed.
            inValue.GetDataEDefter = GetDataEDefter
            ' Returns without awaiting, so completion and any fault show up at the caller's await.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataEDefterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataEDispatch, hidden from filtered completion lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataEDispatch(ByVal request As TelreDor.SNorsano.GetDataEDispatchRequest) As TelreDor.SNorsano.GetDataEDispatchResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataEDispatch
            ' Channel call for this operation. Faults from the service arrive as exceptions.
            Return MyBase.Channel.GetDataEDispatch(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataEDispatch. It returns the body taken from
        ''' GetDataEDispatchResponse2.
        ''' </summary>
        Public Function GetDataEDispatch(ByVal GetDataEDispatch1 As TelreDor.SNorsano.GetDataEDispatch) As TelreDor.SNorsano.GetDataEDispatchResponse
            ' Per-call request wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataEDispatchRequest = New TelreDor.SNorsano.GetDataEDispatchRequest()
            ' The body is stored without a check.
            inValue.GetDataEDispatch = GetDataEDispatch1
            ' Blocks for the round trip. An exception here skips the unwrap.
            Dim retVal As TelreDor.SNorsano.GetDataEDispatchResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataEDispatch(inValue)
            ' Reads GetDataEDispatchResponse from GetDataEDispatchResponse2 and returns it.
            Return retVal.GetDataEDispatchResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, reached through the interface cast in GetDataEDispatchAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataEDispatchAsync(ByVal request As TelreDor.SNorsano.GetDataEDispatchRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataEDispatchResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataEDispatchAsync
            ' Passes on the channel's task.
            Return MyBase.Channel.GetDataEDispatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of the GetDataEDispatchResponse2 wrapper. Its GetDataEDispatchResponse is the body.
        ''' </summary>
        Public Function GetDataEDispatchAsync(ByVal GetDataEDispatch As TelreDor.SNorsano.GetDataEDispatch) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataEDispatchResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataEDispatchRequest = New TelreDor.SNorsano.GetDataEDispatchRequest()
            ' Any value, including Nothing, is stored.
            inValue.GetDataEDispatch = GetDataEDispatch
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataEDispatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Accepts GetDataExtendedWarrantyRequest and returns GetDataExtendedWarrantyResponse2, for
        ''' callers working at the wrapper level.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataExtendedWarranty(ByVal request As TelreDor.SNorsano.GetDataExtendedWarrantyRequest) As TelreDor.SNorsano.GetDataExtendedWarrantyResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataExtendedWarranty
            ' The channel shared by this client instance carries the call.
            Return MyBase.Channel.GetDataExtendedWarranty(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataExtendedWarranty. It returns the
        ''' GetDataExtendedWarrantyResponse body.
        ''' </summary>
        Public Function GetDataExtendedWarranty(ByVal GetDataExtendedWarranty1 As TelreDor.SNorsano.GetDataExtendedWarranty) As TelreDor.SNorsano.GetDataExtendedWarrantyResponse
            ' New wrapper for this call.
            Dim inValue As TelreDor.SNorsano.GetDataExtendedWarrantyRequest = New TelreDor.SNorsano.GetDataExtendedWarrantyRequest()
            ' The body is assigned unchecked.
            inValue.GetDataExtendedWarranty = GetDataExtendedWarranty1
            ' The interface cast is a reference conversion on Me, so no new object is involved in
            ' the dispatch.
            Dim retVal As TelreDor.SNorsano.GetDataExtendedWarrantyResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataExtendedWarranty(inValue)
            ' Only the GetDataExtendedWarrantyResponse body is returned.
            Return retVal.GetDataExtendedWarrantyResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataExtendedWarrantyAsync(ByVal request As TelreDor.SNorsano.GetDataExtendedWarrantyRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataExtendedWarrantyResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataExtendedWarrantyAsync
            ' The task goes back to the caller unchanged.
            Return MyBase.Channel.GetDataExtendedWarrantyAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Unwrap GetDataExtendedWarrantyResponse after awaiting.
        ''' </summary>
        Public Function GetDataExtendedWarrantyAsync(ByVal GetDataExtendedWarranty As TelreDor.SNorsano.GetDataExtendedWarranty) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataExtendedWarrantyResponse2)
            ' Wrap step before any task exists.
            Dim inValue As TelreDor.SNorsano.GetDataExtendedWarrantyRequest = New TelreDor.SNorsano.GetDataExtendedWarrantyRequest()
            ' The body is stored as passed.
            inValue.GetDataExtendedWarranty = GetDataExtendedWarranty
            ' The method returns before the reply arrives, and the task completes later.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataExtendedWarrantyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Here the wrapper is GetDataJournalResponseResponse1 and the body is
        ''' GetDataJournalResponseResponse. Other operations use a 2 suffix for the wrapper, so the
        ''' suffix cannot be assumed from the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataJournalResponse(ByVal request As TelreDor.SNorsano.GetDataJournalResponseRequest) As TelreDor.SNorsano.GetDataJournalResponseResponse1 Implements TelreDor.SNorsano.IVirtualInterface.GetDataJournalResponse
            ' Passes the GetDataJournalResponseRequest to the channel and returns
            ' GetDataJournalResponseResponse1 unchanged.
            Return MyBase.Channel.GetDataJournalResponse(request)
        End Function
        
        ''' <summary>
        ''' The operation name itself ends in Response. The parameter is therefore the request body
        ''' GetDataJournalResponse, not a reply, and the returned body is
        ''' GetDataJournalResponseResponse.
        ''' </summary>
        Public Function GetDataJournalResponse(ByVal GetDataJournalResponse1 As TelreDor.SNorsano.GetDataJournalResponse) As TelreDor.SNorsano.GetDataJournalResponseResponse
            ' The request wrapper follows the usual operation-name-plus-Request pattern, even
            ' though the operation name itself already ends in Response.
            Dim inValue As TelreDor.SNorsano.GetDataJournalResponseRequest = New TelreDor.SNorsano.GetDataJournalResponseRequest()
            ' Despite its name, the property GetDataJournalResponse holds the request body.
            inValue.GetDataJournalResponse = GetDataJournalResponse1
            ' retVal is declared as GetDataJournalResponseResponse1, the type the interface member
            ' returns for this operation.
            Dim retVal As TelreDor.SNorsano.GetDataJournalResponseResponse1 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataJournalResponse(inValue)
            ' Only the body leaves this method. Callers needing the whole
            ' GetDataJournalResponseResponse1 must call through the interface.
            Return retVal.GetDataJournalResponseResponse
        End Function
        
        ''' <summary>
        ''' Task-based member whose task yields GetDataJournalResponseResponse1, the same wrapper as
        ''' the blocking member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataJournalResponseAsync(ByVal request As TelreDor.SNorsano.GetDataJournalResponseRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataJournalResponseResponse1) Implements TelreDor.SNorsano.IVirtualInterface.GetDataJournalResponseAsync
            ' The channel's task is handed back without an await.
            Return MyBase.Channel.GetDataJournalResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read GetDataJournalResponseResponse from the
        ''' GetDataJournalResponseResponse1 result to match the blocking call.
        ''' </summary>
        Public Function GetDataJournalResponseAsync(ByVal GetDataJournalResponse As TelreDor.SNorsano.GetDataJournalResponse) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataJournalResponseResponse1)
            ' Same request wrapper type as the blocking form.
            Dim inValue As TelreDor.SNorsano.GetDataJournalResponseRequest = New TelreDor.SNorsano.GetDataJournalResponseRequest()
            ' The argument here is the GetDataJournalResponse request body, stored as passed.
            inValue.GetDataJournalResponse = GetDataJournalResponse
            ' Returns the pending task of GetDataJournalResponseResponse1.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataJournalResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Binds to IVirtualInterface.GetDataPartPurchaseInvoice with the singular Part. The public
        ''' convenience method reaches it only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataPartPurchaseInvoice(ByVal request As TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest) As TelreDor.SNorsano.GetDataPartPurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataPartPurchaseInvoice
            ' A single channel call with no wrapping of its own.
            Return MyBase.Channel.GetDataPartPurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. The contract member is GetDataPartPurchaseInvoice with a singular Part,
        ''' while the reversal is GetReverseDataPartsPurchaseInvoice. Names must match the
        ''' Implements clauses exactly.
        ''' </summary>
        Public Function GetDataPartPurchaseInvoice(ByVal GetDataPartPurchaseInvoice1 As TelreDor.SNorsano.GetDataPartPurchaseInvoice) As TelreDor.SNorsano.GetDataPartPurchaseInvoiceResponse
            ' New GetDataPartPurchaseInvoiceRequest per call.
            Dim inValue As TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest()
            ' The body is assigned unchecked.
            inValue.GetDataPartPurchaseInvoice = GetDataPartPurchaseInvoice1
            ' Blocks until GetDataPartPurchaseInvoiceResponse2 arrives or an exception is raised.
            Dim retVal As TelreDor.SNorsano.GetDataPartPurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataPartPurchaseInvoice(inValue)
            ' Returns the GetDataPartPurchaseInvoiceResponse body.
            Return retVal.GetDataPartPurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for the same operation, bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataPartPurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataPartPurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataPartPurchaseInvoiceAsync
            ' The task is passed through unchanged.
            Return MyBase.Channel.GetDataPartPurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataPartPurchaseInvoiceResponse2. The body is
        ''' GetDataPartPurchaseInvoiceResponse.
        ''' </summary>
        Public Function GetDataPartPurchaseInvoiceAsync(ByVal GetDataPartPurchaseInvoice As TelreDor.SNorsano.GetDataPartPurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataPartPurchaseInvoiceResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataPartPurchaseInvoiceRequest()
            ' The argument is stored as passed.
            inValue.GetDataPartPurchaseInvoice = GetDataPartPurchaseInvoice
            ' Returns the wrapper task without awaiting it.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataPartPurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level entry point for GetDataPartsSalesInvoice, with plural Parts, unlike
        ''' GetDataPartPurchaseInvoice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataPartsSalesInvoice(ByVal request As TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest) As TelreDor.SNorsano.GetDataPartsSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataPartsSalesInvoice
            ' The request goes out on this instance's channel, and the reply wrapper comes back as
            ' is.
            Return MyBase.Channel.GetDataPartsSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataPartsSalesInvoice. It returns the body from the Response2
        ''' wrapper.
        ''' </summary>
        Public Function GetDataPartsSalesInvoice(ByVal GetDataPartsSalesInvoice1 As TelreDor.SNorsano.GetDataPartsSalesInvoice) As TelreDor.SNorsano.GetDataPartsSalesInvoiceResponse
            ' Per-call request wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest()
            ' The body is placed without inspection.
            inValue.GetDataPartsSalesInvoice = GetDataPartsSalesInvoice1
            ' The round trip happens here on the calling thread.
            Dim retVal As TelreDor.SNorsano.GetDataPartsSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataPartsSalesInvoice(inValue)
            ' Returns the GetDataPartsSalesInvoiceResponse body only.
            Return retVal.GetDataPartsSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, bound to IVirtualInterface.GetDataPartsSalesInvoiceAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataPartsSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataPartsSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataPartsSalesInvoiceAsync
            ' Returns the channel's task unchanged.
            Return MyBase.Channel.GetDataPartsSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Read GetDataPartsSalesInvoiceResponse from the awaited value.
        ''' </summary>
        Public Function GetDataPartsSalesInvoiceAsync(ByVal GetDataPartsSalesInvoice As TelreDor.SNorsano.GetDataPartsSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataPartsSalesInvoiceResponse2)
            ' Built on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetDataPartsSalesInvoiceRequest()
            ' Stored as passed.
            inValue.GetDataPartsSalesInvoice = GetDataPartsSalesInvoice
            ' The caller gets the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataPartsSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes the GetDataServiceInvoiceRequest wrapper. It is distinct from the cancel and
        ''' reverse service-invoice operations, which have their own wrappers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataServiceInvoice(ByVal request As TelreDor.SNorsano.GetDataServiceInvoiceRequest) As TelreDor.SNorsano.GetDataServiceInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataServiceInvoice
            ' The channel call for this operation, with no local handling.
            Return MyBase.Channel.GetDataServiceInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataServiceInvoice. It returns the GetDataServiceInvoiceResponse
        ''' body.
        ''' </summary>
        Public Function GetDataServiceInvoice(ByVal GetDataServiceInvoice1 As TelreDor.SNorsano.GetDataServiceInvoice) As TelreDor.SNorsano.GetDataServiceInvoiceResponse
            ' New request wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataServiceInvoiceRequest = New TelreDor.SNorsano.GetDataServiceInvoiceRequest()
            ' The body is assigned unchecked.
            inValue.GetDataServiceInvoice = GetDataServiceInvoice1
            ' Waits for GetDataServiceInvoiceResponse2, bounded by the operation timeout.
            Dim retVal As TelreDor.SNorsano.GetDataServiceInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataServiceInvoice(inValue)
            ' Returns only the GetDataServiceInvoiceResponse body.
            Return retVal.GetDataServiceInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataServiceInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataServiceInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataServiceInvoiceAsync
            ' The channel's task is returned as is.
            Return MyBase.Channel.GetDataServiceInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataServiceInvoiceResponse2. Unwrap GetDataServiceInvoiceResponse after
        ''' awaiting.
        ''' </summary>
        Public Function GetDataServiceInvoiceAsync(ByVal GetDataServiceInvoice As TelreDor.SNorsano.GetDataServiceInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataServiceInvoiceResponse2)
            ' Wrap step before the task exists.
            Dim inValue As TelreDor.SNorsano.GetDataServiceInvoiceRequest = New TelreDor.SNorsano.GetDataServiceInvoiceRequest()
            ' The argument is stored without a check.
            inValue.GetDataServiceInvoice = GetDataServiceInvoice
            ' Returns at once with the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataServiceInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataUsedVehicleCharges, hidden by the Advanced state from
        ''' filtered completion lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehicleCharges(ByVal request As TelreDor.SNorsano.GetDataUsedVehicleChargesRequest) As TelreDor.SNorsano.GetDataUsedVehicleChargesResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehicleCharges
            ' Sends over the shared channel of this client instance.
            Return MyBase.Channel.GetDataUsedVehicleCharges(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataUsedVehicleCharges. It is a separate operation from
        ''' GetDataVehicleCharges with its own message types.
        ''' </summary>
        Public Function GetDataUsedVehicleCharges(ByVal GetDataUsedVehicleCharges1 As TelreDor.SNorsano.GetDataUsedVehicleCharges) As TelreDor.SNorsano.GetDataUsedVehicleChargesResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehicleChargesRequest = New TelreDor.SNorsano.GetDataUsedVehicleChargesRequest()
            ' The body is stored as passed.
            inValue.GetDataUsedVehicleCharges = GetDataUsedVehicleCharges1
            ' An exception from the service or transport leaves here and skips the unwrap.
            Dim retVal As TelreDor.SNorsano.GetDataUsedVehicleChargesResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehicleCharges(inValue)
            ' Returns the GetDataUsedVehicleChargesResponse body.
            Return retVal.GetDataUsedVehicleChargesResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetDataUsedVehicleChargesAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehicleChargesAsync(ByVal request As TelreDor.SNorsano.GetDataUsedVehicleChargesRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehicleChargesResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehicleChargesAsync
            ' Task passed through unchanged.
            Return MyBase.Channel.GetDataUsedVehicleChargesAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. The body is GetDataUsedVehicleChargesResponse.
        ''' </summary>
        Public Function GetDataUsedVehicleChargesAsync(ByVal GetDataUsedVehicleCharges As TelreDor.SNorsano.GetDataUsedVehicleCharges) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehicleChargesResponse2)
            ' Built synchronously.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehicleChargesRequest = New TelreDor.SNorsano.GetDataUsedVehicleChargesRequest()
            ' Stored unchecked.
            inValue.GetDataUsedVehicleCharges = GetDataUsedVehicleCharges
            ' Returns the wrapper task for the caller to await.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehicleChargesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Accepts GetDataUsedVehiclePremiumsRequest and returns
        ''' GetDataUsedVehiclePremiumsResponse2 for wrapper-level callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehiclePremiums(ByVal request As TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest) As TelreDor.SNorsano.GetDataUsedVehiclePremiumsResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehiclePremiums
            ' Direct channel call.
            Return MyBase.Channel.GetDataUsedVehiclePremiums(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataUsedVehiclePremiums. It returns the unwrapped body.
        ''' </summary>
        Public Function GetDataUsedVehiclePremiums(ByVal GetDataUsedVehiclePremiums1 As TelreDor.SNorsano.GetDataUsedVehiclePremiums) As TelreDor.SNorsano.GetDataUsedVehiclePremiumsResponse
            ' New wrapper each call.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest = New TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest()
            ' The body is assigned as passed.
            inValue.GetDataUsedVehiclePremiums = GetDataUsedVehiclePremiums1
            ' Blocks the calling thread for the round trip.
            Dim retVal As TelreDor.SNorsano.GetDataUsedVehiclePremiumsResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehiclePremiums(inValue)
            ' Returns the GetDataUsedVehiclePremiumsResponse body.
            Return retVal.GetDataUsedVehiclePremiumsResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehiclePremiumsAsync(ByVal request As TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehiclePremiumsResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehiclePremiumsAsync
            ' Returns the channel's task.
            Return MyBase.Channel.GetDataUsedVehiclePremiumsAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataUsedVehiclePremiumsResponse2. Read GetDataUsedVehiclePremiumsResponse
        ''' after awaiting.
        ''' </summary>
        Public Function GetDataUsedVehiclePremiumsAsync(ByVal GetDataUsedVehiclePremiums As TelreDor.SNorsano.GetDataUsedVehiclePremiums) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehiclePremiumsResponse2)
            ' Wrap step on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest = New TelreDor.SNorsano.GetDataUsedVehiclePremiumsRequest()
            ' The argument is stored unchecked.
            inValue.GetDataUsedVehiclePremiums = GetDataUsedVehiclePremiums
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehiclePremiumsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Binds to IVirtualInterface.GetDataUsedVehiclePurchaseInvoice. It is separate from the
        ''' cancel operation for used-vehicle purchase invoices, which has its own wrapper types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehiclePurchaseInvoice(ByVal request As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest) As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehiclePurchaseInvoice
            ' Channel call with no handling around it.
            Return MyBase.Channel.GetDataUsedVehiclePurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataUsedVehiclePurchaseInvoice. It returns the body from its
        ''' Response2 wrapper.
        ''' </summary>
        Public Function GetDataUsedVehiclePurchaseInvoice(ByVal GetDataUsedVehiclePurchaseInvoice1 As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoice) As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceResponse
            ' Per-call request wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest()
            ' The body is stored as passed.
            inValue.GetDataUsedVehiclePurchaseInvoice = GetDataUsedVehiclePurchaseInvoice1
            ' Dispatches through the interface to the member above and waits for the reply.
            Dim retVal As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehiclePurchaseInvoice(inValue)
            ' Returns the GetDataUsedVehiclePurchaseInvoiceResponse body.
            Return retVal.GetDataUsedVehiclePurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehiclePurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehiclePurchaseInvoiceAsync
            ' The task goes back unchanged.
            Return MyBase.Channel.GetDataUsedVehiclePurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Unwrap GetDataUsedVehiclePurchaseInvoiceResponse after awaiting.
        ''' </summary>
        Public Function GetDataUsedVehiclePurchaseInvoiceAsync(ByVal GetDataUsedVehiclePurchaseInvoice As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceResponse2)
            ' Built before the task starts.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataUsedVehiclePurchaseInvoiceRequest()
            ' Stored without a check.
            inValue.GetDataUsedVehiclePurchaseInvoice = GetDataUsedVehiclePurchaseInvoice
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehiclePurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataUsedVehicleSalesInvoice, reached by interface callers
        ''' and the public overload alike.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehicleSalesInvoice(ByVal request As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest) As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehicleSalesInvoice
            ' Sends over this instance's channel.
            Return MyBase.Channel.GetDataUsedVehicleSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataUsedVehicleSalesInvoice. It returns the
        ''' GetDataUsedVehicleSalesInvoiceResponse body.
        ''' </summary>
        Public Function GetDataUsedVehicleSalesInvoice(ByVal GetDataUsedVehicleSalesInvoice1 As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoice) As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceResponse
            ' New wrapper for this call.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest()
            ' The body is assigned unchecked.
            inValue.GetDataUsedVehicleSalesInvoice = GetDataUsedVehicleSalesInvoice1
            ' The calling thread waits here for the reply.
            Dim retVal As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehicleSalesInvoice(inValue)
            ' Returns the body and discards GetDataUsedVehicleSalesInvoiceResponse2.
            Return retVal.GetDataUsedVehicleSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataUsedVehicleSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataUsedVehicleSalesInvoiceAsync
            ' Passes on the channel's task.
            Return MyBase.Channel.GetDataUsedVehicleSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataUsedVehicleSalesInvoiceResponse2. The body is its
        ''' GetDataUsedVehicleSalesInvoiceResponse.
        ''' </summary>
        Public Function GetDataUsedVehicleSalesInvoiceAsync(ByVal GetDataUsedVehicleSalesInvoice As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetDataUsedVehicleSalesInvoiceRequest()
            ' The argument is stored as passed.
            inValue.GetDataUsedVehicleSalesInvoice = GetDataUsedVehicleSalesInvoice
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataUsedVehicleSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes GetDataVehicleChargesRequest. It is a separate operation from
        ''' GetDataUsedVehicleCharges, with its own wrappers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleCharges(ByVal request As TelreDor.SNorsano.GetDataVehicleChargesRequest) As TelreDor.SNorsano.GetDataVehicleChargesResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleCharges
            ' Direct channel call.
            Return MyBase.Channel.GetDataVehicleCharges(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehicleCharges. It returns the GetDataVehicleChargesResponse
        ''' body.
        ''' </summary>
        Public Function GetDataVehicleCharges(ByVal GetDataVehicleCharges1 As TelreDor.SNorsano.GetDataVehicleCharges) As TelreDor.SNorsano.GetDataVehicleChargesResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleChargesRequest = New TelreDor.SNorsano.GetDataVehicleChargesRequest()
            ' The body is stored unchecked.
            inValue.GetDataVehicleCharges = GetDataVehicleCharges1
            ' Blocks for the round trip. A failure raises an exception here.
            Dim retVal As TelreDor.SNorsano.GetDataVehicleChargesResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleCharges(inValue)
            ' Returns the GetDataVehicleChargesResponse body.
            Return retVal.GetDataVehicleChargesResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetDataVehicleChargesAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleChargesAsync(ByVal request As TelreDor.SNorsano.GetDataVehicleChargesRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleChargesResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleChargesAsync
            ' Task passed through.
            Return MyBase.Channel.GetDataVehicleChargesAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. After awaiting, read GetDataVehicleChargesResponse.
        ''' </summary>
        Public Function GetDataVehicleChargesAsync(ByVal GetDataVehicleCharges As TelreDor.SNorsano.GetDataVehicleCharges) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleChargesResponse2)
            ' Built on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleChargesRequest = New TelreDor.SNorsano.GetDataVehicleChargesRequest()
            ' Stored as passed.
            inValue.GetDataVehicleCharges = GetDataVehicleCharges
            ' Returns the wrapper task for awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleChargesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataVehiclePremiums, separate from the used-vehicle premiums
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehiclePremiums(ByVal request As TelreDor.SNorsano.GetDataVehiclePremiumsRequest) As TelreDor.SNorsano.GetDataVehiclePremiumsResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehiclePremiums
            ' Channel call with no local handling.
            Return MyBase.Channel.GetDataVehiclePremiums(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehiclePremiums. It returns the unwrapped body.
        ''' </summary>
        Public Function GetDataVehiclePremiums(ByVal GetDataVehiclePremiums1 As TelreDor.SNorsano.GetDataVehiclePremiums) As TelreDor.SNorsano.GetDataVehiclePremiumsResponse
            ' New wrapper each call.
            Dim inValue As TelreDor.SNorsano.GetDataVehiclePremiumsRequest = New TelreDor.SNorsano.GetDataVehiclePremiumsRequest()
            ' The body is assigned as passed.
            inValue.GetDataVehiclePremiums = GetDataVehiclePremiums1
            ' Waits for GetDataVehiclePremiumsResponse2.
            Dim retVal As TelreDor.SNorsano.GetDataVehiclePremiumsResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehiclePremiums(inValue)
            ' Returns only its GetDataVehiclePremiumsResponse body.
            Return retVal.GetDataVehiclePremiumsResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehiclePremiumsAsync(ByVal request As TelreDor.SNorsano.GetDataVehiclePremiumsRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehiclePremiumsResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehiclePremiumsAsync
            ' Returns the channel's task unchanged.
            Return MyBase.Channel.GetDataVehiclePremiumsAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataVehiclePremiumsResponse2. Unwrap GetDataVehiclePremiumsResponse after
        ''' awaiting.
        ''' </summary>
        Public Function GetDataVehiclePremiumsAsync(ByVal GetDataVehiclePremiums As TelreDor.SNorsano.GetDataVehiclePremiums) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehiclePremiumsResponse2)
            ' Wrap step before the task exists.
            Dim inValue As TelreDor.SNorsano.GetDataVehiclePremiumsRequest = New TelreDor.SNorsano.GetDataVehiclePremiumsRequest()
            ' Stored unchecked.
            inValue.GetDataVehiclePremiums = GetDataVehiclePremiums
            ' Returns at once with the pending task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehiclePremiumsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Accepts GetDataVehiclePurchaseInvoiceRequest and returns
        ''' GetDataVehiclePurchaseInvoiceResponse2 unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehiclePurchaseInvoice(ByVal request As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest) As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehiclePurchaseInvoice
            ' Sends over the channel shared by this client instance.
            Return MyBase.Channel.GetDataVehiclePurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehiclePurchaseInvoice. It returns the body taken from
        ''' GetDataVehiclePurchaseInvoiceResponse2.
        ''' </summary>
        Public Function GetDataVehiclePurchaseInvoice(ByVal GetDataVehiclePurchaseInvoice1 As TelreDor.SNorsano.GetDataVehiclePurchaseInvoice) As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest()
            ' The body is stored as passed.
            inValue.GetDataVehiclePurchaseInvoice = GetDataVehiclePurchaseInvoice1
            ' The thread waits here, bounded by the operation timeout.
            Dim retVal As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehiclePurchaseInvoice(inValue)
            ' Returns the GetDataVehiclePurchaseInvoiceResponse body.
            Return retVal.GetDataVehiclePurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehiclePurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehiclePurchaseInvoiceAsync
            ' Task passed through unchanged.
            Return MyBase.Channel.GetDataVehiclePurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. The body is GetDataVehiclePurchaseInvoiceResponse.
        ''' </summary>
        Public Function GetDataVehiclePurchaseInvoiceAsync(ByVal GetDataVehiclePurchaseInvoice As TelreDor.SNorsano.GetDataVehiclePurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceResponse2)
            ' Built synchronously.
            Dim inValue As TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest = New TelreDor.SNorsano.GetDataVehiclePurchaseInvoiceRequest()
            ' The argument is stored without a check.
            inValue.GetDataVehiclePurchaseInvoice = GetDataVehiclePurchaseInvoice
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehiclePurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataVehicleSalesInvoice, reached through IVirtualInterface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleSalesInvoice(ByVal request As TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest) As TelreDor.SNorsano.GetDataVehicleSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleSalesInvoice
            ' Direct channel call.
            Return MyBase.Channel.GetDataVehicleSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehicleSalesInvoice. It returns the
        ''' GetDataVehicleSalesInvoiceResponse body.
        ''' </summary>
        Public Function GetDataVehicleSalesInvoice(ByVal GetDataVehicleSalesInvoice1 As TelreDor.SNorsano.GetDataVehicleSalesInvoice) As TelreDor.SNorsano.GetDataVehicleSalesInvoiceResponse
            ' New wrapper for this call.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest()
            ' The body is assigned unchecked.
            inValue.GetDataVehicleSalesInvoice = GetDataVehicleSalesInvoice1
            ' Blocks for the round trip, and an exception skips the unwrap.
            Dim retVal As TelreDor.SNorsano.GetDataVehicleSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleSalesInvoice(inValue)
            ' Returns the GetDataVehicleSalesInvoiceResponse body.
            Return retVal.GetDataVehicleSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleSalesInvoiceAsync
            ' Returns the channel's task.
            Return MyBase.Channel.GetDataVehicleSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataVehicleSalesInvoiceResponse2. Read GetDataVehicleSalesInvoiceResponse
        ''' after awaiting.
        ''' </summary>
        Public Function GetDataVehicleSalesInvoiceAsync(ByVal GetDataVehicleSalesInvoice As TelreDor.SNorsano.GetDataVehicleSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleSalesInvoiceResponse2)
            ' Wrap step on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest = New TelreDor.SNorsano.GetDataVehicleSalesInvoiceRequest()
            ' Stored as passed.
            inValue.GetDataVehicleSalesInvoice = GetDataVehicleSalesInvoice
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes GetDataVehicleTransferBranchRequest and returns
        ''' GetDataVehicleTransferBranchResponse2 for wrapper-level callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleTransferBranch(ByVal request As TelreDor.SNorsano.GetDataVehicleTransferBranchRequest) As TelreDor.SNorsano.GetDataVehicleTransferBranchResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleTransferBranch
            ' Channel call for the branch transfer operation.
            Return MyBase.Channel.GetDataVehicleTransferBranch(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehicleTransferBranch. It is a separate operation from the
        ''' location transfer with its own message types.
        ''' </summary>
        Public Function GetDataVehicleTransferBranch(ByVal GetDataVehicleTransferBranch1 As TelreDor.SNorsano.GetDataVehicleTransferBranch) As TelreDor.SNorsano.GetDataVehicleTransferBranchResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleTransferBranchRequest = New TelreDor.SNorsano.GetDataVehicleTransferBranchRequest()
            ' The body is stored unchecked.
            inValue.GetDataVehicleTransferBranch = GetDataVehicleTransferBranch1
            ' Waits on the calling thread for the reply wrapper.
            Dim retVal As TelreDor.SNorsano.GetDataVehicleTransferBranchResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleTransferBranch(inValue)
            ' Returns the GetDataVehicleTransferBranchResponse body.
            Return retVal.GetDataVehicleTransferBranchResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetDataVehicleTransferBranchAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleTransferBranchAsync(ByVal request As TelreDor.SNorsano.GetDataVehicleTransferBranchRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleTransferBranchResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleTransferBranchAsync
            ' Task passed through.
            Return MyBase.Channel.GetDataVehicleTransferBranchAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Unwrap GetDataVehicleTransferBranchResponse after awaiting.
        ''' </summary>
        Public Function GetDataVehicleTransferBranchAsync(ByVal GetDataVehicleTransferBranch As TelreDor.SNorsano.GetDataVehicleTransferBranch) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleTransferBranchResponse2)
            ' Built before the task starts.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleTransferBranchRequest = New TelreDor.SNorsano.GetDataVehicleTransferBranchRequest()
            ' Stored as passed.
            inValue.GetDataVehicleTransferBranch = GetDataVehicleTransferBranch
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleTransferBranchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetDataVehicleTransferLocation. Its wrappers differ from the
        ''' branch transfer's.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleTransferLocation(ByVal request As TelreDor.SNorsano.GetDataVehicleTransferLocationRequest) As TelreDor.SNorsano.GetDataVehicleTransferLocationResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleTransferLocation
            ' Direct channel call with no handling.
            Return MyBase.Channel.GetDataVehicleTransferLocation(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetDataVehicleTransferLocation. It returns the unwrapped body.
        ''' </summary>
        Public Function GetDataVehicleTransferLocation(ByVal GetDataVehicleTransferLocation1 As TelreDor.SNorsano.GetDataVehicleTransferLocation) As TelreDor.SNorsano.GetDataVehicleTransferLocationResponse
            ' New request wrapper.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleTransferLocationRequest = New TelreDor.SNorsano.GetDataVehicleTransferLocationRequest()
            ' The body is assigned as passed.
            inValue.GetDataVehicleTransferLocation = GetDataVehicleTransferLocation1
            ' Blocks until GetDataVehicleTransferLocationResponse2 arrives or the call fails.
            Dim retVal As TelreDor.SNorsano.GetDataVehicleTransferLocationResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleTransferLocation(inValue)
            ' Returns its GetDataVehicleTransferLocationResponse body.
            Return retVal.GetDataVehicleTransferLocationResponse
        End Function
        
        ''' <summary>
        ''' Task-based member, bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetDataVehicleTransferLocationAsync(ByVal request As TelreDor.SNorsano.GetDataVehicleTransferLocationRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleTransferLocationResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetDataVehicleTransferLocationAsync
            ' The channel's task is returned unchanged.
            Return MyBase.Channel.GetDataVehicleTransferLocationAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetDataVehicleTransferLocationResponse2. The body is
        ''' GetDataVehicleTransferLocationResponse.
        ''' </summary>
        Public Function GetDataVehicleTransferLocationAsync(ByVal GetDataVehicleTransferLocation As TelreDor.SNorsano.GetDataVehicleTransferLocation) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetDataVehicleTransferLocationResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetDataVehicleTransferLocationRequest = New TelreDor.SNorsano.GetDataVehicleTransferLocationRequest()
            ' Stored without a check.
            inValue.GetDataVehicleTransferLocation = GetDataVehicleTransferLocation
            ' Returns at once with the pending task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetDataVehicleTransferLocationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Binds to IVirtualInterface.GetFiAreaItemList. The name is used as it stands.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiAreaItemList(ByVal request As TelreDor.SNorsano.GetFiAreaItemListRequest) As TelreDor.SNorsano.GetFiAreaItemListResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetFiAreaItemList
            ' Sends over this instance's channel.
            Return MyBase.Channel.GetFiAreaItemList(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetFiAreaItemList. It returns the GetFiAreaItemListResponse body.
        ''' </summary>
        Public Function GetFiAreaItemList(ByVal GetFiAreaItemList1 As TelreDor.SNorsano.GetFiAreaItemList) As TelreDor.SNorsano.GetFiAreaItemListResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetFiAreaItemListRequest = New TelreDor.SNorsano.GetFiAreaItemListRequest()
            ' The body is stored as passed.
            inValue.GetFiAreaItemList = GetFiAreaItemList1
            ' The round trip happens on the calling thread.
            Dim retVal As TelreDor.SNorsano.GetFiAreaItemListResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiAreaItemList(inValue)
            ' Returns the GetFiAreaItemListResponse body.
            Return retVal.GetFiAreaItemListResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiAreaItemListAsync(ByVal request As TelreDor.SNorsano.GetFiAreaItemListRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiAreaItemListResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetFiAreaItemListAsync
            ' Task passed through.
            Return MyBase.Channel.GetFiAreaItemListAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. After awaiting, read GetFiAreaItemListResponse.
        ''' </summary>
        Public Function GetFiAreaItemListAsync(ByVal GetFiAreaItemList As TelreDor.SNorsano.GetFiAreaItemList) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiAreaItemListResponse2)
            ' Built on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetFiAreaItemListRequest = New TelreDor.SNorsano.GetFiAreaItemListRequest()
            ' Stored unchecked.
            inValue.GetFiAreaItemList = GetFiAreaItemList
            ' Returns the wrapper task for the caller to await.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiAreaItemListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetFiData, separate from GetFiDataHeader.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiData(ByVal request As TelreDor.SNorsano.GetFiDataRequest) As TelreDor.SNorsano.GetFiDataResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetFiData
            ' Direct channel call.
            Return MyBase.Channel.GetFiData(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetFiData. It returns the body from GetFiDataResponse2.
        ''' </summary>
        Public Function GetFiData(ByVal GetFiData1 As TelreDor.SNorsano.GetFiData) As TelreDor.SNorsano.GetFiDataResponse
            ' New GetFiDataRequest for this call.
            Dim inValue As TelreDor.SNorsano.GetFiDataRequest = New TelreDor.SNorsano.GetFiDataRequest()
            ' The body is assigned unchecked.
            inValue.GetFiData = GetFiData1
            ' Waits for GetFiDataResponse2. A failure surfaces as an exception here.
            Dim retVal As TelreDor.SNorsano.GetFiDataResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiData(inValue)
            ' Returns the GetFiDataResponse body.
            Return retVal.GetFiDataResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for GetFiData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiDataAsync(ByVal request As TelreDor.SNorsano.GetFiDataRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiDataResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetFiDataAsync
            ' Returns the channel's task unchanged.
            Return MyBase.Channel.GetFiDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetFiDataResponse2. Unwrap GetFiDataResponse after awaiting.
        ''' </summary>
        Public Function GetFiDataAsync(ByVal GetFiData As TelreDor.SNorsano.GetFiData) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiDataResponse2)
            ' Wrap step before the task exists.
            Dim inValue As TelreDor.SNorsano.GetFiDataRequest = New TelreDor.SNorsano.GetFiDataRequest()
            ' Stored as passed.
            inValue.GetFiData = GetFiData
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiDataAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes GetFiDataHeaderRequest and returns GetFiDataHeaderResponse2 unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiDataHeader(ByVal request As TelreDor.SNorsano.GetFiDataHeaderRequest) As TelreDor.SNorsano.GetFiDataHeaderResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetFiDataHeader
            ' Channel call with no local handling.
            Return MyBase.Channel.GetFiDataHeader(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetFiDataHeader. It is a separate operation from GetFiData with its
        ''' own request and reply types.
        ''' </summary>
        Public Function GetFiDataHeader(ByVal GetFiDataHeader1 As TelreDor.SNorsano.GetFiDataHeader) As TelreDor.SNorsano.GetFiDataHeaderResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetFiDataHeaderRequest = New TelreDor.SNorsano.GetFiDataHeaderRequest()
            ' The body is stored unchecked.
            inValue.GetFiDataHeader = GetFiDataHeader1
            ' Blocks for the round trip.
            Dim retVal As TelreDor.SNorsano.GetFiDataHeaderResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiDataHeader(inValue)
            ' Returns the GetFiDataHeaderResponse body.
            Return retVal.GetFiDataHeaderResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiDataHeaderAsync(ByVal request As TelreDor.SNorsano.GetFiDataHeaderRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiDataHeaderResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetFiDataHeaderAsync
            ' Task passed through.
            Return MyBase.Channel.GetFiDataHeaderAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. The body is GetFiDataHeaderResponse on the awaited value.
        ''' </summary>
        Public Function GetFiDataHeaderAsync(ByVal GetFiDataHeader As TelreDor.SNorsano.GetFiDataHeader) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiDataHeaderResponse2)
            ' Built synchronously.
            Dim inValue As TelreDor.SNorsano.GetFiDataHeaderRequest = New TelreDor.SNorsano.GetFiDataHeaderRequest()
            ' Stored as passed.
            inValue.GetFiDataHeader = GetFiDataHeader
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiDataHeaderAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetFiStatusItemList, separate from GetFiAreaItemList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiStatusItemList(ByVal request As TelreDor.SNorsano.GetFiStatusItemListRequest) As TelreDor.SNorsano.GetFiStatusItemListResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetFiStatusItemList
            ' Sends over the shared channel of this client instance.
            Return MyBase.Channel.GetFiStatusItemList(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetFiStatusItemList. It returns the unwrapped body.
        ''' </summary>
        Public Function GetFiStatusItemList(ByVal GetFiStatusItemList1 As TelreDor.SNorsano.GetFiStatusItemList) As TelreDor.SNorsano.GetFiStatusItemListResponse
            ' New wrapper each call.
            Dim inValue As TelreDor.SNorsano.GetFiStatusItemListRequest = New TelreDor.SNorsano.GetFiStatusItemListRequest()
            ' The body is assigned as passed.
            inValue.GetFiStatusItemList = GetFiStatusItemList1
            ' Waits on the calling thread for the reply.
            Dim retVal As TelreDor.SNorsano.GetFiStatusItemListResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiStatusItemList(inValue)
            ' Returns the GetFiStatusItemListResponse body.
            Return retVal.GetFiStatusItemListResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound to IVirtualInterface.GetFiStatusItemListAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetFiStatusItemListAsync(ByVal request As TelreDor.SNorsano.GetFiStatusItemListRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiStatusItemListResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetFiStatusItemListAsync
            ' Returns the channel's task.
            Return MyBase.Channel.GetFiStatusItemListAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetFiStatusItemListResponse2. Read GetFiStatusItemListResponse after awaiting.
        ''' </summary>
        Public Function GetFiStatusItemListAsync(ByVal GetFiStatusItemList As TelreDor.SNorsano.GetFiStatusItemList) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetFiStatusItemListResponse2)
            ' Wrap step on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetFiStatusItemListRequest = New TelreDor.SNorsano.GetFiStatusItemListRequest()
            ' Stored unchecked.
            inValue.GetFiStatusItemList = GetFiStatusItemList
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetFiStatusItemListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Binds to IVirtualInterface.GetReverseDataPartsPurchaseInvoice. Here the name has plural
        ''' Parts, unlike GetDataPartPurchaseInvoice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataPartsPurchaseInvoice(ByVal request As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest) As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataPartsPurchaseInvoice
            ' Direct channel call.
            Return MyBase.Channel.GetReverseDataPartsPurchaseInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetReverseDataPartsPurchaseInvoice. It returns the body from its
        ''' Response2 wrapper.
        ''' </summary>
        Public Function GetReverseDataPartsPurchaseInvoice(ByVal GetReverseDataPartsPurchaseInvoice1 As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoice) As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceResponse
            ' Per-call request wrapper.
            Dim inValue As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest = New TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest()
            ' The body is stored as passed.
            inValue.GetReverseDataPartsPurchaseInvoice = GetReverseDataPartsPurchaseInvoice1
            ' Blocks until the reply wrapper arrives or an exception is raised.
            Dim retVal As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataPartsPurchaseInvoice(inValue)
            ' Returns the GetReverseDataPartsPurchaseInvoiceResponse body.
            Return retVal.GetReverseDataPartsPurchaseInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataPartsPurchaseInvoiceAsync(ByVal request As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataPartsPurchaseInvoiceAsync
            ' Task passed through unchanged.
            Return MyBase.Channel.GetReverseDataPartsPurchaseInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. Unwrap GetReverseDataPartsPurchaseInvoiceResponse after awaiting.
        ''' </summary>
        Public Function GetReverseDataPartsPurchaseInvoiceAsync(ByVal GetReverseDataPartsPurchaseInvoice As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceResponse2)
            ' Built before the task starts.
            Dim inValue As TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest = New TelreDor.SNorsano.GetReverseDataPartsPurchaseInvoiceRequest()
            ' Stored without a check.
            inValue.GetReverseDataPartsPurchaseInvoice = GetReverseDataPartsPurchaseInvoice
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataPartsPurchaseInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper-level member for GetReverseDataPartsSalesInvoice, reached through the interface
        ''' by the public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataPartsSalesInvoice(ByVal request As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest) As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataPartsSalesInvoice
            ' Channel call with no local handling.
            Return MyBase.Channel.GetReverseDataPartsSalesInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetReverseDataPartsSalesInvoice. This reverse operation is distinct
        ''' from GetCancelDataPartsSalesInvoice, and each has its own message types.
        ''' </summary>
        Public Function GetReverseDataPartsSalesInvoice(ByVal GetReverseDataPartsSalesInvoice1 As TelreDor.SNorsano.GetReverseDataPartsSalesInvoice) As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceResponse
            ' New wrapper for this call.
            Dim inValue As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest()
            ' The body is assigned unchecked.
            inValue.GetReverseDataPartsSalesInvoice = GetReverseDataPartsSalesInvoice1
            ' The calling thread waits here for the reply.
            Dim retVal As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataPartsSalesInvoice(inValue)
            ' Returns only the GetReverseDataPartsSalesInvoiceResponse body.
            Return retVal.GetReverseDataPartsSalesInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member bound by Implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataPartsSalesInvoiceAsync(ByVal request As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataPartsSalesInvoiceAsync
            ' Returns the channel's task.
            Return MyBase.Channel.GetReverseDataPartsSalesInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of GetReverseDataPartsSalesInvoiceResponse2. The body is
        ''' GetReverseDataPartsSalesInvoiceResponse.
        ''' </summary>
        Public Function GetReverseDataPartsSalesInvoiceAsync(ByVal GetReverseDataPartsSalesInvoice As TelreDor.SNorsano.GetReverseDataPartsSalesInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceResponse2)
            ' Synchronous wrap step.
            Dim inValue As TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest = New TelreDor.SNorsano.GetReverseDataPartsSalesInvoiceRequest()
            ' Stored as passed.
            inValue.GetReverseDataPartsSalesInvoice = GetReverseDataPartsSalesInvoice
            ' Returns without awaiting.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataPartsSalesInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes GetReverseDataServiceInvoiceRequest. It is distinct from both
        ''' GetDataServiceInvoice and GetCancelDataServiceInvoice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataServiceInvoice(ByVal request As TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest) As TelreDor.SNorsano.GetReverseDataServiceInvoiceResponse2 Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataServiceInvoice
            ' Direct channel call.
            Return MyBase.Channel.GetReverseDataServiceInvoice(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for GetReverseDataServiceInvoice. It returns the unwrapped body.
        ''' </summary>
        Public Function GetReverseDataServiceInvoice(ByVal GetReverseDataServiceInvoice1 As TelreDor.SNorsano.GetReverseDataServiceInvoice) As TelreDor.SNorsano.GetReverseDataServiceInvoiceResponse
            ' Per-call wrapper.
            Dim inValue As TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest = New TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest()
            ' The body is stored as passed.
            inValue.GetReverseDataServiceInvoice = GetReverseDataServiceInvoice1
            ' Blocks for the round trip, and failures raise exceptions here.
            Dim retVal As TelreDor.SNorsano.GetReverseDataServiceInvoiceResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataServiceInvoice(inValue)
            ' Returns the GetReverseDataServiceInvoiceResponse body.
            Return retVal.GetReverseDataServiceInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task-based member for the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_GetReverseDataServiceInvoiceAsync(ByVal request As TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataServiceInvoiceResponse2) Implements TelreDor.SNorsano.IVirtualInterface.GetReverseDataServiceInvoiceAsync
            ' Task passed through unchanged.
            Return MyBase.Channel.GetReverseDataServiceInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wrapper task. After awaiting, read GetReverseDataServiceInvoiceResponse.
        ''' </summary>
        Public Function GetReverseDataServiceInvoiceAsync(ByVal GetReverseDataServiceInvoice As TelreDor.SNorsano.GetReverseDataServiceInvoice) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetReverseDataServiceInvoiceResponse2)
            ' Built on the calling thread.
            Dim inValue As TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest = New TelreDor.SNorsano.GetReverseDataServiceInvoiceRequest()
            ' Stored unchecked.
            inValue.GetReverseDataServiceInvoice = GetReverseDataServiceInvoice
            ' Returns the pending wrapper task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetReverseDataServiceInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' UpdateStatus is the only operation in this client whose name does not start with Get.
        ''' Its wrapper-level member still follows the same prefixed naming.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_UpdateStatus(ByVal request As TelreDor.SNorsano.UpdateStatusRequest) As TelreDor.SNorsano.UpdateStatusResponse2 Implements TelreDor.SNorsano.IVirtualInterface.UpdateStatus
            ' Goes straight to the channel. Callers using the interface pass and receive the
            ' wrapper types themselves.
            Return MyBase.Channel.UpdateStatus(request)
        End Function
        
        ''' <summary>
        ''' Blocking call for UpdateStatus. A timeout or dropped connection does not show whether
        ''' the service applied the update, so a retry may send it a second time.
        ''' </summary>
        Public Function UpdateStatus(ByVal UpdateStatus1 As TelreDor.SNorsano.UpdateStatus) As TelreDor.SNorsano.UpdateStatusResponse
            ' A new UpdateStatusRequest for each call, so a repeated call sends a freshly built
            ' request.
            Dim inValue As TelreDor.SNorsano.UpdateStatusRequest = New TelreDor.SNorsano.UpdateStatusRequest()
            ' The status body is stored exactly as passed, with no check.
            inValue.UpdateStatus = UpdateStatus1
            ' Nothing in this method retries. Whether to call again after an exception is left to
            ' the caller.
            Dim retVal As TelreDor.SNorsano.UpdateStatusResponse2 = CType(Me,TelreDor.SNorsano.IVirtualInterface).UpdateStatus(inValue)
            ' Returns the UpdateStatusResponse body from UpdateStatusResponse2.
            Return retVal.UpdateStatusResponse
        End Function
        
        ''' <summary>
        ''' Task-based UpdateStatus member, hidden from filtered completion lists by the Advanced
        ''' state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SNorsano_IVirtualInterface_UpdateStatusAsync(ByVal request As TelreDor.SNorsano.UpdateStatusRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.UpdateStatusResponse2) Implements TelreDor.SNorsano.IVirtualInterface.UpdateStatusAsync
            ' The channel's task is handed back unchanged.
            Return MyBase.Channel.UpdateStatusAsync(request)
        End Function
        
        ''' <summary>
        ''' Task of UpdateStatusResponse2. Unwrap UpdateStatusResponse after awaiting. An abandoned
        ''' task does not withdraw a request already sent.
        ''' </summary>
        Public Function UpdateStatusAsync(ByVal UpdateStatus As TelreDor.SNorsano.UpdateStatus) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.UpdateStatusResponse2)
            ' Wrap step before the task exists.
            Dim inValue As TelreDor.SNorsano.UpdateStatusRequest = New TelreDor.SNorsano.UpdateStatusRequest()
            ' Stored as passed.
            inValue.UpdateStatus = UpdateStatus
            ' Returns at once, and the update request proceeds inside the returned task.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).UpdateStatusAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the only explicit interface member that keeps the plain operation name instead
        ''' of the SNorsano_IVirtualInterface_ prefix. It therefore sits beside the public
        ''' two-argument GetCustomerData as an overload, told apart only by its parameter list.
        ''' Passing a GetCustomerDataRequest selects this one and goes straight to the channel.
        ''' Passing the two parts selects the convenience below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCustomerData(ByVal request As TelreDor.SNorsano.GetCustomerDataRequest) As TelreDor.SNorsano.GetCustomerDataResponse1 Implements TelreDor.SNorsano.IVirtualInterface.GetCustomerData
            ' Sends the caller's GetCustomerDataRequest as is, so both parts must already be set
            ' on it. This member fills nothing in.
            Return MyBase.Channel.GetCustomerData(request)
        End Function
        
        ''' <summary>
        ''' Takes two message parts instead of one body: the customer query and the user
        ''' credentials. Both are placed on the same GetCustomerDataRequest. Neither is checked for
        ''' Nothing here, so a missing part is passed on unchanged. Whatever the service makes of it
        ''' comes back as the result or as a fault.
        ''' </summary>
        Public Function GetCustomerData(ByVal request As TelreDor.SNorsano.CustomerDataRequest, ByVal userCredentialRequest As TelreDor.SNorsano.UserCredentialRequest) As TelreDor.SNorsano.GetCustomerDataResponse
            ' One GetCustomerDataRequest holds both message parts.
            Dim inValue As TelreDor.SNorsano.GetCustomerDataRequest = New TelreDor.SNorsano.GetCustomerDataRequest()
            ' The request property takes the customer query. Its name matches the parameter's, and
            ' the left side resolves on inValue.
            inValue.request = request
            ' The credentials part goes onto the same wrapper, so both travel in one request.
            inValue.userCredentialRequest = userCredentialRequest
            ' The cast resolves to the one-argument GetCustomerData above, which is the member
            ' bound to IVirtualInterface.GetCustomerData.
            Dim retVal As TelreDor.SNorsano.GetCustomerDataResponse1 = CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCustomerData(inValue)
            ' The body is read from GetCustomerDataWithNoFilterResult, not from a property named
            ' after the operation. When changing the return type, follow this property rather than
            ' the naming pattern used elsewhere.
            Return retVal.GetCustomerDataWithNoFilterResult
        End Function
        
        ''' <summary>
        ''' Plain-name overload, the same arrangement as the blocking pair: it accepts the prebuilt
        ''' wrapper and hands it to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCustomerDataAsync(ByVal request As TelreDor.SNorsano.GetCustomerDataRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCustomerDataResponse1) Implements TelreDor.SNorsano.IVirtualInterface.GetCustomerDataAsync
            ' Takes a ready GetCustomerDataRequest. The two-part overload below builds one and
            ' calls this member through the interface.
            Return MyBase.Channel.GetCustomerDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the GetCustomerDataResponse1 wrapper. After awaiting, read
        ''' GetCustomerDataWithNoFilterResult to get what the blocking overload returns.
        ''' </summary>
        Public Function GetCustomerDataAsync(ByVal request As TelreDor.SNorsano.CustomerDataRequest, ByVal userCredentialRequest As TelreDor.SNorsano.UserCredentialRequest) As System.Threading.Tasks.Task(Of TelreDor.SNorsano.GetCustomerDataResponse1)
            ' A new two-part wrapper for each call.
            Dim inValue As TelreDor.SNorsano.GetCustomerDataRequest = New TelreDor.SNorsano.GetCustomerDataRequest()
            ' The customer query is stored without a check.
            inValue.request = request
            ' The credentials are stored without a check, beside the query.
            inValue.userCredentialRequest = userCredentialRequest
            ' Returns the pending GetCustomerDataResponse1 task without awaiting it.
            Return CType(Me,TelreDor.SNorsano.IVirtualInterface).GetCustomerDataAsync(inValue)
        End Function
    End Class
End Namespace
