' Defines a response envelope made of a Data array, an IsReCallService flag, a Messages array and
' a Status, with GetDataEDefterResponse1 adding only its own XML type name on top of it.
' IsReCallService and Status follow the ...Specified pattern, so each is written only when its
' flag is True. Every setter stores its value first and then raises PropertyChanged with the
' property's name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SNorsano
    ''' <summary>
    ''' XmlInclude lets XmlSerializer write and read GetDataEDefterResponse1 wherever this base type
    ''' is declared, marking such elements with xsi:type.
    ''' </summary>
    <Serializable(),
    XmlInclude(GetType(GetDataEDefterResponse1)),
    Global.System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9037.0"),
    DebuggerStepThrough(),
    DesignerCategory("code"),
    XmlType([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.Core")>
    Public Class ResponseBaseOfArrayOfFiModelDataResponseOfEDefterResponsedImvznxydImvznxy
        Implements INotifyPropertyChanged

        Private dataField() As FiModelDataResponseOfEDefterResponsedImvznxy
        Private isReCallServiceField As Boolean
        Private isReCallServiceFieldSpecified As Boolean
        Private messagesField() As KeyAndMessagePair
        Private statusField As ServiceResponseStatus
        Private statusFieldSpecified As Boolean

        ''' <summary>
        ''' The Data wrapper element takes this class's namespace, but each item inside it is placed
        ''' in the namespace given by XmlArrayItem. IsNullable makes a Nothing array go out as a nil
        ''' wrapper, while an empty array goes out as an empty wrapper with no items.
        ''' </summary>
        <XmlArray(IsNullable:=True, Order:=0),
        XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.Response")>
        Public Property Data() As FiModelDataResponseOfEDefterResponsedImvznxy()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' IsReCallService is written only when IsReCallServiceSpecified is True. As a result, a
        ''' False value with the flag set and a missing element read back differently, even though
        ''' both leave the Boolean False.
        ''' </summary>
        <XmlElement(Order:=1)>
        Public Property IsReCallService() As Boolean
            Get
                Return Me.isReCallServiceField
            End Get
            Set
                Me.isReCallServiceField = value
                Me.RaisePropertyChanged("IsReCallService")
            End Set
        End Property

        <XmlIgnore()>
        Public Property IsReCallServiceSpecified() As Boolean
            Get
                Return Me.isReCallServiceFieldSpecified
            End Get
            Set
                Me.isReCallServiceFieldSpecified = value
                Me.RaisePropertyChanged("IsReCallServiceSpecified")
            End Set
        End Property

        <XmlArray(IsNullable:=True, Order:=2)>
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
        ''' Status is written only when StatusSpecified is True, so assigning Status alone sends
        ''' nothing.
        ''' </summary>
        <XmlElement(Order:=3)>
        Public Property Status() As ServiceResponseStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property

        <XmlIgnore()>
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("StatusSpecified")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' TypeName gives the XML type the name GetDataEDefterResponse in the MethodReponse namespace
    ''' regardless of the class name, so renaming the class leaves the XML name unchanged. All
    ''' members come from the base class.
    ''' </summary>
    <Serializable(),
    Global.System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9037.0"),
    DebuggerStepThrough(),
    DesignerCategory("code"),
    XmlType(TypeName:="GetDataEDefterResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/DMSOnCloud.Model.FI.Services.MethodReponse")>
    Public Class GetDataEDefterResponse1
        Inherits ResponseBaseOfArrayOfFiModelDataResponseOfEDefterResponsedImvznxydImvznxy
    End Class
End Namespace
