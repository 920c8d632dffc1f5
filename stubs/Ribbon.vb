' Stand-in for the DevComponents.DotNetBar library: the ribbon form and the ribbon's controls,
' put together from plain Windows Forms controls. LicenseKey is kept as given and unlocks nothing.
Namespace DevComponents.DotNetBar

    Public Class Office2007RibbonForm
        Inherits Form
    End Class

    ' Across its top: the quick toolbar items, a header for each tab and, while TabGroupsVisible,
    ' the title of each tab group; below them the panel of the checked tab.
    Public Class RibbonControl
        Inherits Control
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property QuickToolbarItems As New List(Of BaseItem)
        Public ReadOnly Property TabGroups As New List(Of RibbonTabItemGroup)
        Public Property TabGroupsVisible As Boolean
        Public Property TabGroupHeight As Integer
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCreateControl()
            Dim strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .WrapContents = False}
            For Each item In QuickToolbarItems.Concat(Items)
                strip.Controls.Add(item.CreateControl())
            Next
            If TabGroupsVisible Then
                For Each group In TabGroups
                    strip.Controls.Add(New Label With {.Name = group.Name, .Text = group.GroupTitle, .AutoSize = True})
                Next
            End If
            Controls.Add(strip)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    ' Shows its items, with its Text as the bar's title below them.
    Public Class RibbonBar
        Inherits Control
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle
        Public Property AutoOverflowEnabled As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LicenseKey As String
        Public Property ResizeOrderIndex As Integer
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCreateControl()
            Dim content As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
            For Each item In Items
                content.Controls.Add(item.CreateControl())
            Next
            Controls.Add(content)
            Controls.Add(New Label With {.Text = Text, .Dock = DockStyle.Bottom, .TextAlign = ContentAlignment.MiddleCenter})
            Width = Math.Max(Width, content.PreferredSize.Width)
            MyBase.OnCreateControl()
        End Sub
    End Class

End Namespace
