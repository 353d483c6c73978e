' Stand-in for DevComponents DotNetBar (not served by any registry): the ribbon and bar items,
' commands and tooltips, built on plain Windows Forms controls. Each item draws itself as a
' Windows Forms control in the host (RibbonBar, Bar, RibbonControl) and keeps it in step.
Namespace DevComponents.DotNetBar

    Public Interface ICommandSource
        Property Command As Command
        Property CommandParameter As Object
    End Interface

    ''' <summary>A command: Execute(source) raises Executed with the source as sender.</summary>
    Public Class Command
        Inherits Component

        Public Event Executed As EventHandler
        Public Property Name As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Execute(ByVal source As ICommandSource)
            RaiseEvent Executed(source, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A list of items; adding or removing one tells the owner to redraw.</summary>
    Public Class SubItemsCollection
        Inherits Collections.ObjectModel.Collection(Of BaseItem)

        Friend Event Changed As EventHandler
        Friend Owner As BaseItem

        Public Sub AddRange(ByVal items As BaseItem())
            For Each pItem As BaseItem In items
                Add(pItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Parent = Owner
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Base of every item: name, text, state, sub-items and the controls that show it.</summary>
    Public Class BaseItem
        Inherits Component

        Private m_pText As String = ""
        Private m_pVisible As Boolean = True
        Private m_pEnabled As Boolean = True
        Private m_pWidth As Integer
        Private ReadOnly m_pSubItems As New SubItemsCollection
        Protected ReadOnly m_pViews As New List(Of Control)

        Public Event Click As EventHandler
        Friend Event Changed As EventHandler

        Public Sub New()
            m_pSubItems.Owner = Me
            AddHandler m_pSubItems.Changed, Sub() OnChanged()
        End Sub

        ''' <summary>The item whose SubItems hold this one.</summary>
        Public Property Parent As BaseItem
        Public Property Name As String = ""
        Public Property Tag As Object
        Private m_pTooltip As String = ""
        Private Shared ReadOnly s_pToolTip As New ToolTip
        Public Property GlobalItem As Boolean = True
        Public Property CanCustomize As Boolean = True
        Public Property ItemAlignment As eItemAlignment
        Public Property Stretch As Boolean
        Public Property AutoCollapseOnClick As Boolean = True
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' BeginGroup is only stored. No separator is drawn before the item in a bar or a menu,
        ''' unlike DotNetBar, which starts a group with a separator line.
        ''' </summary>
        Public Property BeginGroup As Boolean

        Public Property Tooltip As String
            Get
                Return m_pTooltip
            End Get
            Set(ByVal value As String)
                m_pTooltip = If(value, "")
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property SubItems As SubItemsCollection
            Get
                Return m_pSubItems
            End Get
        End Property

        Public Overridable Property Text As String
            Get
                Return m_pText
            End Get
            Set(ByVal value As String)
                m_pText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_pVisible
            End Get
            Set(ByVal value As Boolean)
                m_pVisible = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_pEnabled
            End Get
            Set(ByVal value As Boolean)
                m_pEnabled = value
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return m_pWidth
            End Get
            Set(ByVal value As Integer)
                m_pWidth = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Does what a user's click does: raises Click.</summary>
        Public Overridable Sub RaiseClick()
            If m_pEnabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnChanged()
            For Each pView As Control In m_pViews
                UpdateView(pView)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>A new control that shows this item in a host.</summary>
        Friend Function CreateView() As Control
            Dim pView As Control = NewView()
            pView.Tag = Me
            m_pViews.Add(pView)
            UpdateView(pView)
            Return pView
        End Function

        Protected Overridable Function NewView() As Control
            Return New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        End Function

        Protected Overridable Sub UpdateView(ByVal pView As Control)
            pView.Text = MessageBoxEx.PlainText(m_pText)
            s_pToolTip.SetToolTip(pView, m_pTooltip)
            pView.Visible = m_pVisible
            pView.Enabled = m_pEnabled
            If m_pWidth > 0 Then pView.Width = m_pWidth
        End Sub

        ''' <summary>This item and all items below it.</summary>
        Friend Iterator Function AllItems() As IEnumerable(Of BaseItem)
            Yield Me
            For Each pItem As BaseItem In m_pSubItems
                For Each pInner As BaseItem In pItem.AllItems()
                    Yield pInner
                Next
            Next
        End Function
    End Class

    ''' <summary>A button; a click raises Click and runs its Command. Sub-items open as a menu.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Implements ICommandSource

        Private m_pChecked As Boolean
        Private m_pImage As Image

        Public Sub New()
        End Sub

        Public Sub New(ByVal sName As String, ByVal sText As String)
            Name = sName : Text = sText
        End Sub

        Public Property Command As Command Implements ICommandSource.Command
        Public Property CommandParameter As Object Implements ICommandSource.CommandParameter
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        ''' <summary>
        ''' ButtonStyle is only stored. UpdateView always sets both the image and the text, so
        ''' TextOnlyAlways still shows an image, unlike DotNetBar.
        ''' </summary>
        Public Property ButtonStyle As eButtonStyle
        Public Property ImagePosition As eImagePosition
        Public Property FixedSize As Size
        Public Property SubItemsExpandWidth As Integer
        Public Property ColorTable As eButtonColor
        Public Property AutoExpandOnClick As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ShowSubItems As Boolean = True
        Public Property RibbonWordWrap As Boolean = True
        Public Property SplitButton As Boolean
        Public Property OptionGroup As String = ""
        Public Property FontBold As Boolean
        Public Property ImageSmall As Image

        Public Property Image As Image
            Get
                Return m_pImage
            End Get
            Set(ByVal value As Image)
                m_pImage = value
                OnChanged()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return m_pChecked
            End Get
            Set(ByVal value As Boolean)
                m_pChecked = value
                ' Buttons of one OptionGroup act as option buttons: one checked at a time.
                If value AndAlso OptionGroup <> "" AndAlso Parent IsNot Nothing Then
                    For Each pOther As ButtonItem In Parent.SubItems.OfType(Of ButtonItem)().Where(Function(b) b IsNot Me AndAlso b.OptionGroup = OptionGroup)
                        pOther.Checked = False
                    Next
                End If
                OnChanged()
            End Set
        End Property

        Public Overrides Sub RaiseClick()
            If Not Enabled Then Return
            If OptionGroup <> "" Then Checked = True
            MyBase.RaiseClick()
            If Command IsNot Nothing Then Command.Execute(Me)
        End Sub

        Protected Overrides Function NewView() As Control
            Dim pButton As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(1)}
            pButton.FlatAppearance.BorderSize = 0
            AddHandler pButton.Click, Sub() pViewClick(pButton)
            Return pButton
        End Function

        Protected Overrides Sub UpdateView(ByVal pView As Control)
            MyBase.UpdateView(pView)
            Dim pButton As Button = DirectCast(pView, Button)
            ' An item with no text shows its tooltip, so that it can be found and clicked.
            If pButton.Text = "" Then pButton.Text = Tooltip
            ' A ribbon button keeps its FixedSize whatever the form's scaling; its text wraps under the image.
            If Not FixedSize.IsEmpty Then
                pButton.AutoSize = False
                pButton.MinimumSize = FixedSize
                pButton.MaximumSize = FixedSize
            End If
            pButton.Image = m_pImage
            ' Only Top is told apart here. Left, Right and Bottom all put the image before the
            ' text, whereas DotNetBar places the image on the named side.
            pButton.TextImageRelation = If(ImagePosition = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            pButton.FlatAppearance.BorderSize = If(m_pChecked, 1, 0)
            pButton.BackColor = If(m_pChecked, SystemColors.GradientActiveCaption, Color.Transparent)
            If SubItems.Count > 0 AndAlso Not pButton.Text.EndsWith(" ▾") Then pButton.Text &= " ▾"
        End Sub

        Private Sub pViewClick(ByVal pButton As Button)
            If SubItems.Count > 0 Then
                Dim pMenu As New ContextMenuStrip
                BuildMenu(pMenu.Items, SubItems)
                pMenu.Show(pButton, New Point(0, pButton.Height))
                ' One click both opens the menu and raises Click. A DotNetBar split button raises
                ' Click from its main part and opens the menu only from its arrow.
                If SplitButton Then RaiseClick()
            Else
                RaiseClick()
            End If
        End Sub

        ''' <summary>Menu entries for the items; containers are opened in place.</summary>
        Friend Shared Sub BuildMenu(ByVal pTarget As ToolStripItemCollection, ByVal pItems As IEnumerable(Of BaseItem))
            For Each pItem As BaseItem In pItems
                If Not pItem.Visible Then Continue For
                If TypeOf pItem Is ItemContainer Then
                    BuildMenu(pTarget, pItem.SubItems)
                ElseIf TypeOf pItem Is ButtonItem Then
                    Dim pButton As ButtonItem = DirectCast(pItem, ButtonItem)
                    Dim pEntry As New ToolStripMenuItem(MessageBoxEx.PlainText(pButton.Text), pButton.Image) With {
                        .Checked = pButton.Checked, .Enabled = pButton.Enabled, .Tag = pButton, .ToolTipText = pButton.Tooltip}
                    If pButton.SubItems.Count > 0 Then
                        BuildMenu(pEntry.DropDownItems, pButton.SubItems)
                    Else
                        AddHandler pEntry.Click, Sub() pButton.RaiseClick()
                    End If
                    pTarget.Add(pEntry)
                Else
                    pTarget.Add(New ToolStripLabel(MessageBoxEx.PlainText(pItem.Text)) With {.Font = New Font(SystemFonts.MenuFont, FontStyle.Bold)})
                End If
            Next
        End Sub
    End Class

    ''' <summary>The application button of the ribbon: its sub-items open as the file menu.</summary>
    Public Class ApplicationButton
        Inherits ButtonItem
    End Class

    ''' <summary>A label in a bar or a menu.</summary>
    Public Class LabelItem
        Inherits BaseItem

        ''' <summary>
        ''' BorderSide, BorderType, Image, the paddings, Height, ForeColor and BackColor are only
        ''' stored. Items of this type get the base Label view with just the text, unlike
        ''' DotNetBar's LabelItem, which draws them.
        ''' </summary>
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property FontBold As Boolean
        Public Property TextAlignment As StringAlignment
        Public Property Image As Image
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Height As Integer
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
    End Class

    ''' <summary>A container of items; in a menu its items stand in place of it.</summary>
    Public Class ItemContainer
        Inherits BaseItem

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        ''' <summary>
        ''' LayoutOrientation is only stored. NewView's FlowLayoutPanel always runs the items left
        ''' to right, so Vertical does not stack them as DotNetBar does.
        ''' </summary>
        Public Property LayoutOrientation As eOrientation
        Public Property ItemSpacing As Integer
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property MinimumSize As Size

        Protected Overrides Function NewView() As Control
            Dim pPanel As New FlowLayoutPanel With {.AutoSize = True}
            For Each pItem As BaseItem In SubItems
                pPanel.Controls.Add(pItem.CreateView())
            Next
            Return pPanel
        End Function

        Protected Overrides Sub UpdateView(ByVal pView As Control)
            pView.Visible = Visible
        End Sub
    End Class

    ''' <summary>A slider with its text beside it (the zoom in the status bar).</summary>
    Public Class SliderItem
        Inherits BaseItem

        Private m_pValue As Integer
        Private m_pMinimum As Integer = 0
        Private m_pMaximum As Integer = 100
        Private m_bUpdating As Boolean

        Public Event ValueChanged As EventHandler
        Public Property [Step] As Integer = 1
        Public Property LabelWidth As Integer

        Public Property Minimum As Integer
            Get
                Return m_pMinimum
            End Get
            Set(ByVal value As Integer)
                m_pMinimum = value
                OnChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return m_pMaximum
            End Get
            Set(ByVal value As Integer)
                m_pMaximum = value
                OnChanged()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return m_pValue
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(m_pMinimum, Math.Min(m_pMaximum, value))
                If value = m_pValue Then Return
                m_pValue = value
                OnChanged()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Function NewView() As Control
            Dim pPanel As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = New Padding(0)}
            Dim pTrack As New TrackBar With {.TickStyle = TickStyle.None, .AutoSize = False, .Height = 22, .Width = 120}
            Dim pLabel As New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft, .Margin = New Padding(3, 4, 3, 0)}
            AddHandler pTrack.ValueChanged, Sub()
                                                If Not m_bUpdating Then Value = pTrack.Value
                                            End Sub
            pPanel.Controls.Add(pTrack)
            pPanel.Controls.Add(pLabel)
            Return pPanel
        End Function

        Protected Overrides Sub UpdateView(ByVal pView As Control)
            m_bUpdating = True
            Dim pTrack As TrackBar = DirectCast(pView.Controls(0), TrackBar)
            pTrack.Minimum = m_pMinimum : pTrack.Maximum = m_pMaximum
            pTrack.SmallChange = Math.Max(1, [Step]) : pTrack.LargeChange = Math.Max(1, [Step])
            pTrack.Value = m_pValue
            pView.Controls(1).Text = Text
            pView.Enabled = Enabled
            pView.Visible = Visible
            m_bUpdating = False
        End Sub
    End Class

    ''' <summary>A combo box in a bar (the web address box).</summary>
    Public Class ComboBoxItem
        Inherits BaseItem

        Public ReadOnly Property Items As New List(Of Object)
        Public Property DropDownHeight As Integer
        ''' <summary>
        ''' DropDownStyle is not applied to the view. The ComboBox keeps its default editable
        ''' DropDown style even when DropDownList is set, unlike DotNetBar, which gives the style to
        ''' its combo box.
        ''' </summary>
        Public Property DropDownStyle As ComboBoxStyle = ComboBoxStyle.DropDown
        Public Property ItemHeight As Integer
        Public Property ComboWidth As Integer = 300

        Protected Overrides Function NewView() As Control
            Dim pCombo As New ComboBox With {.Width = ComboWidth}
            AddHandler pCombo.DropDown, Sub()
                                            pCombo.Items.Clear()
                                            pCombo.Items.AddRange(Items.ToArray())
                                        End Sub
            AddHandler pCombo.TextChanged, Sub()
                                               If Text <> pCombo.Text Then Text = pCombo.Text
                                           End Sub
            Return pCombo
        End Function

        Protected Overrides Sub UpdateView(ByVal pView As Control)
            If pView.Text <> Text Then pView.Text = Text
            pView.Enabled = Enabled
            pView.Visible = Visible
        End Sub
    End Class

    ''' <summary>A ribbon tab; selecting it shows its panel and raises Click.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem

        Public Property Panel As RibbonPanel
        Public Property Group As RibbonTabItemGroup

        ''' <summary>Checks this tab, shows its panel, hides the others' and raises Click, unless it is already the selected tab.</summary>
        Public Sub [Select]()
            If Checked Then Return
            Dim pRibbon As RibbonControl = If(Panel IsNot Nothing, TryCast(Panel.Parent, RibbonControl), Nothing)
            If pRibbon IsNot Nothing Then
                pRibbon.ShowTab(Me)
            Else
                Checked = True
                If Panel IsNot Nothing Then Panel.Visible = True
            End If
            MyBase.RaiseClick()
        End Sub

        Public Overrides Sub RaiseClick()
            [Select]()
        End Sub
    End Class

    ''' <summary>A titled group of ribbon tabs; its title shows above the tabs.</summary>
    Public Class RibbonTabItemGroup
        Inherits Component

        Private m_pGroupTitle As String = ""
        Friend Event Changed As EventHandler

        Public Property Name As String = ""
        Public Property Color As eRibbonTabGroupColor
        Public ReadOnly Property Style As New ElementStyle

        Public Property GroupTitle As String
            Get
                Return m_pGroupTitle
            End Get
            Set(ByVal value As String)
                m_pGroupTitle = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>A tab of SuperTabControl; its page is AttachedControl.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Public Property AttachedControl As Control
        Public Property CloseButtonVisible As Boolean = True
        Public Property TextAlignment As eItemAlignment
        ''' <summary>
        ''' FixedTabSize is never read. Each header button sizes itself to its text, whereas
        ''' DotNetBar gives a tab this size when it is set.
        ''' </summary>
        Public Property FixedTabSize As Size
    End Class

    ''' <summary>Tooltip text of an item or a control.</summary>
    Public Class SuperTooltipInfo
        Public Property HeaderText As String
        Public Property BodyText As String
        Public Property FooterText As String
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor

        Public Sub New()
        End Sub

        Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String,
                       ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
            Me.HeaderText = headerText : Me.FooterText = footerText : Me.BodyText = bodyText
            Me.BodyImage = bodyImage : Me.FooterImage = footerImage : Me.Color = color
        End Sub

        Public Overrides Function ToString() As String
            ' Only the three texts survive, one per line; the images and Color are dropped. A
            ' plain ToolTip shows text only, unlike DotNetBar's SuperTooltip popup with its
            ' header, body image and footer.
            Return String.Join(vbCrLf, {HeaderText, BodyText, FooterText}.Where(Function(s) Not String.IsNullOrEmpty(s)))
        End Function
    End Class

    ''' <summary>Gives items and controls their tooltip (a plain Windows Forms ToolTip for controls).</summary>
    Public Class SuperTooltip
        Inherits Component

        Private ReadOnly m_pToolTip As New ToolTip

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property DefaultFont As Font
        Public Property MinimumTooltipSize As Size
        Public Property LicenseKey As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetSuperTooltip(ByVal target As Object, ByVal info As SuperTooltipInfo)
            Dim sText As String = If(info Is Nothing, "", info.ToString())
            If TypeOf target Is BaseItem Then
                DirectCast(target, BaseItem).Tooltip = sText
            ElseIf TypeOf target Is Control Then
                m_pToolTip.SetToolTip(DirectCast(target, Control), sText)
            End If
        End Sub
    End Class

    ''' <summary>Keeps the application's look (eStyle) chosen by the user.</summary>
    Public Class StyleManager
        Inherits Component

        ''' <summary>
        ''' ManagerStyle and MetroColorParameters are only stored, so setting them restyles nothing
        ''' here. DotNetBar's StyleManager repaints the application's controls in the chosen style.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public Property CanvasColor As Color
        Public Property BaseColor As Color

        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor : Me.BaseColor = baseColor
        End Sub
    End Structure
End Namespace
