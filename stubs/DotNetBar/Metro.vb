' Stand-in for DevComponents DotNetBar, which no registry serves: the Metro form, ribbon and
' status bar that iBrowser's forms use, on plain Windows Forms. Written from iBrowser's callers.
Namespace DevComponents.DotNetBar.Metro

    Public Class MetroForm
        Inherits Form
    End Class

    ''' <summary>
    ''' The ribbon: its Items and QuickToolbarItems show along its top row, and the checked tab's
    ''' panel fills the room below it.
    ''' </summary>
    Public Class MetroShell
        Inherits Bar

        Public Sub New()
            QuickToolbarItems = New SubItemsCollection(AddressOf AddView)
        End Sub

        Public ReadOnly Property QuickToolbarItems As SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public ReadOnly Property SystemText As New SystemText()
        Public Property HelpButtonText As String
        Public Property KeyTipsFont As Font
        Public Property TabStripFont As Font

        Protected Overrides ReadOnly Property ShownItems As IEnumerable(Of BaseItem)
            Get
                Return Items.Concat(QuickToolbarItems)
            End Get
        End Property

        Protected Overrides ReadOnly Property RowHeight As Integer
            Get
                Return 26
            End Get
        End Property

        ''' <summary>
        ''' The room below the top row, which the docked panels fill.
        ''' </summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, RowHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - RowHeight))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The texts of the ribbon's own menus and dialogs, kept as they are set.
    ''' </summary>
    Public Class SystemText
        Public Property MaximizeRibbonText As String
        Public Property MinimizeRibbonText As String
        Public Property QatAddItemText As String
        Public Property QatCustomizeMenuLabel As String
        Public Property QatCustomizeText As String
        Public Property QatDialogAddButton As String
        Public Property QatDialogCancelButton As String
        Public Property QatDialogCaption As String
        Public Property QatDialogCategoriesLabel As String
        Public Property QatDialogOkButton As String
        Public Property QatDialogPlacementCheckbox As String
        Public Property QatDialogRemoveButton As String
        Public Property QatPlaceAboveRibbonText As String
        Public Property QatPlaceBelowRibbonText As String
        Public Property QatRemoveItemText As String
    End Class

    Public Class MetroStatusBar
        Inherits Bar

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property ContainerControlProcessDialogKey As Boolean
    End Class

    Public Class MetroTabPanel
        Inherits Panel

        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        Public ReadOnly Property StyleMouseOver As New ElementStyle()
    End Class

    ''' <summary>
    ''' A ribbon tab: a click checks it, which shows its Panel and unchecks and hides the other tabs'.
    ''' </summary>
    Public Class MetroTabItem
        Inherits ButtonItem
        Private _checked As Boolean
        Private _panel As MetroTabPanel

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                _checked = value
                View.Font = New Font(View.Font, If(value, FontStyle.Bold, FontStyle.Regular))
                If value AndAlso ContainerBar IsNot Nothing Then
                    For Each other In ContainerBar.Items.OfType(Of MetroTabItem)().Where(Function(t) t IsNot Me)
                        other.Checked = False
                    Next
                End If
                If _panel IsNot Nothing Then _panel.Visible = value
            End Set
        End Property

        Public Property Panel As MetroTabPanel
            Get
                Return _panel
            End Get
            Set(ByVal value As MetroTabPanel)
                _panel = value
                _panel.Visible = _checked
            End Set
        End Property

        Protected Friend Overrides Sub OnClick()
            Checked = True
            MyBase.OnClick()
        End Sub
    End Class

    ''' <summary>
    ''' The ribbon's application button: with AutoExpandOnClick a click opens its SubItems as a
    ''' menu, whose entries click those items.
    ''' </summary>
    Public Class MetroAppButton
        Inherits ButtonItem

        Public Property AutoExpandOnClick As Boolean
        Public Property CanCustomize As Boolean
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ShowSubItems As Boolean

        Protected Friend Overrides Sub OnClick()
            If AutoExpandOnClick Then
                If View.ContextMenuStrip IsNot Nothing Then View.ContextMenuStrip.Dispose()
                View.ContextMenuStrip = New ContextMenuStrip()
                For Each item In SubItems.Where(Function(i) i.Visible)
                    View.ContextMenuStrip.Items.Add(item.Text, Nothing, Sub() item.OnClick()).Name = item.Name
                Next
                View.ContextMenuStrip.Show(View, 0, View.Height)
            End If
            MyBase.OnClick()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>
    ''' The two colours the Metro look is made from, kept as they are given.
    ''' </summary>
    Public Class MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color

        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class
End Namespace
