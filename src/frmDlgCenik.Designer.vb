<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlgCenik
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDlgCenik))
        Me.btnSaveRecords = New DevComponents.DotNetBar.ButtonX()
        Me.btnSaveAll = New DevComponents.DotNetBar.ButtonX()
        Me.lblPlosne = New DevComponents.DotNetBar.LabelX()
        Me.udReCalculate = New System.Windows.Forms.NumericUpDown()
        Me.panelUkon = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.panelPlosne = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.panelVoltas = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.btnClose = New DevComponents.DotNetBar.ButtonX()
        Me.dataCenik = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ID = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Popis = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Cena = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.btnSaveVoltas = New DevComponents.DotNetBar.ButtonX()
        Me.dataVoltas = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column1 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column2 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column3 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.statusBar = New DevComponents.DotNetBar.Bar()
        Me.lblIris = New DevComponents.DotNetBar.LabelItem()
        CType(Me.udReCalculate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataCenik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataVoltas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveRecords
        '
        Me.btnSaveRecords.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSaveRecords.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSaveRecords.Location = New System.Drawing.Point(508, 248)
        Me.btnSaveRecords.Name = "btnSaveRecords"
        Me.btnSaveRecords.Size = New System.Drawing.Size(80, 25)
        Me.btnSaveRecords.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSaveRecords.TabIndex = 6
        Me.btnSaveRecords.Text = "Uložit"
        '
        'btnSaveAll
        '
        Me.btnSaveAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSaveAll.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSaveAll.Location = New System.Drawing.Point(508, 166)
        Me.btnSaveAll.Name = "btnSaveAll"
        Me.btnSaveAll.Size = New System.Drawing.Size(80, 25)
        Me.btnSaveAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSaveAll.TabIndex = 4
        Me.btnSaveAll.Text = "Uložit"
        '
        'lblPlosne
        '
        Me.lblPlosne.AutoSize = True
        Me.lblPlosne.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPlosne.Location = New System.Drawing.Point(36, 171)
        Me.lblPlosne.Name = "lblPlosne"
        Me.lblPlosne.Size = New System.Drawing.Size(388, 17)
        Me.lblPlosne.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.lblPlosne.TabIndex = 0
        Me.lblPlosne.Text = "Upravit ceny všech položek úkonů v celém ceníku ( v rozsahu - 100 % + 100 % )"
        '
        'udReCalculate
        '
        Me.udReCalculate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.udReCalculate.Location = New System.Drawing.Point(438, 170)
        Me.udReCalculate.Margin = New System.Windows.Forms.Padding(0)
        Me.udReCalculate.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.udReCalculate.Name = "udReCalculate"
        Me.udReCalculate.Size = New System.Drawing.Size(55, 18)
        Me.udReCalculate.TabIndex = 3
        Me.udReCalculate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'panelUkon
        '
        Me.panelUkon.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelUkon.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.panelUkon.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelUkon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelUkon.Location = New System.Drawing.Point(25, 201)
        Me.panelUkon.Name = "panelUkon"
        Me.panelUkon.Size = New System.Drawing.Size(577, 30)
        '
        '
        '
        Me.panelUkon.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelUkon.Style.BackColorGradientAngle = 90
        Me.panelUkon.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelUkon.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUkon.Style.BorderBottomWidth = 1
        Me.panelUkon.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelUkon.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUkon.Style.BorderLeftWidth = 1
        Me.panelUkon.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUkon.Style.BorderRightWidth = 1
        Me.panelUkon.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUkon.Style.BorderTopWidth = 1
        Me.panelUkon.Style.CornerDiameter = 4
        Me.panelUkon.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelUkon.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelUkon.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelUkon.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelUkon.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelUkon.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelUkon.TabIndex = 0
        Me.panelUkon.Text = "Úprava jednotlivé položky"
        '
        'panelPlosne
        '
        Me.panelPlosne.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelPlosne.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.panelPlosne.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelPlosne.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelPlosne.Location = New System.Drawing.Point(25, 129)
        Me.panelPlosne.Name = "panelPlosne"
        Me.panelPlosne.Size = New System.Drawing.Size(577, 30)
        '
        '
        '
        Me.panelPlosne.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelPlosne.Style.BackColorGradientAngle = 90
        Me.panelPlosne.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelPlosne.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPlosne.Style.BorderBottomWidth = 1
        Me.panelPlosne.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelPlosne.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPlosne.Style.BorderLeftWidth = 1
        Me.panelPlosne.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPlosne.Style.BorderRightWidth = 1
        Me.panelPlosne.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPlosne.Style.BorderTopWidth = 1
        Me.panelPlosne.Style.CornerDiameter = 4
        Me.panelPlosne.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelPlosne.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelPlosne.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelPlosne.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelPlosne.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelPlosne.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelPlosne.TabIndex = 0
        Me.panelPlosne.Text = "Plošné úpravy cen"
        '
        'panelVoltas
        '
        Me.panelVoltas.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelVoltas.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.panelVoltas.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelVoltas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelVoltas.Location = New System.Drawing.Point(22, 12)
        Me.panelVoltas.Name = "panelVoltas"
        Me.panelVoltas.Size = New System.Drawing.Size(580, 30)
        '
        '
        '
        Me.panelVoltas.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelVoltas.Style.BackColorGradientAngle = 90
        Me.panelVoltas.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelVoltas.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelVoltas.Style.BorderBottomWidth = 1
        Me.panelVoltas.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelVoltas.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelVoltas.Style.BorderLeftWidth = 1
        Me.panelVoltas.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelVoltas.Style.BorderRightWidth = 1
        Me.panelVoltas.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelVoltas.Style.BorderTopWidth = 1
        Me.panelVoltas.Style.CornerDiameter = 4
        Me.panelVoltas.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelVoltas.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelVoltas.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelVoltas.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelVoltas.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelVoltas.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelVoltas.TabIndex = 0
        Me.panelVoltas.Text = "Úpravy koeficientů navýšení"
        '
        'btnClose
        '
        Me.btnClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClose.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(508, 354)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Zavřít"
        '
        'dataCenik
        '
        Me.dataCenik.AllowUserToAddRows = False
        Me.dataCenik.AllowUserToDeleteRows = False
        Me.dataCenik.AllowUserToResizeColumns = False
        Me.dataCenik.AllowUserToResizeRows = False
        Me.dataCenik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataCenik.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataCenik.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dataCenik.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataCenik.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Popis, Me.Cena})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataCenik.DefaultCellStyle = DataGridViewCellStyle22
        Me.dataCenik.EnableHeadersVisualStyles = False
        Me.dataCenik.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dataCenik.Location = New System.Drawing.Point(36, 248)
        Me.dataCenik.Margin = New System.Windows.Forms.Padding(0)
        Me.dataCenik.MultiSelect = False
        Me.dataCenik.Name = "dataCenik"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataCenik.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dataCenik.RowHeadersVisible = False
        Me.dataCenik.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataCenik.SelectAllSignVisible = False
        Me.dataCenik.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dataCenik.Size = New System.Drawing.Size(457, 131)
        Me.dataCenik.StandardTab = True
        Me.dataCenik.TabIndex = 5
        '
        'ID
        '
        Me.ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.DefaultCellStyle = DataGridViewCellStyle5
        Me.ID.HeaderText = "Položka"
        Me.ID.MinimumWidth = 50
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.TextAlignment = System.Drawing.StringAlignment.Center
        Me.ID.Width = 50
        '
        'Popis
        '
        Me.Popis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Popis.DefaultCellStyle = DataGridViewCellStyle6
        Me.Popis.HeaderText = "Popis úkonu"
        Me.Popis.MinimumWidth = 100
        Me.Popis.Name = "Popis"
        Me.Popis.ReadOnly = True
        Me.Popis.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Cena
        '
        Me.Cena.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Cena.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.Cena.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Cena.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Cena.BackgroundStyle.TextColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cena.DefaultCellStyle = DataGridViewCellStyle7
        Me.Cena.DisplayFormat = "0.00 Kč"
        Me.Cena.HeaderText = "Cena"
        Me.Cena.MinimumWidth = 70
        Me.Cena.MinValue = 0
        Me.Cena.Name = "Cena"
        Me.Cena.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cena.ShowUpDown = True
        Me.Cena.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cena.Width = 70
        '
        'btnSaveVoltas
        '
        Me.btnSaveVoltas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSaveVoltas.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSaveVoltas.Location = New System.Drawing.Point(508, 94)
        Me.btnSaveVoltas.Name = "btnSaveVoltas"
        Me.btnSaveVoltas.Size = New System.Drawing.Size(80, 25)
        Me.btnSaveVoltas.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSaveVoltas.TabIndex = 2
        Me.btnSaveVoltas.Text = "Uložit"
        '
        'dataVoltas
        '
        Me.dataVoltas.AllowUserToAddRows = False
        Me.dataVoltas.AllowUserToDeleteRows = False
        Me.dataVoltas.AllowUserToOrderColumns = True
        Me.dataVoltas.AllowUserToResizeColumns = False
        Me.dataVoltas.AllowUserToResizeRows = False
        Me.dataVoltas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataVoltas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dataVoltas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dataVoltas.ColumnHeadersHeight = 20
        Me.dataVoltas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataVoltas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataVoltas.DefaultCellStyle = DataGridViewCellStyle1
        Me.dataVoltas.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dataVoltas.Location = New System.Drawing.Point(36, 52)
        Me.dataVoltas.Margin = New System.Windows.Forms.Padding(0)
        Me.dataVoltas.MultiSelect = False
        Me.dataVoltas.Name = "dataVoltas"
        Me.dataVoltas.RowHeadersVisible = False
        Me.dataVoltas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dataVoltas.Size = New System.Drawing.Size(457, 67)
        Me.dataVoltas.StandardTab = True
        Me.dataVoltas.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Položka"
        Me.Column1.MinimumWidth = 50
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.HeaderText = "Popis úkonu"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column3.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column3.DisplayFormat = "0"
        Me.Column3.HeaderText = "Hodnota"
        Me.Column3.MinimumWidth = 90
        Me.Column3.MinValue = 0
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.ShowUpDown = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 90
        '
        'statusBar
        '
        Me.statusBar.AccessibleDescription = "DotNetBar Bar (statusBar)"
        Me.statusBar.AccessibleName = "DotNetBar Bar"
        Me.statusBar.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.statusBar.AntiAlias = True
        Me.statusBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.statusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusBar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.statusBar.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.statusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblIris})
        Me.statusBar.Location = New System.Drawing.Point(0, 403)
        Me.statusBar.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(629, 19)
        Me.statusBar.Stretch = True
        Me.statusBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.statusBar.TabIndex = 8
        Me.statusBar.TabStop = False
        '
        'lblIris
        '
        Me.lblIris.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.lblIris.Name = "lblIris"
        Me.lblIris.Text = "Legal Copyright © 2016 Agentura Example Company s.r.o. All Rights Reserved"
        Me.lblIris.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblIris.Width = 610
        '
        'frmDlgCenik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 422)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.dataVoltas)
        Me.Controls.Add(Me.dataCenik)
        Me.Controls.Add(Me.btnSaveRecords)
        Me.Controls.Add(Me.btnSaveAll)
        Me.Controls.Add(Me.btnSaveVoltas)
        Me.Controls.Add(Me.lblPlosne)
        Me.Controls.Add(Me.udReCalculate)
        Me.Controls.Add(Me.panelUkon)
        Me.Controls.Add(Me.panelPlosne)
        Me.Controls.Add(Me.panelVoltas)
        Me.Controls.Add(Me.btnClose)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(635, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(635, 450)
        Me.Name = "frmDlgCenik"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Úpravy ceníku"
        CType(Me.udReCalculate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataCenik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataVoltas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSaveRecords As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSaveAll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblPlosne As DevComponents.DotNetBar.LabelX
    Friend WithEvents udReCalculate As System.Windows.Forms.NumericUpDown
    Friend WithEvents panelUkon As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents panelPlosne As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents panelVoltas As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents dataCenik As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents btnSaveVoltas As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ID As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Popis As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Cena As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents dataVoltas As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Column1 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column2 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column3 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents statusBar As DevComponents.DotNetBar.Bar
    Friend WithEvents lblIris As DevComponents.DotNetBar.LabelItem
End Class
