' Stand-in for DevComponents DotNetBar (not served by any registry): forms, the ribbon, bars and
' the tab control, built on plain Windows Forms controls.
Namespace DevComponents.DotNetBar

    ''' <summary>A control that shows items.</summary>
    Friend Interface IItemHost
        ReadOnly Property HostedItems As IEnumerable(Of BaseItem)
    End Interface

    Friend Module ItemHosting
        ''' <summary>Every item that the hosts inside the control show, sub-items included.</summary>
        Friend Iterator Function AllItems(ByVal pRoot As Control) As IEnumerable(Of BaseItem)
            For Each pControl As Control In pRoot.Controls
                Dim pHost As IItemHost = TryCast(pControl, IItemHost)
                If pHost IsNot Nothing Then
                    For Each pItem As BaseItem In pHost.HostedItems
                        For Each pInner As BaseItem In pItem.AllItems()
                            Yield pInner
                        Next
                    Next
                End If
                For Each pInner As BaseItem In AllItems(pControl)
                    Yield pInner
                Next
            Next
        End Function

        ''' <summary>Runs the first enabled button whose Shortcuts hold the keys; True if one ran.</summary>
        Friend Function RunShortcut(ByVal pForm As Form, ByVal keyData As Keys) As Boolean
            For Each pButton As ButtonItem In AllItems(pForm).OfType(Of ButtonItem)()
                If pButton.Enabled AndAlso pButton.Shortcuts.Contains(CType(keyData, eShortcut)) Then
                    pButton.RaiseClick()
                    Return True
                End If
            Next
            Return False
        End Function

        ''' <summary>Puts a view of each item into the panel, in order.</summary>
        Friend Sub FillViews(ByVal pPanel As Control, ByVal pItems As IEnumerable(Of BaseItem))
            pPanel.SuspendLayout()
            pPanel.Controls.Clear()
            For Each pItem As BaseItem In pItems
                pPanel.Controls.Add(pItem.CreateView())
            Next
            pPanel.ResumeLayout()
        End Sub
    End Module

    ''' <summary>A dialog form; TitleText is its window title; its buttons' shortcuts work from the keyboard.</summary>
    Public Class OfficeForm
        Inherits Form

        ''' <summary>
        ''' A closed dialog that nobody disposed is left to the garbage collector; Mono's Form then
        ''' unlinks its owner on the finalizer thread, where GDI+ fails and ends the process.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Unlinks the forms it owned (its file dialogs' forms) for the same reason.</summary>
        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            For Each pOwned As Form In OwnedForms
                pOwned.Owner = Nothing
            Next
            MyBase.OnFormClosed(e)
        End Sub

        Public Property EnableGlass As Boolean
        Public Property CaptionVisible As Boolean = True

        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If RunShortcut(Me, keyData) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ''' <summary>The main form, an OfficeForm with a ribbon.</summary>
    Public Class RibbonForm
        Inherits OfficeForm
    End Class

    ''' <summary>Texts of the ribbon's own menus; kept only.</summary>
    Public Class RibbonSystemText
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

    ''' <summary>
    ''' The ribbon: a strip with the application button, the tab group title, the tabs and the other
    ''' items, and below it the panel of the selected tab. TitleText is the form's title.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements IItemHost

        Private ReadOnly m_pStrip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .WrapContents = False}
        Private ReadOnly m_pGroupLabel As New Label With {.AutoSize = True, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold), .Margin = New Padding(6, 8, 6, 0)}
        Private m_pTitleText As String = ""

        Public ReadOnly Property Items As New SubItemsCollection
        Public ReadOnly Property QuickToolbarItems As New SubItemsCollection
        Public ReadOnly Property TabGroups As New List(Of RibbonTabItemGroup)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property SystemText As New RibbonSystemText
        Public Property AutoExpand As Boolean
        ''' <summary>
        ''' AutoKeyboardExpand and KeyTipsFont are only stored. Pressing Alt shows no key tips on
        ''' this ribbon, while DotNetBar's ribbon shows them.
        ''' </summary>
        Public Property AutoKeyboardExpand As Boolean
        ''' <summary>
        ''' CanCustomize, EnableQatPlacement and UseCustomizeDialog are only stored. This ribbon
        ''' offers no menu or dialog to change the quick access toolbar, which DotNetBar's ribbon
        ''' offers when they are set.
        ''' </summary>
        Public Property CanCustomize As Boolean
        Public Property CaptionVisible As Boolean
        Public Property EnableQatPlacement As Boolean
        Public Property KeyTipsFont As Font
        Public Property MdiSystemItemVisible As Boolean
        Public Property RibbonStripFont As Font
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
        Public Property TabGroupsVisible As Boolean
        Public Property UseCustomizeDialog As Boolean

        Public Sub New()
            Controls.Add(m_pStrip)
            AddHandler Items.Changed, Sub() pFillStrip()
            AddHandler QuickToolbarItems.Changed, Sub() pFillStrip()
        End Sub

        Private ReadOnly Iterator Property HostedItems As IEnumerable(Of BaseItem) Implements IItemHost.HostedItems
            Get
                For Each pItem As BaseItem In QuickToolbarItems.Concat(Items)
                    Yield pItem
                Next
            End Get
        End Property

        Public Property TitleText As String
            Get
                Return m_pTitleText
            End Get
            Set(ByVal value As String)
                m_pTitleText = value
                If FindForm() IsNot Nothing Then FindForm().Text = value
            End Set
        End Property

        Private Sub pFillStrip()
            FillViews(m_pStrip, QuickToolbarItems)
            m_pStrip.Controls.Add(m_pGroupLabel)
            For Each pItem As BaseItem In Items
                m_pStrip.Controls.Add(pItem.CreateView())
            Next
            For Each pGroup As RibbonTabItemGroup In TabGroups
                AddHandler pGroup.Changed, Sub() m_pGroupLabel.Text = pGroup.GroupTitle
            Next
        End Sub

        ''' <summary>Checks the tab and shows its panel; the other tabs' panels hide.</summary>
        Friend Sub ShowTab(ByVal pTab As RibbonTabItem)
            For Each pOther As RibbonTabItem In Items.OfType(Of RibbonTabItem)()
                pOther.Checked = pOther Is pTab
                If pOther.Panel IsNot Nothing Then pOther.Panel.Visible = pOther Is pTab
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            m_pStrip.SendToBack()
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If FindForm() IsNot Nothing AndAlso m_pTitleText <> "" Then FindForm().Text = m_pTitleText
        End Sub
    End Class

    ''' <summary>The panel of a ribbon tab, holding its RibbonBars.</summary>
    Public Class RibbonPanel
        Inherits Panel

        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property CanvasColor As Color
        Public Property DisabledBackColor As Color
    End Class

    ''' <summary>A control that shows its Items side by side.</summary>
    Public MustInherit Class ItemBar
        Inherits Control
        Implements IItemHost

        Protected ReadOnly m_pPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public ReadOnly Property Items As New SubItemsCollection
        Public Property Style As eDotNetBarStyle

        Protected Sub New()
            Controls.Add(m_pPanel)
            AddHandler Items.Changed, Sub() FillViews(m_pPanel, Items)
        End Sub

        Private ReadOnly Property HostedItems As IEnumerable(Of BaseItem) Implements IItemHost.HostedItems
            Get
                Return Items
            End Get
        End Property
    End Class

    ''' <summary>A group of ribbon buttons with its title below them.</summary>
    Public Class RibbonBar
        Inherits ItemBar

        Private ReadOnly m_pTitle As New Label With {.Dock = DockStyle.Bottom, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter}

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle
        ''' <summary>
        ''' AutoOverflowEnabled is only stored. OnLayout widens the bar to fit its items instead,
        ''' whereas DotNetBar folds a RibbonBar that lacks room into one button that opens its
        ''' items.
        ''' </summary>
        Public Property AutoOverflowEnabled As Boolean
        Public Property CanCustomize As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        ''' <summary>
        ''' DialogLauncherVisible is only stored. No launcher button appears beside the title,
        ''' unlike DotNetBar's RibbonBar.
        ''' </summary>
        Public Property DialogLauncherVisible As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment

        Public Sub New()
            Controls.Add(m_pTitle)
        End Sub

        ''' <summary>Its items keep their size, so the form's scaling leaves the bar's width as it is.</summary>
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(New SizeF(1, factor.Height), specified)
        End Sub

        ''' <summary>The bar is never narrower than its items in one row.</summary>
        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Width = Math.Max(Width, m_pPanel.Controls.Cast(Of Control)().Sum(Function(c) c.Width + c.Margin.Horizontal))
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            m_pTitle.Text = Text
        End Sub
    End Class

    ''' <summary>A bar of items in a row (the status bar).</summary>
    Public Class Bar
        Inherits ItemBar
        Implements ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        ''' <summary>
        ''' The docking and moving properties (CanAutoHide, the CanDock ones, CanMove, CanUndock,
        ''' DockSide, GrabHandleStyle) are only stored. This bar stays where the form lays it out
        ''' and cannot be dragged, docked elsewhere, undocked or auto-hidden, unlike DotNetBar's
        ''' Bar.
        ''' </summary>
        Public Property CanAutoHide As Boolean
        Public Property CanDockBottom As Boolean
        Public Property CanDockLeft As Boolean
        Public Property CanDockRight As Boolean
        Public Property CanDockTab As Boolean
        Public Property CanDockTop As Boolean
        Public Property CanMove As Boolean
        Public Property CanReorderTabs As Boolean
        Public Property CanUndock As Boolean
        Public Property DockSide As eDockSide
        Public Property DoubleClickBehavior As eDoubleClickBarBehavior
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property IsMaximized As Boolean
        Public Property ItemSpacing As Integer
        Public Property SaveLayoutChanges As Boolean
        Public Property Stretch As Boolean
        Public Property PaddingBottom As Integer
        Public Property PaddingTop As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The page of a SuperTabItem.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

    Public Class SuperTabStripTabItemCloseEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal tab As BaseItem)
            Me.Tab = tab
        End Sub

        Public ReadOnly Property Tab As BaseItem
    End Class

    ''' <summary>The tab control's own buttons; kept only.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
    End Class

    ''' <summary>
    ''' Tabs in a strip, each with its page (AttachedControl) and a close button; selecting a tab shows
    ''' its page and raises SelectedTabChanged; closing raises TabItemClose, which may cancel.
    ''' </summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly m_pStrip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 28, .WrapContents = False}
        Private m_pSelected As SuperTabItem

        Public Event SelectedTabChanged As EventHandler
        Public Event TabItemClose As EventHandler(Of SuperTabStripTabItemCloseEventArgs)

        Public ReadOnly Property Tabs As New SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property CloseButtonOnTabsVisible As Boolean
        ''' <summary>
        ''' ReorderTabsEnabled is only stored. A header here is a plain button that cannot be
        ''' dragged, so tabs keep the order of Tabs, whereas DotNetBar lets the user drag tabs into
        ''' a new order.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        ''' <summary>
        ''' SelectedTabFont and TabFont are never read. pShowSelected uses the control's Font, made
        ''' bold for the selected tab, whereas DotNetBar draws the headers in these fonts.
        ''' </summary>
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStyle As eSuperTabStyle
        Public Property TextAlignment As eItemAlignment

        Public Sub New()
            Controls.Add(m_pStrip)
            AddHandler Tabs.Changed, Sub() pTabsChanged()
        End Sub

        Public Property SelectedTab As SuperTabItem
            Get
                Return m_pSelected
            End Get
            Set(ByVal value As SuperTabItem)
                If value Is m_pSelected Then Return
                m_pSelected = value
                pShowSelected()
                RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return Tabs.IndexOf(m_pSelected)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then SelectedTab = TryCast(Tabs(value), SuperTabItem)
            End Set
        End Property

        ''' <summary>A new tab with its own page, added at the end.</summary>
        Public Function CreateTab(ByVal tabText As String) As SuperTabItem
            Dim pTab As New SuperTabItem With {.Text = tabText}
            Dim pPanel As New SuperTabControlPanel With {.Dock = DockStyle.Fill, .TabItem = pTab, .Visible = False}
            pTab.AttachedControl = pPanel
            Controls.Add(pPanel)
            Tabs.Add(pTab)
            Return pTab
        End Function

        ''' <summary>What the tab's close button does.</summary>
        Public Sub CloseTab(ByVal pTab As SuperTabItem)
            Dim e As New SuperTabStripTabItemCloseEventArgs(pTab)
            RaiseEvent TabItemClose(Me, e)
            If e.Cancel Then Return
            Tabs.Remove(pTab)
            If pTab.AttachedControl IsNot Nothing Then Controls.Remove(pTab.AttachedControl)
            If pTab Is m_pSelected Then SelectedTab = pFirstVisible()
        End Sub

        Private Function pFirstVisible() As SuperTabItem
            Return Tabs.OfType(Of SuperTabItem)().FirstOrDefault(Function(t) t.Visible)
        End Function

        Private Sub pTabsChanged()
            For Each pTab As BaseItem In Tabs
                RemoveHandler pTab.Changed, AddressOf pTabChanged
                AddHandler pTab.Changed, AddressOf pTabChanged
            Next
            ' As in any tab control, the first tab added is the selected one.
            If m_pSelected Is Nothing Then m_pSelected = pFirstVisible()
            pShowSelected()
        End Sub

        Private Sub pTabChanged(ByVal sender As Object, ByVal e As EventArgs)
            If sender Is m_pSelected AndAlso Not m_pSelected.Visible Then
                SelectedTab = pFirstVisible()
            Else
                pShowSelected()
            End If
        End Sub

        ''' <summary>Redraws the strip and shows only the selected tab's page.</summary>
        Private Sub pShowSelected()
            m_pStrip.SuspendLayout()
            m_pStrip.Controls.Clear()
            For Each pTab As SuperTabItem In Tabs.OfType(Of SuperTabItem)()
                If pTab.AttachedControl IsNot Nothing Then pTab.AttachedControl.Visible = pTab Is m_pSelected
                If Not pTab.Visible Then Continue For
                Dim pThis As SuperTabItem = pTab
                Dim pHeader As New Button With {.AutoSize = True, .Text = pTab.Text, .FlatStyle = FlatStyle.Flat, .Tag = pTab, .Margin = New Padding(1, 2, 0, 0),
                                                .Font = If(pTab Is m_pSelected, New Font(Font, FontStyle.Bold), Font),
                                                .BackColor = If(pTab Is m_pSelected, SystemColors.Window, SystemColors.Control)}
                AddHandler pHeader.Click, Sub() SelectedTab = pThis
                m_pStrip.Controls.Add(pHeader)
                If CloseButtonOnTabsVisible AndAlso pTab.CloseButtonVisible Then
                    Dim pClose As New Button With {.Text = "×", .Width = 22, .Height = pHeader.Height, .FlatStyle = FlatStyle.Flat, .Tag = pTab, .Margin = New Padding(0, 2, 4, 0)}
                    AddHandler pClose.Click, Sub() CloseTab(pThis)
                    m_pStrip.Controls.Add(pClose)
                End If
            Next
            m_pStrip.ResumeLayout()
            If m_pSelected IsNot Nothing AndAlso m_pSelected.AttachedControl IsNot Nothing Then m_pSelected.AttachedControl.BringToFront()
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            m_pStrip.SendToBack()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
