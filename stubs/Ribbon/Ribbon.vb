' Stand-in for the ribbon control library: the Ribbon control, built from a ToolStrip with the
' orb menu and the quick-access items, over a TabControl with one page a RibbonTab.
Imports System.Collections.Generic
Imports System.Drawing

Namespace System.Windows.Forms

    Public Class RibbonOrbDropDown
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TabIndex As Integer
        Public Property BorderRoundness As Integer
        Public ReadOnly Property MenuItems As New List(Of RibbonItem)
        Public ReadOnly Property OptionItems As New List(Of RibbonItem)
    End Class

    Public Class Ribbon
        Inherits Control

        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public ReadOnly Property OrbDropDown As New RibbonOrbDropDown
        Public ReadOnly Property QuickAcessToolbar As New RibbonQuickAccessToolbar
        Public Property OrbImage As Image
        Public Property Minimized As Boolean
        Public Property TabSpacing As Integer

        ' The designer fills the collections before it sets the items' properties, so the
        ' controls are built when the ribbon is first shown.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Tabs, panels and items are read only here, and only once, so any added after the
            ' ribbon is first shown never appear in this stub. The library's ribbon lays itself
            ' out again when its collections change.
            Dim top_strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
            Dim orb As New ToolStripDropDownButton(Nothing, OrbImage)
            For Each item As RibbonItem In OrbDropDown.MenuItems
                item.AddTo(orb.DropDownItems, True)
            Next
            orb.DropDownItems.Add(New ToolStripSeparator())
            For Each item As RibbonItem In OrbDropDown.OptionItems
                item.AddTo(orb.DropDownItems, True)
            Next
            top_strip.Items.Add(orb)
            QuickAcessToolbar.AddTo(top_strip.Items, False)

            Dim pages As New TabControl With {.Dock = DockStyle.Fill}
            For Each tab As RibbonTab In Tabs
                Dim strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden,
                    .LayoutStyle = ToolStripLayoutStyle.Flow}
                For Each panel As RibbonPanel In tab.Panels
                    If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                    Dim heading As New ToolStripLabel(panel.Text)
                    heading.Font = New Font(heading.Font, FontStyle.Bold)
                    strip.Items.Add(heading)
                    For Each item As RibbonItem In panel.Items
                        item.AddTo(strip.Items, False)
                    Next
                Next
                Dim page As New TabPage(tab.Text)
                page.Controls.Add(strip)
                pages.TabPages.Add(page)
            Next
            Controls.Add(pages)
            Controls.Add(top_strip)
        End Sub
    End Class

End Namespace
