' Service reference piece: the IVirtualInterface service contract.

Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SNorsano.IVirtualInterface")>  _
    Public Interface IVirtualInterface
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataPartsSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataPartsSalesInvoice(ByVal request As GetCancelDataPartsSalesInvoiceRequest) As GetCancelDataPartsSalesInvoiceResponse2
        
        ''' <summary>
        ''' Task-returning twin of GetCancelDataPartsSalesInvoice. When the contract description is
        ''' built, WCF requires this member and its synchronous partner to carry the same Action and
        ''' ReplyAction, and it throws before any call is sent if the two drift apart. Any edit to
        ''' either string here has to be mirrored on the member above. The twin sends the same
        ''' GetCancelDataPartsSalesInvoiceRequest and completes with the same
        ''' GetCancelDataPartsSalesInvoiceResponse2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataPartsSalesInvoiceResponse")>  _
        Function GetCancelDataPartsSalesInvoiceAsync(ByVal request As GetCancelDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataPartsSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataServiceInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfServiceInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataServiceInvoice(ByVal request As GetCancelDataServiceInvoiceRequest) As GetCancelDataServiceInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable form of GetCancelDataServiceInvoice. It has no XmlSerializerFormat or
        ''' ServiceKnownType attribute of its own. Because WCF merges it with the synchronous member
        ''' into one operation, the XmlSerializer choice and the known type declared on that member
        ''' also govern the reply this task yields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataServiceInvoiceResponse")>  _
        Function GetCancelDataServiceInvoiceAsync(ByVal request As GetCancelDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataServiceInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehiclePurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehiclePurchaseInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataUsedVehiclePurchaseInvoice(ByVal request As GetCancelDataUsedVehiclePurchaseInvoiceRequest) As GetCancelDataUsedVehiclePurchaseInvoiceResponse2
        
        ''' <summary>
        ''' GetCancelDataUsedVehiclePurchaseInvoice holds the calling thread for the whole round
        ''' trip. This member instead hands back a Task at once. A fault or communication failure is
        ''' not thrown here: it faults the task and surfaces only where the task is awaited or its
        ''' Result is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehiclePurchaseInvoiceResponse")>  _
        Function GetCancelDataUsedVehiclePurchaseInvoiceAsync(ByVal request As GetCancelDataUsedVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataUsedVehiclePurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehicleSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleSalesInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataUsedVehicleSalesInvoice(ByVal request As GetCancelDataUsedVehicleSalesInvoiceRequest) As GetCancelDataUsedVehicleSalesInvoiceResponse2
        
        ''' <summary>
        ''' Partner of GetCancelDataUsedVehicleSalesInvoice. Program.Ayarla turns off the automatic
        ''' install of the forms synchronization context. Form code that awaits this task therefore
        ''' cannot count on resuming on the form's thread and would have to marshal any control
        ''' updates back itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataUsedVehicleSalesInvoiceResponse")>  _
        Function GetCancelDataUsedVehicleSalesInvoiceAsync(ByVal request As GetCancelDataUsedVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataUsedVehicleSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataVehiclePurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehiclePurchaseInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataVehiclePurchaseInvoice(ByVal request As GetCancelDataVehiclePurchaseInvoiceRequest) As GetCancelDataVehiclePurchaseInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetCancelDataVehiclePurchaseInvoice with the identical Action URI. The
        ''' request type GetCancelDataVehiclePurchaseInvoiceRequest and the result
        ''' GetCancelDataVehiclePurchaseInvoiceResponse2 are shared with the blocking member, so a
        ''' caller can switch call styles without converting any data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataVehiclePurchaseInvoiceResponse")>  _
        Function GetCancelDataVehiclePurchaseInvoiceAsync(ByVal request As GetCancelDataVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataVehiclePurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataVehicleSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehicleSalesInvoiceCancelResponsedImvznxydImvznxy))>  _
        Function GetCancelDataVehicleSalesInvoice(ByVal request As GetCancelDataVehicleSalesInvoiceRequest) As GetCancelDataVehicleSalesInvoiceResponse2
        
        ''' <summary>
        ''' Partner of GetCancelDataVehicleSalesInvoice, the last of the six GetCancelData
        ''' operations. All six share one shape: a request type named after the operation, a
        ''' Response2 result, and a known type on the synchronous side whose name runs
        ''' ResponseBaseOfArrayOfFiModelDataResponseOf, then the document kind, then CancelResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCancelDataVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCancelDataVehicleSalesInvoiceResponse")>  _
        Function GetCancelDataVehicleSalesInvoiceAsync(ByVal request As GetCancelDataVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetCancelDataVehicleSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataBOSP", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataBOSPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfBOSPResponsedImvznxydImvznxy))>  _
        Function GetDataBOSP(ByVal request As GetDataBOSPRequest) As GetDataBOSPResponse2
        
        ''' <summary>
        ''' Task form of GetDataBOSP. It takes no CancellationToken, so a started call cannot be
        ''' cancelled through this member. It ends only when a reply, a fault or a failure arrives,
        ''' or when the client it runs on is closed or aborted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataBOSP", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataBOSPResponse")>  _
        Function GetDataBOSPAsync(ByVal request As GetDataBOSPRequest) As System.Threading.Tasks.Task(Of GetDataBOSPResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataBsi", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataBsiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfBsiResponsedImvznxydImvznxy))>  _
        Function GetDataBsi(ByVal request As GetDataBsiRequest) As GetDataBsiResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetDataBsi. The returned task can be stored and awaited later, leaving
        ''' the caller's thread free while the exchange runs. Calling the blocking GetDataBsi keeps
        ''' that thread until the reply is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataBsi", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataBsiResponse")>  _
        Function GetDataBsiAsync(ByVal request As GetDataBsiRequest) As System.Threading.Tasks.Task(Of GetDataBsiResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterApplies", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterAppliesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterAppliesResponsedImvznxydImvznxy))>  _
        Function GetDataCashRegisterApplies(ByVal request As GetDataCashRegisterAppliesRequest) As GetDataCashRegisterAppliesResponse2
        
        ''' <summary>
        ''' Task form of GetDataCashRegisterApplies, the first of four operations whose names begin
        ''' GetDataCashRegister. Its synchronous partner registers
        ''' ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterAppliesResponsedImvznxydImvznxy as
        ''' a known type, so the XmlSerializer can read that type when it appears in this reply too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterApplies", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterAppliesResponse")>  _
        Function GetDataCashRegisterAppliesAsync(ByVal request As GetDataCashRegisterAppliesRequest) As System.Threading.Tasks.Task(Of GetDataCashRegisterAppliesResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterCustomer", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterCustomerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterCustomerResponsedImvznxydImvznxy))>  _
        Function GetDataCashRegisterCustomer(ByVal request As GetDataCashRegisterCustomerRequest) As GetDataCashRegisterCustomerResponse2
        
        ''' <summary>
        ''' Awaitable form of GetDataCashRegisterCustomer. It is a separate operation from
        ''' GetCustomerData at the end of the contract: the two have different Actions, request
        ''' types and result types, and the result of one cannot be passed where the other's is
        ''' expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterCustomer", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterCustomerResponse")>  _
        Function GetDataCashRegisterCustomerAsync(ByVal request As GetDataCashRegisterCustomerRequest) As System.Threading.Tasks.Task(Of GetDataCashRegisterCustomerResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterJournal", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterJournalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterJournalResponsedImvznxydImvznxy))>  _
        Function GetDataCashRegisterJournal(ByVal request As GetDataCashRegisterJournalRequest) As GetDataCashRegisterJournalResponse2
        
        ''' <summary>
        ''' Task form of GetDataCashRegisterJournal. It is distinct from GetDataJournalResponse
        ''' further down, which has its own Action, request and Response1 result. A caller switching
        ''' between the two has to change both the request object and the handling of the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterJournal", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterJournalResponse")>  _
        Function GetDataCashRegisterJournalAsync(ByVal request As GetDataCashRegisterJournalRequest) As System.Threading.Tasks.Task(Of GetDataCashRegisterJournalResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterTransaction", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterTransactionResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfCashRegisterTransactionResponsedImvznxydImvznxy))>  _
        Function GetDataCashRegisterTransaction(ByVal request As GetDataCashRegisterTransactionRequest) As GetDataCashRegisterTransactionResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetDataCashRegisterTransaction, the fourth of the GetDataCashRegister
        ''' operations. Like its neighbours it completes with the same Response2 type the blocking
        ''' member returns, here GetDataCashRegisterTransactionResponse2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterTransaction", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataCashRegisterTransactionResponse")>  _
        Function GetDataCashRegisterTransactionAsync(ByVal request As GetDataCashRegisterTransactionRequest) As System.Threading.Tasks.Task(Of GetDataCashRegisterTransactionResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataEDefter", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataEDefterResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfEDefterResponsedImvznxydImvznxy))>  _
        Function GetDataEDefter(ByVal request As GetDataEDefterRequest) As GetDataEDefterResponse2
        
        ''' <summary>
        ''' Task form of GetDataEDefter. The Action string is what the service dispatches on, not
        ''' the .NET method name. Renaming this member or its partner in code leaves the call
        ''' working only if the Action and ReplyAction strings are left as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataEDefter", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataEDefterResponse")>  _
        Function GetDataEDefterAsync(ByVal request As GetDataEDefterRequest) As System.Threading.Tasks.Task(Of GetDataEDefterResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataEDispatch", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataEDispatchResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiEDispatchModelDataResponseOfEDispatchResponsedImvznxydImvznxy))>  _
        Function GetDataEDispatch(ByVal request As GetDataEDispatchRequest) As GetDataEDispatchResponse2
        
        ''' <summary>
        ''' Awaitable form of GetDataEDispatch. It is the only operation here whose synchronous
        ''' partner's known type is built on FiEDispatchModelDataResponse rather than
        ''' FiModelDataResponse. Code that handles replies generically across the GetData operations
        ''' cannot assume this one's items have the same type as the others'.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataEDispatch", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataEDispatchResponse")>  _
        Function GetDataEDispatchAsync(ByVal request As GetDataEDispatchRequest) As System.Threading.Tasks.Task(Of GetDataEDispatchResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataExtendedWarranty", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataExtendedWarrantyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfExtendedWarrantyResponsedImvznxydImvznxy))>  _
        Function GetDataExtendedWarranty(ByVal request As GetDataExtendedWarrantyRequest) As GetDataExtendedWarrantyResponse2
        
        ''' <summary>
        ''' Task form of GetDataExtendedWarranty. If the task is awaited and then its Result read
        ''' again, the stored outcome is returned without a second call to the service. Each new
        ''' call to this member sends a fresh request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataExtendedWarranty", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataExtendedWarrantyResponse")>  _
        Function GetDataExtendedWarrantyAsync(ByVal request As GetDataExtendedWarrantyRequest) As System.Threading.Tasks.Task(Of GetDataExtendedWarrantyResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataJournalResponse", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataJournalResponseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfJournalResponsedImvznxydImvznxy))>  _
        Function GetDataJournalResponse(ByVal request As GetDataJournalResponseRequest) As GetDataJournalResponseResponse1
        
        ''' <summary>
        ''' Awaitable twin of GetDataJournalResponse. The operation name already ends in Response,
        ''' and the ReplyAction appends Response once more, which is WCF's default form for a reply
        ''' action. The result type ends in 1 rather than 2; GetCustomerData is the only other
        ''' operation with a Response1 result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataJournalResponse", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataJournalResponseResponse")>  _
        Function GetDataJournalResponseAsync(ByVal request As GetDataJournalResponseRequest) As System.Threading.Tasks.Task(Of GetDataJournalResponseResponse1)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataPartPurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataPartPurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfPartsPurchaseInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataPartPurchaseInvoice(ByVal request As GetDataPartPurchaseInvoiceRequest) As GetDataPartPurchaseInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetDataPartPurchaseInvoice. The operation name says Part, while its
        ''' partner's known type says PartsPurchaseInvoice. The service identifies the call by this
        ''' Action string, so changing that spelling here would address an operation under a
        ''' different name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataPartPurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataPartPurchaseInvoiceResponse")>  _
        Function GetDataPartPurchaseInvoiceAsync(ByVal request As GetDataPartPurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataPartPurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataPartsSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataPartsSalesInvoice(ByVal request As GetDataPartsSalesInvoiceRequest) As GetDataPartsSalesInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable form of GetDataPartsSalesInvoice. GetCancelDataPartsSalesInvoice and
        ''' GetReverseDataPartsSalesInvoice are separate operations with their own request and
        ''' result types. A request built for one of them cannot be sent through this member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataPartsSalesInvoiceResponse")>  _
        Function GetDataPartsSalesInvoiceAsync(ByVal request As GetDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataPartsSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataServiceInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfServiceInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataServiceInvoice(ByVal request As GetDataServiceInvoiceRequest) As GetDataServiceInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetDataServiceInvoice. It shares its request type
        ''' GetDataServiceInvoiceRequest and result GetDataServiceInvoiceResponse2 with the blocking
        ''' member. The cancel and reverse service-invoice operations each have request and result
        ''' types of their own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataServiceInvoiceResponse")>  _
        Function GetDataServiceInvoiceAsync(ByVal request As GetDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataServiceInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleCharges", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleChargesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleChargesResponsedImvznxydImvznxy))>  _
        Function GetDataUsedVehicleCharges(ByVal request As GetDataUsedVehicleChargesRequest) As GetDataUsedVehicleChargesResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetDataUsedVehicleCharges. GetDataVehicleCharges further down is a
        ''' different operation with a different Action. Choosing between the two means choosing the
        ''' matching request type as well, since neither member accepts the other's request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleCharges", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleChargesResponse")>  _
        Function GetDataUsedVehicleChargesAsync(ByVal request As GetDataUsedVehicleChargesRequest) As System.Threading.Tasks.Task(Of GetDataUsedVehicleChargesResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePremiums", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePremiumsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehiclePremiumsResponsedImvznxydImvznxy))>  _
        Function GetDataUsedVehiclePremiums(ByVal request As GetDataUsedVehiclePremiumsRequest) As GetDataUsedVehiclePremiumsResponse2
        
        ''' <summary>
        ''' Task form of GetDataUsedVehiclePremiums. Its known type, declared on the synchronous
        ''' member, follows the FiModelDataResponse pattern shared by most GetData operations here,
        ''' with UsedVehiclePremiums as the document part of the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePremiums", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePremiumsResponse")>  _
        Function GetDataUsedVehiclePremiumsAsync(ByVal request As GetDataUsedVehiclePremiumsRequest) As System.Threading.Tasks.Task(Of GetDataUsedVehiclePremiumsResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehiclePurchaseInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataUsedVehiclePurchaseInvoice(ByVal request As GetDataUsedVehiclePurchaseInvoiceRequest) As GetDataUsedVehiclePurchaseInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable form of GetDataUsedVehiclePurchaseInvoice. The matching cancel operation,
        ''' GetCancelDataUsedVehiclePurchaseInvoice, sits near the top of the contract. Both pairs
        ''' follow the same sync-plus-Task pattern but take different request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehiclePurchaseInvoiceResponse")>  _
        Function GetDataUsedVehiclePurchaseInvoiceAsync(ByVal request As GetDataUsedVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataUsedVehiclePurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfUsedVehicleSalesInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataUsedVehicleSalesInvoice(ByVal request As GetDataUsedVehicleSalesInvoiceRequest) As GetDataUsedVehicleSalesInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetDataUsedVehicleSalesInvoice. Until the returned task is awaited, any
        ''' exception from the exchange stays inside it. If the task is dropped without being
        ''' awaited or observed, a failure goes unnoticed by the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataUsedVehicleSalesInvoiceResponse")>  _
        Function GetDataUsedVehicleSalesInvoiceAsync(ByVal request As GetDataUsedVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataUsedVehicleSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleCharges", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleChargesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehicleChargesResponsedImvznxydImvznxy))>  _
        Function GetDataVehicleCharges(ByVal request As GetDataVehicleChargesRequest) As GetDataVehicleChargesResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetDataVehicleCharges. The Action and ReplyAction are repeated from
        ''' the synchronous member above, as WCF requires for the pair to merge into one
        ''' GetDataVehicleCharges operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleCharges", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleChargesResponse")>  _
        Function GetDataVehicleChargesAsync(ByVal request As GetDataVehicleChargesRequest) As System.Threading.Tasks.Task(Of GetDataVehicleChargesResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehiclePremiums", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehiclePremiumsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehiclePremiumsResponsedImvznxydImvznxy))>  _
        Function GetDataVehiclePremiums(ByVal request As GetDataVehiclePremiumsRequest) As GetDataVehiclePremiumsResponse2
        
        ''' <summary>
        ''' Task form of GetDataVehiclePremiums. It completes with GetDataVehiclePremiumsResponse2,
        ''' the same type the blocking member returns, so result handling written for one call style
        ''' fits the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehiclePremiums", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehiclePremiumsResponse")>  _
        Function GetDataVehiclePremiumsAsync(ByVal request As GetDataVehiclePremiumsRequest) As System.Threading.Tasks.Task(Of GetDataVehiclePremiumsResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehiclePurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehiclePurchaseInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataVehiclePurchaseInvoice(ByVal request As GetDataVehiclePurchaseInvoiceRequest) As GetDataVehiclePurchaseInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable form of GetDataVehiclePurchaseInvoice. Its synchronous partner selects the
        ''' XmlSerializer with SupportFaults set. Under that setting, fault details coming back for
        ''' this merged operation are also read with the XmlSerializer rather than the data contract
        ''' serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehiclePurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehiclePurchaseInvoiceResponse")>  _
        Function GetDataVehiclePurchaseInvoiceAsync(ByVal request As GetDataVehiclePurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataVehiclePurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehicleSalesInvoiceResponsedImvznxydImvznxy))>  _
        Function GetDataVehicleSalesInvoice(ByVal request As GetDataVehicleSalesInvoiceRequest) As GetDataVehicleSalesInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetDataVehicleSalesInvoice. The cancel counterpart
        ''' GetCancelDataVehicleSalesInvoice is a separate operation. This member only reaches the
        ''' Action named here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleSalesInvoiceResponse")>  _
        Function GetDataVehicleSalesInvoiceAsync(ByVal request As GetDataVehicleSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetDataVehicleSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferBranch", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferBranchResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferBranchResponsedImvznxydImvznxy))>  _
        Function GetDataVehicleTransferBranch(ByVal request As GetDataVehicleTransferBranchRequest) As GetDataVehicleTransferBranchResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetDataVehicleTransferBranch. GetDataVehicleTransferLocation next to
        ''' it is a separate operation with its own request, result and known type. The two names
        ''' differ only in their last word, so a mix-up compiles only if the request types also
        ''' match, which they do not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferBranch", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferBranchResponse")>  _
        Function GetDataVehicleTransferBranchAsync(ByVal request As GetDataVehicleTransferBranchRequest) As System.Threading.Tasks.Task(Of GetDataVehicleTransferBranchResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferLocation", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferLocationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferLocationResponsedImvznxydImvznxy))>  _
        Function GetDataVehicleTransferLocation(ByVal request As GetDataVehicleTransferLocationRequest) As GetDataVehicleTransferLocationResponse2
        
        ''' <summary>
        ''' Task form of GetDataVehicleTransferLocation, the last operation of the GetData group.
        ''' After it, the Fi operations use known types without the FiModelDataResponse layer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferLocation", ReplyAction:="http://tempuri.org/IVirtualInterface/GetDataVehicleTransferLocationResponse")>  _
        Function GetDataVehicleTransferLocationAsync(ByVal request As GetDataVehicleTransferLocationRequest) As System.Threading.Tasks.Task(Of GetDataVehicleTransferLocationResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiAreaItemList", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiAreaItemListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiAreaItemResponsedImvznxy))>  _
        Function GetFiAreaItemList(ByVal request As GetFiAreaItemListRequest) As GetFiAreaItemListResponse2
        
        ''' <summary>
        ''' Awaitable form of GetFiAreaItemList. Its partner's known type is
        ''' ResponseBaseOfArrayOfFiAreaItemResponsedImvznxy, an array of FiAreaItem directly inside
        ''' the response base, unlike the FiModelDataResponse wrapping of the GetData and
        ''' GetCancelData operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiAreaItemList", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiAreaItemListResponse")>  _
        Function GetFiAreaItemListAsync(ByVal request As GetFiAreaItemListRequest) As System.Threading.Tasks.Task(Of GetFiAreaItemListResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiData", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiDataResponsedImvznxy))>  _
        Function GetFiData(ByVal request As GetFiDataRequest) As GetFiDataResponse2
        
        ''' <summary>
        ''' Task form of GetFiData. Its partner registers
        ''' ResponseBaseOfArrayOfFiDataResponsedImvznxy as a known type, the same one-suffix shape
        ''' as the other three Fi operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiData", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiDataResponse")>  _
        Function GetFiDataAsync(ByVal request As GetFiDataRequest) As System.Threading.Tasks.Task(Of GetFiDataResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiDataHeader", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiDataHeaderResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiDataHeaderResponsedImvznxy))>  _
        Function GetFiDataHeader(ByVal request As GetFiDataHeaderRequest) As GetFiDataHeaderResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetFiDataHeader. It is a separate operation from GetFiData with its
        ''' own Action, request and GetFiDataHeaderResponse2 result. Its partner's known type
        ''' carries an array of FiDataHeader rather than FiData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiDataHeader", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiDataHeaderResponse")>  _
        Function GetFiDataHeaderAsync(ByVal request As GetFiDataHeaderRequest) As System.Threading.Tasks.Task(Of GetFiDataHeaderResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiStatusItemList", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiStatusItemListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiStatusItemResponsedImvznxy))>  _
        Function GetFiStatusItemList(ByVal request As GetFiStatusItemListRequest) As GetFiStatusItemListResponse2
        
        ''' <summary>
        ''' Task form of GetFiStatusItemList, the last of the four Fi operations. Its partner's
        ''' known type is built on FiStatusItem, again with no FiModelDataResponse layer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetFiStatusItemList", ReplyAction:="http://tempuri.org/IVirtualInterface/GetFiStatusItemListResponse")>  _
        Function GetFiStatusItemListAsync(ByVal request As GetFiStatusItemListRequest) As System.Threading.Tasks.Task(Of GetFiStatusItemListResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsPurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsPurchaseInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfPartsPurchaseInvoiceReverseResponsedImvznxydImvznxy))>  _
        Function GetReverseDataPartsPurchaseInvoice(ByVal request As GetReverseDataPartsPurchaseInvoiceRequest) As GetReverseDataPartsPurchaseInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable form of GetReverseDataPartsPurchaseInvoice, the first of three GetReverseData
        ''' operations. Its partner's known type ends in PartsPurchaseInvoiceReverseResponse, which
        ''' ties it to this operation and not to the plain GetDataPartPurchaseInvoice above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsPurchaseInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsPurchaseInvoiceResponse")>  _
        Function GetReverseDataPartsPurchaseInvoiceAsync(ByVal request As GetReverseDataPartsPurchaseInvoiceRequest) As System.Threading.Tasks.Task(Of GetReverseDataPartsPurchaseInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsSalesInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfPartsSalesInvoiceReverseResponsedImvznxydImvznxy))>  _
        Function GetReverseDataPartsSalesInvoice(ByVal request As GetReverseDataPartsSalesInvoiceRequest) As GetReverseDataPartsSalesInvoiceResponse2
        
        ''' <summary>
        ''' Task form of GetReverseDataPartsSalesInvoice. Its partner's known type names
        ''' PartsSalesInvoiceReverse, following the same pattern as the parts purchase operation
        ''' before it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsSalesInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataPartsSalesInvoiceResponse")>  _
        Function GetReverseDataPartsSalesInvoiceAsync(ByVal request As GetReverseDataPartsSalesInvoiceRequest) As System.Threading.Tasks.Task(Of GetReverseDataPartsSalesInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataServiceInvoiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfFiModelDataResponseOfServiceInvoiceReturnResponsedImvznxydImvznxy))>  _
        Function GetReverseDataServiceInvoice(ByVal request As GetReverseDataServiceInvoiceRequest) As GetReverseDataServiceInvoiceResponse2
        
        ''' <summary>
        ''' Awaitable twin of GetReverseDataServiceInvoice. Its partner's known type says
        ''' ServiceInvoiceReturn where the two other reverse operations say Reverse. That type name
        ''' belongs to the serializer setup and cannot be changed to match the others without also
        ''' changing the type it names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetReverseDataServiceInvoice", ReplyAction:="http://tempuri.org/IVirtualInterface/GetReverseDataServiceInvoiceResponse")>  _
        Function GetReverseDataServiceInvoiceAsync(ByVal request As GetReverseDataServiceInvoiceRequest) As System.Threading.Tasks.Task(Of GetReverseDataServiceInvoiceResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/UpdateStatus", ReplyAction:="http://tempuri.org/IVirtualInterface/UpdateStatusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ResponseBaseOfArrayOfUpdateDataResponsedImvznxy))>  _
        Function UpdateStatus(ByVal request As UpdateStatusRequest) As UpdateStatusResponse2
        
        ''' <summary>
        ''' Task form of UpdateStatus, the only operation here whose name does not begin with Get.
        ''' Its partner's known type is ResponseBaseOfArrayOfUpdateDataResponsedImvznxy. Like every
        ''' other Task member, it reports failures through the returned task rather than by throwing
        ''' at the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/UpdateStatus", ReplyAction:="http://tempuri.org/IVirtualInterface/UpdateStatusResponse")>  _
        Function UpdateStatusAsync(ByVal request As UpdateStatusRequest) As System.Threading.Tasks.Task(Of UpdateStatusResponse2)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCustomerData", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCustomerDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServiceResponseBaseOfArrayOfCustomerDataResponseWTUmGHoB))>  _
        Function GetCustomerData(ByVal request As GetCustomerDataRequest) As GetCustomerDataResponse1
        
        ''' <summary>
        ''' Awaitable form of GetCustomerData. Its partner's known type is built on
        ''' ServiceResponseBaseOf rather than the ResponseBaseOf used by every other operation in
        ''' the contract. The result type ends in 1, as with GetDataJournalResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVirtualInterface/GetCustomerData", ReplyAction:="http://tempuri.org/IVirtualInterface/GetCustomerDataResponse")>  _
        Function GetCustomerDataAsync(ByVal request As GetCustomerDataRequest) As System.Threading.Tasks.Task(Of GetCustomerDataResponse1)
        
    End Interface
End Namespace
