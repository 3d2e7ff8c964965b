' Stand-in for DevComponents DotNetBar, which no registry serves: the bar items that iBrowser's
' forms use, each shown by a plain Windows Forms control. Written from iBrowser's callers.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' The items of a bar or of another item; hands each added item to its owner.
    ''' </summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly added As Action(Of BaseItem)

        Friend Sub New(ByVal added As Action(Of BaseItem))
            Me.added = added
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each newItem In items
                Add(newItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            If added IsNot Nothing Then added(item)
        End Sub
    End Class

    ''' <summary>
    ''' The common base of the items. View is the control that shows the item in its bar; a click
    ''' on it raises the item's Click.
    ''' </summary>
    Public Class BaseItem
        Inherits Component
        Friend ReadOnly View As Control
        Friend ContainerBar As Bar
        Private _name As String
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Protected Sub New(ByVal view As Control)
            Me.View = view
            AddHandler view.Click, Sub() OnClick()
        End Sub

        Public ReadOnly Property SubItems As New SubItemsCollection(Nothing)
        Public Property Stretch As Boolean
        Public Property MenuVisibility As eMenuVisibility

        ''' <summary>
        ''' The width the item keeps in its bar; 0 fits what it shows.
        ''' </summary>
        Public Property Width As Integer

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
                If View IsNot Nothing Then View.Name = value
            End Set
        End Property

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                ShowFace()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' The width the item takes in a bar: Width, or what fits its image or text.
        ''' </summary>
        Friend Function FitWidth() As Integer
            If Width > 0 Then Return Width
            Dim button = TryCast(View, ButtonBase)
            If button IsNot Nothing AndAlso button.Image IsNot Nothing Then Return button.Image.Width + 12
            Return TextRenderer.MeasureText(View.Text, View.Font).Width + 12
        End Function

        ''' <summary>
        ''' Puts what the item shows on its control.
        ''' </summary>
        Protected Overridable Sub ShowFace()
            If View IsNot Nothing Then View.Text = _text
        End Sub

        Protected Friend Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' A button showing its Image, or its Text when it has none; its Shortcuts click it (see Bar).
    ''' </summary>
    Public Class ButtonItem
        Inherits BaseItem
        Private Shared ReadOnly Tips As New ToolTip()
        Private _image As Image

        Public Sub New()
            MyBase.New(New Button() With {.FlatStyle = FlatStyle.Flat})
        End Sub

        Public ReadOnly Property Shortcuts As New List(Of eShortcut)

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                CType(View, Button).Image = value
                ShowFace()
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return Tips.GetToolTip(View)
            End Get
            Set(ByVal value As String)
                Tips.SetToolTip(View, value)
            End Set
        End Property

        Protected Overrides Sub ShowFace()
            View.Text = If(_image Is Nothing, Text, "")
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New Label() With {.TextAlign = ContentAlignment.MiddleLeft})
        End Sub
    End Class

    Public Class TextBoxItem
        Inherits BaseItem

        Public Event KeyDown As KeyEventHandler

        Public Sub New()
            MyBase.New(New TextBox())
            AddHandler View.KeyDown, Sub(sender, e) RaiseEvent KeyDown(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return View.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return CType(View, TextBox).TextAlign
            End Get
            Set(ByVal value As HorizontalAlignment)
                CType(View, TextBox).TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' Here the three watermark settings are only stored and nothing draws them on the TextBox,
        ''' unlike DotNetBar, whose TextBoxItem shows WatermarkText in the box while it is empty.
        ''' </summary>
        Public Property WatermarkColor As Color
        Public Property WatermarkFont As Font
        Public Property WatermarkText As String
    End Class

    ''' <summary>
    ''' An on/off switch showing OnText or OffText; a click flips Value.
    ''' </summary>
    Public Class SwitchButtonItem
        Inherits BaseItem
        Private _value As Boolean
        Private _onText As String
        Private _offText As String

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New(New Button() With {.FlatStyle = FlatStyle.Flat})
        End Sub

        Public Property ButtonHeight As Integer

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(ByVal value As String)
                _onText = value
                ShowFace()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(ByVal value As String)
                _offText = value
                ShowFace()
            End Set
        End Property

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(ByVal value As Boolean)
                If value = _value Then Return
                _value = value
                ShowFace()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub ShowFace()
            View.Text = If(_value, _onText, _offText)
        End Sub

        Protected Friend Overrides Sub OnClick()
            Value = Not Value
            MyBase.OnClick()
        End Sub
    End Class

    Public Class ProgressBarItem
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New ProgressBar())
        End Sub

        Public Property Maximum As Integer
            Get
                Return CType(View, ProgressBar).Maximum
            End Get
            Set(ByVal value As Integer)
                CType(View, ProgressBar).Maximum = value
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return CType(View, ProgressBar).Value
            End Get
            Set(ByVal value As Integer)
                CType(View, ProgressBar).Value = value
            End Set
        End Property

        Public ReadOnly Property BackStyle As New ElementStyle()
        Public Property ChunkGradientAngle As Single
        Public Property RecentlyUsed As Boolean
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem

        Public Property AllowItemResize As Boolean
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem

        Public Property BeginGroup As Boolean
    End Class
End Namespace
