' Stands in for the DevExpress.XtraEditors controls (form, label, group box, text and date editors) of the DevExpress WinForms suite.

Namespace DevExpress.XtraEditors

    ''' <summary>A Form whose IconOptions.Image becomes its icon and whose bar managers get the shortcut keys first.</summary>
    Public Class XtraForm
        Inherits Form

        Friend ReadOnly BarManagers As New List(Of XtraBars.BarManager)

        Public Sub New()
            IconOptions = New FormIconOptions(Me)
        End Sub

        Public ReadOnly Property IconOptions As FormIconOptions

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            For Each manager In BarManagers
                If manager.ProcessShortcut(keyData) Then Return True
            Next
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    Public Class FormIconOptions
        Inherits Utils.ImageOptions

        Private ReadOnly _form As Form

        Friend Sub New(form As Form)
            _form = form
        End Sub

        Public Overrides Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                If value IsNot Nothing Then _form.Icon = Icon.FromHandle(New Bitmap(value).GetHicon())
            End Set
        End Property
    End Class

    Friend Module EditorFocus
        ''' <summary>Moves the focus to the next control of the form, as Tab does.</summary>
        Function MoveNext(control As Control) As Boolean
            Dim form = control.FindForm()
            Return form IsNot Nothing AndAlso form.SelectNextControl(control, True, True, True, True)
        End Function
    End Module

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' The caption image is stored but never drawn, unlike DevExpress, which shows it in the
        ''' group caption.
        ''' </summary>
        Public ReadOnly Property CaptionImageOptions As New Utils.ImageOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        ''' <summary>
        ''' This editor never reads Properties, so a mask or display format set on it changes
        ''' neither what the box accepts nor what it shows, unlike DevExpress TextEdit.
        ''' </summary>
        Public ReadOnly Property Properties As New Repository.RepositoryItemTextEdit
        Public Property EnterMoveNextControl As Boolean

        ''' <summary>
        ''' The value is held only as Text, so reading it gives back a string even after a number or
        ''' date was set, whereas DevExpress TextEdit returns the assigned object.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso keyData = Keys.Enter AndAlso MoveNext(Me) Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

    ''' <summary>A date picker whose EditValue is a Date, or Nothing while its check box is cleared (empty).</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Public ReadOnly Property Properties As New Repository.RepositoryItemDateEdit
        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            ShowCheckBox = True
            Checked = False
            Format = DateTimePickerFormat.Short
            AddHandler Properties.Changed, AddressOf ApplyMask
        End Sub

        Public Property EditValue As Object
            Get
                ' Only the date part of Value comes back, so a time given through EditValue is
                ' lost, whereas DevExpress DateEdit keeps the full DateTime.
                If Checked Then Return Value.Date
                Return Nothing
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Checked = False
                Else
                    Me.Value = CDate(value)
                    Checked = True
                End If
            End Set
        End Property

        ''' <summary>A mask such as "dd.MM.yyyy" becomes the display format; "d" (or none) is the short date.</summary>
        Private Sub ApplyMask(sender As Object, e As EventArgs)
            Dim mask = Convert.ToString(Properties.MaskSettings.Get("mask"))
            If mask = "" OrElse mask = "d" Then
                Format = DateTimePickerFormat.Short
            Else
                CustomFormat = mask
                Format = DateTimePickerFormat.Custom
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso keyData = Keys.Enter AndAlso MoveNext(Me) Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Editor settings; EndInit tells the owning editor to apply them.</summary>
    Public Class RepositoryItemTextEdit
        Implements ISupportInitialize

        Friend Event Changed As EventHandler

        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public ReadOnly Property EditFormat As New Utils.FormatInfo
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

    Public Class MaskProperties
        Public Property BeepOnError As Boolean
    End Class

    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)

        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub

        Public Function [Get](name As String) As Object
            Dim value As Object = Nothing
            _values.TryGetValue(name, value)
            Return value
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Combo
        DropDown
        Up
        Down
    End Enum

    Public Class EditorButtonImageOptions
        Inherits Utils.ImageOptions
    End Class

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As Utils.KeyShortcut,
                       appearance As Utils.AppearanceObject, appearanceHovered As Utils.AppearanceObject,
                       appearancePressed As Utils.AppearanceObject, appearanceDisabled As Utils.AppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, toolTipAnchor As Utils.ToolTipAnchor)
            Me.Kind = kind
            Me.Caption = caption
            Me.Enabled = enabled
            Me.Visible = visible
            Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property ImageOptions As EditorButtonImageOptions
        Public Property Shortcut As Utils.KeyShortcut
    End Class

End Namespace
