' Stands in for the DevExpress.Utils and DevExpress.Data types of the DevExpress WinForms controls.

Namespace DevExpress.Utils

    Public Enum ToolTipAnchor
        [Default]
        [Object]
        Cursor
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType = FormatType.None
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class ImageOptions
        Public Overridable Property Image As Image
        Public Property LargeImage As Image
    End Class

    ''' <summary>
    ''' Only the font and fore-colour flags exist here, and AppearanceObject below keeps only Font
    ''' and ForeColor; the DevExpress classes also have back colour, border colour and text options,
    ''' each with its own Use flag.
    ''' </summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    ''' <summary>Font and colour of a control; the owner applies them when Changed is raised.</summary>
    Public Class AppearanceObject
        Private _font As Font
        Private _foreColor As Color

        Public Event Changed As EventHandler
        Public ReadOnly Property Options As New AppearanceOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = True
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                Options.UseForeColor = True
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

End Namespace

Namespace DevExpress.Data

    ''' <summary>Action is Add or Remove for one row (ControllerRow), Refresh for the whole list (ControllerRow -1).</summary>
    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        Public Sub New(action As System.ComponentModel.CollectionChangeAction, controllerRow As Integer)
            Me.Action = action
            Me.ControllerRow = controllerRow
        End Sub

        Public ReadOnly Property Action As System.ComponentModel.CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class

End Namespace
