<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MainRibbon = New DevComponents.DotNetBar.RibbonControl
        Me.OrganizationRibbonPanel = New DevComponents.DotNetBar.RibbonPanel
        Me.OrganizationCreateBar = New DevComponents.DotNetBar.RibbonBar
        Me.UserMenuABItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ABSendItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.AddressSqlViewItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ABActionPropRefrDelContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ABMoveVCardMergeUsersAddAttDettContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ABActionAttachDetachItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ABPrimaryPrsnRelateProjContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.AddressCreateItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer16 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer
        Me.SearchResultViewListContainer = New DevComponents.DotNetBar.ItemContainer
        Me.SearchResultViewEditContainer = New DevComponents.DotNetBar.ItemContainer
        Me.SearchListViewContainer = New DevComponents.DotNetBar.ItemContainer
        Me.SearchResultViewComboBox = New DevComponents.DotNetBar.ComboBoxItem
        Me.SearchAgainAndNewItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ItemsPerPageContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ItemsPerPageLabel = New DevComponents.DotNetBar.LabelItem
        Me.ItemsComboBox = New DevComponents.DotNetBar.ComboBoxItem
        Me.SearchResultSortSettingContainer = New DevComponents.DotNetBar.ItemContainer
        Me.SortByLabel = New DevComponents.DotNetBar.LabelItem
        Me.SortComboBox = New DevComponents.DotNetBar.ComboBoxItem
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.SelectPageResultSearchItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.SelectPageLabelItem = New DevComponents.DotNetBar.LabelItem
        Me.PageComboBox = New DevComponents.DotNetBar.ComboBoxItem
        Me.PageNavigatorSearchResultItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.TaskRelatedFilesItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.TaskRelatedDocumentsItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.TaskEditItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.TaskMoveItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ImageCheckInCheckOutItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ImageVersionItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.OrganisationTab = New DevComponents.DotNetBar.RibbonTabItem
        Me.ImageTabItemGroup = New DevComponents.DotNetBar.RibbonTabItemGroup
        Me.StartButton = New DevComponents.DotNetBar.Office2007StartButton
        Me.MainStartContainer = New DevComponents.DotNetBar.ItemContainer
        Me.UpperStartContainer = New DevComponents.DotNetBar.ItemContainer
        Me.RightMainStartContainer = New DevComponents.DotNetBar.ItemContainer
        Me.MRUItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.labelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.BottomStartContainer = New DevComponents.DotNetBar.ItemContainer
        Me.buttonStyleCustom = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.OrganizationCreateItemContainer = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.MainRibbon.SuspendLayout()
        Me.OrganizationRibbonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainRibbon
        '
        Me.MainRibbon.BackColor = System.Drawing.Color.White
        Me.MainRibbon.BackgroundStyle.Class = ""
        Me.MainRibbon.CaptionVisible = True
        Me.MainRibbon.Controls.Add(Me.OrganizationRibbonPanel)
        Me.MainRibbon.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainRibbon.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.OrganisationTab})
        Me.MainRibbon.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.MainRibbon.Location = New System.Drawing.Point(5, 1)
        Me.MainRibbon.Name = "MainRibbon"
        Me.MainRibbon.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.MainRibbon.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StartButton})
        Me.MainRibbon.Size = New System.Drawing.Size(484, 148)
        Me.MainRibbon.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MainRibbon.TabGroupHeight = 14
        Me.MainRibbon.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.ImageTabItemGroup})
        Me.MainRibbon.TabGroupsVisible = True
        Me.MainRibbon.TabIndex = 2
        '
        'OrganizationRibbonPanel
        '
        Me.OrganizationRibbonPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OrganizationRibbonPanel.Controls.Add(Me.OrganizationCreateBar)
        Me.OrganizationRibbonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrganizationRibbonPanel.Location = New System.Drawing.Point(0, 57)
        Me.OrganizationRibbonPanel.Name = "OrganizationRibbonPanel"
        Me.OrganizationRibbonPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.OrganizationRibbonPanel.Size = New System.Drawing.Size(484, 89)
        '
        '
        '
        Me.OrganizationRibbonPanel.Style.Class = ""
        '
        '
        '
        Me.OrganizationRibbonPanel.StyleMouseDown.Class = ""
        '
        '
        '
        Me.OrganizationRibbonPanel.StyleMouseOver.Class = ""
        Me.OrganizationRibbonPanel.TabIndex = 1
        '
        'OrganizationCreateBar
        '
        Me.OrganizationCreateBar.AutoOverflowEnabled = True
        Me.OrganizationCreateBar.BackgroundMouseOverStyle.Class = ""
        Me.OrganizationCreateBar.BackgroundStyle.Class = ""
        Me.OrganizationCreateBar.ContainerControlProcessDialogKey = True
        Me.OrganizationCreateBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.OrganizationCreateItemContainer})
        Me.OrganizationCreateBar.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.OrganizationCreateBar.Location = New System.Drawing.Point(3, 0)
        Me.OrganizationCreateBar.Name = "OrganizationCreateBar"
        Me.OrganizationCreateBar.ResizeOrderIndex = 1
        Me.OrganizationCreateBar.Size = New System.Drawing.Size(43, 86)
        Me.OrganizationCreateBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OrganizationCreateBar.TabIndex = 0
        Me.OrganizationCreateBar.Text = "Create"
        '
        '
        '
        Me.OrganizationCreateBar.TitleStyle.Class = ""
        '
        '
        '
        Me.OrganizationCreateBar.TitleStyleMouseOver.Class = ""
        '
        'UserMenuABItemContainer
        '
        Me.UserMenuABItemContainer.BackgroundStyle.Class = ""
        Me.UserMenuABItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.UserMenuABItemContainer.Name = "UserMenuABItemContainer"
        '
        'ABSendItemContainer
        '
        Me.ABSendItemContainer.BackgroundStyle.Class = ""
        Me.ABSendItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ABSendItemContainer.Name = "ABSendItemContainer"
        '
        'AddressSqlViewItemContainer
        '
        Me.AddressSqlViewItemContainer.BackgroundStyle.Class = ""
        Me.AddressSqlViewItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AddressSqlViewItemContainer.Name = "AddressSqlViewItemContainer"
        '
        'ABActionPropRefrDelContainer
        '
        Me.ABActionPropRefrDelContainer.BackgroundStyle.Class = ""
        Me.ABActionPropRefrDelContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ABActionPropRefrDelContainer.Name = "ABActionPropRefrDelContainer"
        '
        'ABMoveVCardMergeUsersAddAttDettContainer
        '
        Me.ABMoveVCardMergeUsersAddAttDettContainer.BackgroundStyle.Class = ""
        Me.ABMoveVCardMergeUsersAddAttDettContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ABMoveVCardMergeUsersAddAttDettContainer.Name = "ABMoveVCardMergeUsersAddAttDettContainer"
        '
        'ABActionAttachDetachItemContainer
        '
        Me.ABActionAttachDetachItemContainer.BackgroundStyle.Class = ""
        Me.ABActionAttachDetachItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ABActionAttachDetachItemContainer.Name = "ABActionAttachDetachItemContainer"
        '
        'ABPrimaryPrsnRelateProjContainer
        '
        Me.ABPrimaryPrsnRelateProjContainer.BackgroundStyle.Class = ""
        Me.ABPrimaryPrsnRelateProjContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ABPrimaryPrsnRelateProjContainer.Name = "ABPrimaryPrsnRelateProjContainer"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.BackgroundStyle.Class = ""
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        '
        'AddressCreateItemContainer
        '
        Me.AddressCreateItemContainer.BackgroundStyle.Class = ""
        Me.AddressCreateItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AddressCreateItemContainer.Name = "AddressCreateItemContainer"
        '
        'ItemContainer16
        '
        Me.ItemContainer16.BackgroundStyle.Class = ""
        Me.ItemContainer16.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer16.Name = "ItemContainer16"
        '
        'ItemContainer6
        '
        Me.ItemContainer6.BackgroundStyle.Class = ""
        Me.ItemContainer6.Name = "ItemContainer6"
        '
        'SearchResultViewListContainer
        '
        Me.SearchResultViewListContainer.BackgroundStyle.Class = ""
        Me.SearchResultViewListContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SearchResultViewListContainer.Name = "SearchResultViewListContainer"
        '
        'SearchResultViewEditContainer
        '
        Me.SearchResultViewEditContainer.BackgroundStyle.Class = ""
        Me.SearchResultViewEditContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SearchResultViewEditContainer.Name = "SearchResultViewEditContainer"
        '
        'SearchListViewContainer
        '
        Me.SearchListViewContainer.BackgroundStyle.Class = ""
        Me.SearchListViewContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SearchListViewContainer.Name = "SearchListViewContainer"
        Me.SearchListViewContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SearchResultViewComboBox})
        '
        'SearchResultViewComboBox
        '
        Me.SearchResultViewComboBox.Caption = "SearchResultViewComboBox"
        Me.SearchResultViewComboBox.ComboWidth = 164
        Me.SearchResultViewComboBox.DropDownHeight = 106
        Me.SearchResultViewComboBox.Name = "SearchResultViewComboBox"
        '
        'SearchAgainAndNewItemContainer
        '
        Me.SearchAgainAndNewItemContainer.BackgroundStyle.Class = ""
        Me.SearchAgainAndNewItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SearchAgainAndNewItemContainer.Name = "SearchAgainAndNewItemContainer"
        '
        'ItemsPerPageContainer
        '
        Me.ItemsPerPageContainer.BackgroundStyle.Class = ""
        Me.ItemsPerPageContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemsPerPageContainer.Name = "ItemsPerPageContainer"
        Me.ItemsPerPageContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemsPerPageLabel, Me.ItemsComboBox})
        '
        'ItemsPerPageLabel
        '
        Me.ItemsPerPageLabel.Name = "ItemsPerPageLabel"
        Me.ItemsPerPageLabel.Text = "Items per page"
        '
        'ItemsComboBox
        '
        Me.ItemsComboBox.ComboWidth = 100
        Me.ItemsComboBox.DropDownHeight = 106
        Me.ItemsComboBox.ItemHeight = 12
        Me.ItemsComboBox.Name = "ItemsComboBox"
        '
        'SearchResultSortSettingContainer
        '
        Me.SearchResultSortSettingContainer.BackgroundStyle.Class = ""
        Me.SearchResultSortSettingContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SearchResultSortSettingContainer.Name = "SearchResultSortSettingContainer"
        Me.SearchResultSortSettingContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SortByLabel, Me.SortComboBox})
        '
        'SortByLabel
        '
        Me.SortByLabel.Name = "SortByLabel"
        Me.SortByLabel.Text = "Sort by"
        '
        'SortComboBox
        '
        Me.SortComboBox.ComboWidth = 100
        Me.SortComboBox.DropDownHeight = 106
        Me.SortComboBox.ItemHeight = 12
        Me.SortComboBox.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.SortComboBox.Name = "SortComboBox"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Relevance"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Title"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "LastEditedBy"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "LastEdited"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Custom"
        '
        'SelectPageResultSearchItemContainer
        '
        Me.SelectPageResultSearchItemContainer.BackgroundStyle.Class = ""
        Me.SelectPageResultSearchItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SelectPageResultSearchItemContainer.Name = "SelectPageResultSearchItemContainer"
        Me.SelectPageResultSearchItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SelectPageLabelItem, Me.PageComboBox, Me.PageNavigatorSearchResultItemContainer})
        '
        'SelectPageLabelItem
        '
        Me.SelectPageLabelItem.Name = "SelectPageLabelItem"
        Me.SelectPageLabelItem.Text = "Go to page"
        '
        'PageComboBox
        '
        Me.PageComboBox.DropDownHeight = 106
        Me.PageComboBox.ItemHeight = 12
        Me.PageComboBox.Name = "PageComboBox"
        '
        'PageNavigatorSearchResultItemContainer
        '
        Me.PageNavigatorSearchResultItemContainer.BackgroundStyle.Class = ""
        Me.PageNavigatorSearchResultItemContainer.Name = "PageNavigatorSearchResultItemContainer"
        '
        'TaskRelatedFilesItemContainer
        '
        Me.TaskRelatedFilesItemContainer.BackgroundStyle.Class = ""
        Me.TaskRelatedFilesItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TaskRelatedFilesItemContainer.Name = "TaskRelatedFilesItemContainer"
        '
        'TaskRelatedDocumentsItemContainer
        '
        Me.TaskRelatedDocumentsItemContainer.BackgroundStyle.Class = ""
        Me.TaskRelatedDocumentsItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TaskRelatedDocumentsItemContainer.Name = "TaskRelatedDocumentsItemContainer"
        '
        'TaskEditItemContainer
        '
        Me.TaskEditItemContainer.BackgroundStyle.Class = ""
        Me.TaskEditItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TaskEditItemContainer.Name = "TaskEditItemContainer"
        '
        'TaskMoveItemContainer
        '
        Me.TaskMoveItemContainer.BackgroundStyle.Class = ""
        Me.TaskMoveItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TaskMoveItemContainer.Name = "TaskMoveItemContainer"
        '
        'ImageCheckInCheckOutItemContainer
        '
        Me.ImageCheckInCheckOutItemContainer.BackgroundStyle.Class = ""
        Me.ImageCheckInCheckOutItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ImageCheckInCheckOutItemContainer.Name = "ImageCheckInCheckOutItemContainer"
        '
        'ImageVersionItemContainer
        '
        Me.ImageVersionItemContainer.BackgroundStyle.Class = ""
        Me.ImageVersionItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ImageVersionItemContainer.Name = "ImageVersionItemContainer"
        Me.ImageVersionItemContainer.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'OrganisationTab
        '
        Me.OrganisationTab.Checked = True
        Me.OrganisationTab.KeyTips = "O"
        Me.OrganisationTab.Name = "OrganisationTab"
        Me.OrganisationTab.Panel = Me.OrganizationRibbonPanel
        Me.OrganisationTab.Text = "Organization"
        '
        'ImageTabItemGroup
        '
        Me.ImageTabItemGroup.GroupTitle = "Image Tools"
        Me.ImageTabItemGroup.Name = "ImageTabItemGroup"
        Me.ImageTabItemGroup.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ImageTabItemGroup.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ImageTabItemGroup.Style.BackColorGradientAngle = 90
        Me.ImageTabItemGroup.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ImageTabItemGroup.Style.BorderBottomWidth = 1
        Me.ImageTabItemGroup.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.ImageTabItemGroup.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ImageTabItemGroup.Style.BorderLeftWidth = 1
        Me.ImageTabItemGroup.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ImageTabItemGroup.Style.BorderRightWidth = 1
        Me.ImageTabItemGroup.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ImageTabItemGroup.Style.BorderTopWidth = 1
        Me.ImageTabItemGroup.Style.Class = ""
        Me.ImageTabItemGroup.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ImageTabItemGroup.Style.TextColor = System.Drawing.Color.White
        Me.ImageTabItemGroup.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ImageTabItemGroup.Style.TextShadowColor = System.Drawing.Color.Black
        Me.ImageTabItemGroup.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        '
        'StartButton
        '
        Me.StartButton.AutoExpandOnClick = True
        Me.StartButton.CanCustomize = False
        Me.StartButton.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.StartButton.Image = CType(resources.GetObject("StartButton.Image"), System.Drawing.Image)
        Me.StartButton.ImagePaddingHorizontal = 2
        Me.StartButton.ImagePaddingVertical = 2
        Me.StartButton.Name = "StartButton"
        Me.StartButton.ShowSubItems = False
        Me.StartButton.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MainStartContainer})
        '
        'MainStartContainer
        '
        Me.MainStartContainer.BackgroundStyle.Class = ""
        Me.MainStartContainer.BackgroundStyle.PaddingBottom = 3
        Me.MainStartContainer.BackgroundStyle.PaddingLeft = 3
        Me.MainStartContainer.BackgroundStyle.PaddingRight = 3
        Me.MainStartContainer.BackgroundStyle.PaddingTop = 8
        Me.MainStartContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.MainStartContainer.Name = "MainStartContainer"
        Me.MainStartContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.UpperStartContainer, Me.BottomStartContainer})
        '
        'UpperStartContainer
        '
        Me.UpperStartContainer.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.UpperStartContainer.BackgroundStyle.BorderBottomWidth = 1
        Me.UpperStartContainer.BackgroundStyle.BorderColor = System.Drawing.Color.White
        Me.UpperStartContainer.BackgroundStyle.Class = ""
        Me.UpperStartContainer.BackgroundStyle.PaddingBottom = 2
        Me.UpperStartContainer.BackgroundStyle.PaddingLeft = 2
        Me.UpperStartContainer.BackgroundStyle.PaddingRight = 2
        Me.UpperStartContainer.BackgroundStyle.PaddingTop = 2
        Me.UpperStartContainer.ItemSpacing = 0
        Me.UpperStartContainer.Name = "UpperStartContainer"
        Me.UpperStartContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RightMainStartContainer, Me.MRUItemContainer})
        '
        'RightMainStartContainer
        '
        Me.RightMainStartContainer.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.RightMainStartContainer.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RightMainStartContainer.BackgroundStyle.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.RightMainStartContainer.BackgroundStyle.BorderRightWidth = 1
        Me.RightMainStartContainer.BackgroundStyle.Class = ""
        Me.RightMainStartContainer.BackgroundStyle.PaddingRight = 1
        Me.RightMainStartContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.RightMainStartContainer.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RightMainStartContainer.Name = "RightMainStartContainer"
        '
        'MRUItemContainer
        '
        Me.MRUItemContainer.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MRUItemContainer.BackgroundStyle.Class = ""
        Me.MRUItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.MRUItemContainer.MinimumSize = New System.Drawing.Size(280, 0)
        Me.MRUItemContainer.Name = "MRUItemContainer"
        Me.MRUItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem8})
        '
        'labelItem8
        '
        Me.labelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.labelItem8.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.labelItem8.CanCustomize = False
        Me.labelItem8.Name = "labelItem8"
        Me.labelItem8.PaddingBottom = 2
        Me.labelItem8.PaddingTop = 2
        Me.labelItem8.Stretch = True
        Me.labelItem8.Text = "Recent Documents"
        '
        'BottomStartContainer
        '
        Me.BottomStartContainer.BackgroundStyle.BackColorGradientAngle = 90
        Me.BottomStartContainer.BackgroundStyle.Class = ""
        Me.BottomStartContainer.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.BottomStartContainer.Name = "BottomStartContainer"
        '
        'buttonStyleCustom
        '
        Me.buttonStyleCustom.BeginGroup = True
        Me.buttonStyleCustom.Name = "buttonStyleCustom"
        Me.buttonStyleCustom.Text = "Custom scheme"
        '
        'OrganizationCreateItemContainer
        '
        Me.OrganizationCreateItemContainer.BackgroundStyle.Class = ""
        Me.OrganizationCreateItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.OrganizationCreateItemContainer.Name = "OrganizationCreateItemContainer"
        Me.OrganizationCreateItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem1})
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Test2"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Test1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 250)
        Me.Controls.Add(Me.MainRibbon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MainRibbon.ResumeLayout(False)
        Me.MainRibbon.PerformLayout()
        Me.OrganizationRibbonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainRibbon As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents OrganizationRibbonPanel As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents OrganizationCreateBar As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents UserMenuABItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ABSendItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents AddressSqlViewItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ABActionPropRefrDelContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ABMoveVCardMergeUsersAddAttDettContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ABActionAttachDetachItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ABPrimaryPrsnRelateProjContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents AddressCreateItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer16 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SearchResultViewListContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SearchResultViewEditContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SearchListViewContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SearchResultViewComboBox As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents SearchAgainAndNewItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemsPerPageContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemsPerPageLabel As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemsComboBox As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents SearchResultSortSettingContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SortByLabel As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SortComboBox As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents SelectPageResultSearchItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SelectPageLabelItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PageComboBox As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents PageNavigatorSearchResultItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TaskRelatedFilesItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TaskRelatedDocumentsItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TaskEditItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TaskMoveItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ImageCheckInCheckOutItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ImageVersionItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents OrganisationTab As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ImageTabItemGroup As DevComponents.DotNetBar.RibbonTabItemGroup
    Friend WithEvents StartButton As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents MainStartContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents UpperStartContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents RightMainStartContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MRUItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents labelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BottomStartContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents buttonStyleCustom As DevComponents.DotNetBar.ColorPickerDropDown
    Friend WithEvents OrganizationCreateItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem

End Class
