' Stand-in for the ribbon control library: the ribbon's items, each shown as a standard
' ToolStrip item. Properties that only shape the real ribbon's look are kept and change nothing.
Imports System.Collections.Generic
Imports System.Drawing

Namespace System.Windows.Forms

    Public Enum RibbonArrowDirection
        Up
        Down
        Right
        Left
    End Enum

    Public Enum RibbonButtonStyle
        Normal
        DropDown
        SplitDropDown
    End Enum

    Public Enum RibbonElementSizeMode
        None
        Overflow
        Compact
        Medium
        Large
        DropDown
    End Enum

    Public Class RibbonItem
        Private m_Text As String
        Private m_Image As Image
        ' The ToolStrip item that shows this one, once the ribbon has been built.
        Protected ToolItem As ToolStripItem

        Public Property Tag As Object
        Public Property AltKey As String
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipImage As Image
        Public Property MinSizeMode As RibbonElementSizeMode
        Public Property MaxSizeMode As RibbonElementSizeMode

        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return m_Text
            End Get
            Set(ByVal value As String)
                m_Text = value
                ShowState()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return m_Image
            End Get
            Set(ByVal value As Image)
                m_Image = value
                ShowState()
            End Set
        End Property

        ' Adds the ToolStrip items that show this item; inMenu is True inside a drop-down.
        Friend Overridable Sub AddTo(ByVal items As ToolStripItemCollection, ByVal inMenu As Boolean)
        End Sub

        Protected Overridable Sub ShowState()
            If ToolItem Is Nothing Then Return
            ' Only Text and Image reach the shown item. ToolTip, ToolTipTitle and ToolTipImage are
            ' stored but never shown in this stub, while the library's items show them in a
            ' tooltip on hover.
            ToolItem.Text = m_Text
            ToolItem.Image = m_Image
        End Sub

        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem

        ' In a drop-down, a separator with a Text is a heading.
        Friend Overrides Sub AddTo(ByVal items As ToolStripItemCollection, ByVal inMenu As Boolean)
            If inMenu AndAlso Not String.IsNullOrEmpty(Text) Then
                ToolItem = New ToolStripLabel(Text)
                ToolItem.Font = New Font(ToolItem.Font, FontStyle.Bold)
            Else
                ToolItem = New ToolStripSeparator()
            End If
            items.Add(ToolItem)
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem
        Private m_Checked As Boolean
        Private m_SmallImage As Image

        Public Property CheckOnClick As Boolean
        Public Property Style As RibbonButtonStyle
        Public Property DropDownArrowDirection As RibbonArrowDirection
        Public Property DropDownArrowSize As Size
        Public ReadOnly Property DropDownItems As New List(Of RibbonItem)

        Public Property Checked As Boolean
            Get
                Return m_Checked
            End Get
            Set(ByVal value As Boolean)
                m_Checked = value
                ShowState()
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return m_SmallImage
            End Get
            Set(ByVal value As Image)
                m_SmallImage = value
                ShowState()
            End Set
        End Property

        Friend Overrides Sub AddTo(ByVal items As ToolStripItemCollection, ByVal inMenu As Boolean)
            Dim menu_items As ToolStripItemCollection = Nothing
            If inMenu Then
                Dim menu_item As New ToolStripMenuItem()
                menu_items = menu_item.DropDownItems
                ToolItem = menu_item
            ElseIf Style = RibbonButtonStyle.Normal Then
                ToolItem = New ToolStripButton()
            Else
                ' A split button shows as a drop-down button too: Mono's split buttons don't open.
                Dim drop_down As New ToolStripDropDownButton()
                menu_items = drop_down.DropDownItems
                ToolItem = drop_down
            End If
            AddHandler ToolItem.Click, Sub() OnClick()
            If Style <> RibbonButtonStyle.Normal Then
                For Each item As RibbonItem In DropDownItems
                    item.AddTo(menu_items, True)
                Next
            End If
            ToolItem.Tag = Me
            ShowState()
            items.Add(ToolItem)
        End Sub

        Protected Overrides Sub ShowState()
            MyBase.ShowState()
            If ToolItem Is Nothing Then Return
            ' The stub always shows Image when one is set and falls back to SmallImage only when
            ' it is not. The library picks between the two by the button's size mode.
            If ToolItem.Image Is Nothing Then ToolItem.Image = m_SmallImage
            If TypeOf ToolItem Is ToolStripButton Then DirectCast(ToolItem, ToolStripButton).Checked = m_Checked
            If TypeOf ToolItem Is ToolStripMenuItem Then DirectCast(ToolItem, ToolStripMenuItem).Checked = m_Checked
        End Sub

        Protected Overrides Sub OnClick()
            If CheckOnClick Then Checked = Not Checked
            MyBase.OnClick()
        End Sub
    End Class

    Public Class RibbonOrbMenuItem
        Inherits RibbonButton
    End Class

    Public Class RibbonOrbOptionButton
        Inherits RibbonButton
    End Class

    ' A group shows its items in place.
    Public Class RibbonItemGroup
        Inherits RibbonItem

        Public ReadOnly Property Items As New List(Of RibbonItem)

        Friend Overrides Sub AddTo(ByVal items As ToolStripItemCollection, ByVal inMenu As Boolean)
            For Each item As RibbonItem In Me.Items
                item.AddTo(items, inMenu)
            Next
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Inherits RibbonItemGroup
    End Class

    ' A button list shows its buttons in place.
    Public Class RibbonButtonList
        Inherits RibbonItem

        Public ReadOnly Property Buttons As New List(Of RibbonButton)
        Public Property ButtonsSizeMode As RibbonElementSizeMode
        Public Property FlowToBottom As Boolean
        Public Property ItemsSizeInDropwDownMode As Size
        Public Property ItemsWideInLargeMode As Integer

        Friend Overrides Sub AddTo(ByVal items As ToolStripItemCollection, ByVal inMenu As Boolean)
            For Each button As RibbonButton In Buttons
                button.AddTo(items, inMenu)
            Next
        End Sub
    End Class

    Public Class RibbonPanel
        Public Property Text As String
        Public Property Tag As Object
        Public Property Image As Image
        Public ReadOnly Property Items As New List(Of RibbonItem)
    End Class

    Public Class RibbonTab
        Public Property Text As String
        Public Property Tag As Object
        Public ReadOnly Property Panels As New List(Of RibbonPanel)
    End Class

End Namespace
