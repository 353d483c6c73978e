' Stand-in for DevComponents DotNetBar (not served by any registry): labels, buttons, panels,
' text and number inputs and the grid with its columns, each the Windows Forms control it
' stands for. Properties that only style the look are kept and not drawn.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar

    ''' <summary>Look of an element; kept only.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextShadowColor As Color
        Public Property TextShadowOffset As Point
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property BorderTopColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>A color given directly or by a part of the color scheme; kept only.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Look of a PanelEx; kept only.</summary>
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>A label; its markup is shown as plain text.</summary>
    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property FontBold As Boolean
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean
        Public Property PaddingLeft As Integer
        Public Property SingleLineColor As Color

        ''' <summary>
        ''' The markup is stripped by MessageBoxEx.PlainText before it is stored, so reading Text
        ''' back gives the plain string. DotNetBar's LabelX keeps the markup in Text and renders it.
        ''' </summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = MessageBoxEx.PlainText(value)
            End Set
        End Property
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As Object
    End Class

    ''' <summary>A panel that shows its Text as a heading.</summary>
    Public Class PanelEx
        Inherits Panel

        Public ReadOnly Property Style As New ItemStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The heading is always drawn horizontally centred at the top, and Style.Alignment is not
        ''' read. DotNetBar's PanelEx places its text according to its Style.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 2, Width - 8, Height - 4), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.Top)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A titled group of controls.</summary>
    Public Class GroupPanel
        Inherits GroupBox

        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property DrawTitleBox As Boolean
        Public Property DialogResult As DialogResult
    End Class

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String
    End Class

    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A combo box; ComboItem entries show their Text.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>The grid.</summary>
    Public Class DataGridViewX
        Inherits DataGridView

        Public Property HighlightSelectedColumnHeaders As Boolean
        Public Property SelectAllSignVisible As Boolean
        Public Property PaintEnhancedSelection As Boolean
        Public Property UseCustomBackgroundColor As Boolean

        ''' <summary>A key that a KeyDown handler has handled is not processed by the grid as well (Mono's grid would).</summary>
        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            Return e.Handled OrElse MyBase.ProcessDataGridViewKey(e)
        End Function
    End Class

    ''' <summary>A read-only column drawn as plain text.</summary>
    Public Class DataGridViewLabelXColumn
        Inherits DataGridViewButtonColumn

        Public Sub New()
            CellTemplate = New LabelXCell
        End Sub

        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
    End Class

    ''' <summary>A cell of DataGridViewLabelXColumn: text, not a button.</summary>
    Public Class LabelXCell
        Inherits DataGridViewButtonCell

        ''' <summary>
        ''' The column's WordWrap, TextAlignment and padding properties are not read here. Text is
        ''' always a single line with an ellipsis, aligned only by the cell style. DotNetBar's label
        ''' column applies those properties.
        ''' </summary>
        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer,
                                      ByVal elementState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object,
                                      ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle,
                                      ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            Dim bSelected As Boolean = (elementState And DataGridViewElementStates.Selected) <> 0
            Using pBrush As New SolidBrush(If(bSelected, cellStyle.SelectionBackColor, cellStyle.BackColor))
                graphics.FillRectangle(pBrush, cellBounds)
            End Using
            PaintBorder(graphics, clipBounds, cellBounds, cellStyle, advancedBorderStyle)
            Dim eFlags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine
            Select Case cellStyle.Alignment
                Case DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.BottomCenter
                    eFlags = eFlags Or TextFormatFlags.HorizontalCenter
                Case DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight
                    eFlags = eFlags Or TextFormatFlags.Right
            End Select
            TextRenderer.DrawText(graphics, CStr(If(formattedValue, "")), cellStyle.Font, Rectangle.Inflate(cellBounds, -3, 0),
                                  If(bSelected, cellStyle.SelectionForeColor, cellStyle.ForeColor), eFlags)
        End Sub
    End Class

    ''' <summary>
    ''' A number cell: shows its value with the column's DisplayFormat and takes typed text (with or
    ''' without the format's symbols) as a number within MinValue and MaxValue.
    ''' </summary>
    Public Class NumberInputCell
        Inherits DataGridViewTextBoxCell

        Private Function pColumn() As NumberInputColumn
            Return TryCast(OwningColumn, NumberInputColumn)
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle,
                                                       ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter,
                                                       ByVal context As DataGridViewDataErrorContexts) As Object
            Dim pCol As NumberInputColumn = pColumn()
            If pCol IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) AndAlso Not String.IsNullOrEmpty(pCol.DisplayFormat) Then
                Return CDbl(value).ToString(pCol.DisplayFormat)
            End If
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle,
                                                      ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Dim pCol As NumberInputColumn = pColumn()
            If pCol Is Nothing Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Dim sText As String = Regex.Replace(CStr(If(formattedValue, "")), "[^0-9,.\-]", "")
            Dim dValue As Double = 0
            Double.TryParse(sText, NumberStyles.Number, CultureInfo.CurrentCulture, dValue)
            Return pCol.ToValue(dValue)
        End Function
    End Class

    ''' <summary>A column of NumberInputCells.</summary>
    Public MustInherit Class NumberInputColumn
        Inherits DataGridViewColumn

        Protected Sub New(ByVal pValueType As Type)
            MyBase.New(New NumberInputCell)
            ValueType = pValueType
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property DisplayFormat As String
        ''' <summary>
        ''' ShowUpDown and Increment are stored but unused, since cells edit in a plain text box
        ''' with no spinner. DotNetBar's numeric grid columns edit with an up-down input.
        ''' </summary>
        Public Property ShowUpDown As Boolean
        Public Property Enabled As Boolean = True

        ''' <summary>The typed number as the column's value, within MinValue and MaxValue.</summary>
        Friend MustOverride Function ToValue(ByVal dValue As Double) As Object
    End Class

    Public Class DataGridViewIntegerInputColumn
        Inherits NumberInputColumn

        Public Sub New()
            MyBase.New(GetType(Integer))
        End Sub

        Public Property MinValue As Integer = Integer.MinValue
        Public Property MaxValue As Integer = Integer.MaxValue
        Public Property Increment As Integer = 1

        Friend Overrides Function ToValue(ByVal dValue As Double) As Object
            Return CInt(Math.Round(Math.Max(MinValue, Math.Min(MaxValue, dValue))))
        End Function
    End Class

    Public Class DataGridViewDoubleInputColumn
        Inherits NumberInputColumn

        Public Sub New()
            MyBase.New(GetType(Double))
        End Sub

        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        Public Property Increment As Double = 1

        Friend Overrides Function ToValue(ByVal dValue As Double) As Object
            Return Math.Max(MinValue, Math.Min(MaxValue, dValue))
        End Function
    End Class
End Namespace

Namespace DevComponents.Editors

    ''' <summary>An entry of ComboBoxEx; it shows its Text.</summary>
    Public Class ComboItem
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>An input's own button; kept only.</summary>
    Public Class InputButtonSettings
        Public Property Shortcut As DotNetBar.eShortcut
        Public Property Visible As Boolean
    End Class

    ''' <summary>Edits a whole number within MinValue and MaxValue.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        ''' <summary>
        ''' This does not hide the NumericUpDown buttons, which always show. In DotNetBar, setting
        ''' ShowUpDown to False hides them.
        ''' </summary>
        Public Property ShowUpDown As Boolean = True
        ''' <summary>
        ''' This is not applied, and the number shows through NumericUpDown's own formatting.
        ''' DotNetBar's IntegerInput formats its display with DisplayFormat.
        ''' </summary>
        Public Property DisplayFormat As String

        Public Sub New()
            Minimum = Integer.MinValue : Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property
    End Class

    ''' <summary>Edits a number within MinValue and MaxValue, with two decimals.</summary>
    Public Class DoubleInput
        Inherits NumericUpDown

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean = True
        Public Property DisplayFormat As String

        Public Sub New()
            ' Two decimal places are fixed here and DisplayFormat is ignored, whereas DotNetBar's
            ' DoubleInput formats its display with DisplayFormat.
            DecimalPlaces = 2
            Minimum = Decimal.MinValue : Maximum = Decimal.MaxValue
        End Sub

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, CDec(value)))
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return CDbl(Minimum)
            End Get
            Set(ByVal value As Double)
                Minimum = CDec(value)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return CDbl(Maximum)
            End Get
            Set(ByVal value As Double)
                Maximum = CDec(value)
            End Set
        End Property
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>Look of the drop-down calendar; kept only.</summary>
    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DotNetBar.ElementStyle
        Public Property CalendarDimensions As Size
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
    End Class

    ''' <summary>Edits a date; its Text is dd.MM.yyyy.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property Style As DotNetBar.eDotNetBarStyle
        ''' <summary>
        ''' This is only a stored flag and setting it opens nothing. In DotNetBar's DateTimeInput,
        ''' setting it opens or closes the drop-down calendar.
        ''' </summary>
        Public Property IsPopupCalendarOpen As Boolean

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "dd.MM.yyyy"
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
