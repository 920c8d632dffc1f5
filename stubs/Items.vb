' Stand-in for the DevComponents.DotNetBar library: the ribbon's items. Each item makes a plain
' Windows Forms control that shows it; the ribbon, its bars and the Start button's drop-down host them.
Namespace DevComponents.DotNetBar

    Public MustInherit Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property CanCustomize As Boolean = True
        Public Property BeginGroup As Boolean
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Friend MustOverride Function CreateControl() As Control
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property Image As Image
        Public Property AutoExpandOnClick As Boolean
        ''' <summary>
        ''' Never read in this stub: a button with sub items still gets its drop-down when this is
        ''' False, while the library's ButtonItem then shows no sub items.
        ''' </summary>
        Public Property ShowSubItems As Boolean = True
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer

        Friend Overrides Function CreateControl() As Control
            Dim button As New Button With {.Name = Name, .Text = Text, .Image = Image, .AutoSize = True,
                .TextImageRelation = TextImageRelation.ImageBeforeText}
            If SubItems.Count > 0 Then
                ' The drop-down that the button opens when clicked: its sub items, one under another.
                Dim dropDown As New ContextMenuStrip
                For Each item In SubItems
                    Dim host As New ToolStripControlHost(item.CreateControl())
                    host.Size = host.Control.PreferredSize
                    dropDown.Items.Add(host)
                Next
                button.ContextMenuStrip = dropDown
                ' With AutoExpandOnClick off, nothing in this stub opens the drop-down, while the
                ' library's button still opens it from its expand arrow.
                AddHandler button.Click, Sub() If AutoExpandOnClick Then dropDown.Show(button, 0, button.Height)
            End If
            Return button
        End Function
    End Class

    Public Class Office2007StartButton
        Inherits ButtonItem
    End Class

    Public Class ColorPickerDropDown
        Inherits ButtonItem
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property Stretch As Boolean

        Friend Overrides Function CreateControl() As Control
            Return New Label With {.Name = Name, .Text = Text, .AutoSize = True}
        End Function
    End Class

    Public Class ComboBoxItem
        Inherits BaseItem
        Public Property Caption As String
        Public Property ComboWidth As Integer = 64
        Public Property DropDownHeight As Integer
        Public Property ItemHeight As Integer
        Public ReadOnly Property Items As New List(Of Object)

        Friend Overrides Function CreateControl() As Control
            Dim combo As New ComboBox With {.Name = Name, .Width = ComboWidth, .DropDownStyle = ComboBoxStyle.DropDownList}
            combo.Items.AddRange(Items.ToArray())
            Return combo
        End Function
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LayoutOrientation As eOrientation
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
        Public Property VerticalItemAlignment As eVerticalItemsAlignment
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment

        Friend Overrides Function CreateControl() As Control
            Dim panel As New FlowLayoutPanel With {.Name = Name, .AutoSize = True, .WrapContents = False,
                .MinimumSize = MinimumSize,
                .FlowDirection = If(LayoutOrientation = eOrientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)}
            For Each item In SubItems
                panel.Controls.Add(item.CreateControl())
            Next
            Return panel
        End Function
    End Class

    Public Class RibbonTabItem
        Inherits BaseItem
        Private _checked As Boolean
        Private _panel As RibbonPanel
        Public Property KeyTips As String

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                ' Setting Checked from code shows or hides only this tab's panel; the library also
                ' unchecks the other tabs, which here happens only through a click on a header
                ' radio button.
                If _panel IsNot Nothing Then _panel.Visible = value
            End Set
        End Property

        Public Property Panel As RibbonPanel
            Get
                Return _panel
            End Get
            Set(value As RibbonPanel)
                _panel = value
                Checked = _checked
            End Set
        End Property

        ' The tab's header: clicking it checks this tab, and the headers beside it are unchecked.
        Friend Overrides Function CreateControl() As Control
            Dim header As New RadioButton With {.Name = Name, .Text = Text, .Checked = Checked, .AutoSize = True,
                .Appearance = Appearance.Button}
            AddHandler header.CheckedChanged, Sub() Checked = header.Checked
            Return header
        End Function
    End Class

    Public Class RibbonTabItemGroup
        Public Property Name As String
        Public Property GroupTitle As String
        Public ReadOnly Property Style As New ElementStyle
    End Class

End Namespace

Namespace DevComponents.Editors

    Public Class ComboItem
        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
