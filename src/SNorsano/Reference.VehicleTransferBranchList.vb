' An XML-serializable response envelope for a vehicle transfer branch data request, holding an
' array of data items, a recall flag, messages and a status. Each property setter stores its
' backing field and then raises PropertyChanged. The Order values fix the XML element sequence at
' 0 to 3. GetDataVehicleTransferBranchResponse1 adds no members and only gives the same shape
' another XML type name and namespace; the XmlInclude on the base lets XmlSerializer accept that
' derived type where the base is expected.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDataVehicleTransferBranchResponse1))>  _
    Partial Public Class ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferBranchResponsedImvznxydImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written inside a nillable array wrapper, so a Nothing array is written as an xsi:nil
        ''' element rather than left out. Its items use the response namespace given by
        ''' XmlArrayItem, not the class namespace.
        ''' </summary>
        Private dataField() As FiModelDataResponseOfVehicleTransferBranchResponsedImvznxy
        
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes IsReCallService only while this flag is True, and sets it to True
        ''' when the element is read. Since it starts False, setting IsReCallService alone leaves
        ''' the element out of the output.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        Private messagesField() As KeyAndMessagePair
        
        Private statusField As ServiceResponseStatus
        
        ''' <summary>
        ''' Works for Status the way isReCallServiceFieldSpecified works for IsReCallService, so an
        ''' unset flag drops Status from the XML whatever its value.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiModelDataResponseOfVehicleTransferBranchResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                ' Raised after the field is assigned, so handlers that read Data see the new
                ' array. The name string must match the property name exactly for bound listeners
                ' to react.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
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
        ''' XmlIgnore keeps this flag out of the XML, while its name ending in Specified still links
        ''' it to IsReCallService during serialization.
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
        ''' Nillable like Data, so a Nothing array is written as xsi:nil. Its items take the class
        ''' namespace, because no XmlArrayItem namespace is given.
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
        ''' The implicit PropertyChangedEvent field behind this event is what RaisePropertyChanged
        ''' reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied to a local before the test, so a subscriber removed between
            ' the test and the call cannot make the invoke fail on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Sends Me as the sender, so a shared handler can tell which response instance
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetDataVehicleTransferBranchResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodR"& _ 
        "eponse")>  _
    Partial Public Class GetDataVehicleTransferBranchResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfVehicleTransferBranchResponsedImvznxydImvznxy
    End Class
    
End Namespace
