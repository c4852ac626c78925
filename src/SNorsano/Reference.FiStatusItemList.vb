' Holds the result of a status-item list call: an array of status items, a recall flag, keyed
' messages and a status. XmlSerializer reads and writes these as elements in the fixed order 0 to
' 3. Every property setter raises PropertyChanged with the property's name, so bound views refresh
' on each assignment. The derived response type adds no members and only gives the same shape its
' own XML type name and namespace.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel


Namespace SNorsano

    ''' <summary>
    ''' XmlInclude tells the serializer about the derived response class, so an instance of it can
    ''' be handled where this base type is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFiStatusItemListResponse1))>  _
    Public Class ResponseBaseOfArrayOfFiStatusItemResponsedImvznxy
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dataField() As FiStatusItemResponse
        
        Private isReCallServiceField As Boolean
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention: while false, IsReCallService is left out
        ''' on write. On read, it becomes true only when the element is present, which lets a false
        ''' value be told apart from an absent one.
        ''' </summary>
        Private isReCallServiceFieldSpecified As Boolean
        
        Private messagesField() As KeyAndMessagePair
        
        Private statusField As ServiceResponseStatus
        
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable makes a Nothing array be written as a nil element instead of being dropped.
        ''' The array items use a namespace different from the one on this class's XML type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>  _
        Public Property Data() As FiStatusItemResponse()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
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
        ''' XmlIgnore keeps this flag out of the XML, yet the serializer still consults it by name
        ''' for IsReCallService.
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
        
        ''' <summary>
        ''' Has the same role for Status that IsReCallServiceSpecified has for IsReCallService.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event. Copying
            ' it first means a handler removed by another thread after the check cannot leave a
            ' Nothing delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' TypeName maps the response element's XML name onto this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="GetFiStatusItemListResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>  _
    Public Class GetFiStatusItemListResponse1
        Inherits ResponseBaseOfArrayOfFiStatusItemResponsedImvznxy
    End Class
End Namespace
