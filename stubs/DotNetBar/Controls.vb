' Stand-in for DevComponents DotNetBar, which no registry serves: the bar, the controls and the
' look settings that iBrowser's forms use, on plain Windows Forms. Written from iBrowser's callers.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A strip showing its Items in order, left to right; the items with Stretch share the room
    ''' left. While its form is the active one, a ButtonItem's shortcut key clicks that item.
    ''' </summary>
    Public Class Bar
        Inherits Control
        Implements ISupportInitialize
        Private shortcutForm As Form

        Public Sub New()
            Items = New SubItemsCollection(AddressOf AddView)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public Property AntiAlias As Boolean
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        ''' <summary>
        ''' The items shown along the bar, in order.
        ''' </summary>
        Protected Overridable ReadOnly Property ShownItems As IEnumerable(Of BaseItem)
            Get
                Return Items
            End Get
        End Property

        ''' <summary>
        ''' The height of the row of items.
        ''' </summary>
        Protected Overridable ReadOnly Property RowHeight As Integer
            Get
                Return ClientSize.Height
            End Get
        End Property

        Protected Sub AddView(ByVal item As BaseItem)
            item.ContainerBar = Me
            If item.View IsNot Nothing Then Controls.Add(item.View)
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim shown = ShownItems.Where(Function(i) i.View IsNot Nothing AndAlso i.Visible).ToList()
            Dim widths = shown.Select(Function(i) If(i.Stretch, 0, i.FitWidth())).ToList()
            Dim stretched = Math.Max(1, shown.Where(Function(i) i.Stretch).Count())
            Dim room = Math.Max(0, ClientSize.Width - widths.Sum())
            Dim x = 0
            SuspendLayout()
            For n = 0 To shown.Count - 1
                Dim width = If(shown(n).Stretch, room \ stretched, widths(n))
                shown(n).View.SetBounds(x, 0, width, RowHeight)
                x += width
            Next
            ResumeLayout(False)
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim form = FindForm()
            If form Is Nothing OrElse form Is shortcutForm Then Return
            shortcutForm = form
            form.KeyPreview = True
            AddHandler form.KeyDown, AddressOf FormKeyDown
        End Sub

        Private Sub FormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Dim item = Items.OfType(Of ButtonItem)().FirstOrDefault(Function(i) i.Shortcuts.Contains(CType(e.KeyData, eShortcut)))
            If item Is Nothing Then Return
            e.Handled = True
            item.OnClick()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property ImageFixedSize As Size
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>
    ''' The look settings of a control or item, kept as they are set.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    Public Class StyleManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    Public Enum eDotNetBarStyle
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    ''' <summary>
    ''' The shortcut keys, as the Keys values a KeyDown reports.
    ''' </summary>
    Public Enum eShortcut
        F1 = Keys.F1
        F2 = Keys.F2
        F12 = Keys.F12
        CtrlB = Keys.Control Or Keys.B
        CtrlF = Keys.Control Or Keys.F
        CtrlH = Keys.Control Or Keys.H
        CtrlP = Keys.Control Or Keys.P
        CtrlS = Keys.Control Or Keys.S
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle()
        Public Property WatermarkFont As Font
        Public Property WatermarkText As String
    End Class
End Namespace
