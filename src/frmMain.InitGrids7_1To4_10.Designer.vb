Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'data_7_1
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_7_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.data_7_1.RowHeadersVisible = False
        Me.data_7_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_7_1.Size = New System.Drawing.Size(1014, 221)
        Me.data_7_1.StandardTab = True
        Me.data_7_1.TabIndex = 21
        '
        'Column121
        '
        Me.Column121.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column121.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column121.HeaderText = ""
        Me.Column121.MinimumWidth = 70
        Me.Column121.Name = "Column121"
        Me.Column121.ReadOnly = True
        Me.Column121.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column121.Width = 70
        '
        'Column122
        '
        Me.Column122.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column122.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column122.HeaderText = ""
        Me.Column122.Name = "Column122"
        Me.Column122.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column122.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column123
        '
        Me.Column123.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column123.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column123.HeaderText = ""
        Me.Column123.MinimumWidth = 70
        Me.Column123.Name = "Column123"
        Me.Column123.ReadOnly = True
        Me.Column123.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column123.Width = 70
        '
        'Column124
        '
        Me.Column124.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column124.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column124.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N0"
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column124.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column124.DisplayFormat = "0"
        Me.Column124.HeaderText = ""
        Me.Column124.MinimumWidth = 70
        Me.Column124.MinValue = 0
        Me.Column124.Name = "Column124"
        Me.Column124.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column124.ShowUpDown = True
        Me.Column124.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column124.Width = 70
        '
        'Column125
        '
        Me.Column125.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column125.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "C2"
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column125.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column125.DisplayFormat = "0.00 Kč"
        Me.Column125.HeaderText = ""
        Me.Column125.MinimumWidth = 110
        Me.Column125.MinValue = 0
        Me.Column125.Name = "Column125"
        Me.Column125.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column125.ShowUpDown = True
        Me.Column125.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column125.Width = 110
        '
        'Column126
        '
        Me.Column126.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column126.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column126.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "C2"
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column126.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column126.DisplayFormat = "0.00 Kč"
        Me.Column126.Enabled = False
        Me.Column126.HeaderText = ""
        Me.Column126.Increment = 1.0R
        Me.Column126.MinimumWidth = 110
        Me.Column126.MinValue = 0R
        Me.Column126.Name = "Column126"
        Me.Column126.ReadOnly = True
        Me.Column126.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column126.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column126.Width = 110
        '
        'lblData_7_1
        '
        Me.lblData_7_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_7_1, 3)
        Me.lblData_7_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_7_1.FontBold = True
        Me.lblData_7_1.Location = New System.Drawing.Point(70, 2500)
        Me.lblData_7_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_7_1.Name = "lblData_7_1"
        Me.lblData_7_1.Size = New System.Drawing.Size(944, 20)
        Me.lblData_7_1.TabIndex = 0
        Me.lblData_7_1.Text = "Pomocné práce :"
        '
        'lblData_7
        '
        Me.lblData_7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_7, 4)
        Me.lblData_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_7.FontBold = True
        Me.lblData_7.Location = New System.Drawing.Point(0, 2480)
        Me.lblData_7.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_7.Name = "lblData_7"
        Me.lblData_7.Size = New System.Drawing.Size(1014, 20)
        Me.lblData_7.TabIndex = 0
        Me.lblData_7.Text = "Pomocné práce a materiál při revizi"
        Me.lblData_7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'data_6_2
        '
        Me.data_6_2.AllowUserToAddRows = False
        Me.data_6_2.AllowUserToDeleteRows = False
        Me.data_6_2.AllowUserToResizeColumns = False
        Me.data_6_2.AllowUserToResizeRows = False
        Me.data_6_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_6_2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_6_2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_6_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.data_6_2.ColumnHeadersHeight = 20
        Me.data_6_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_6_2.ColumnHeadersVisible = False
        Me.data_6_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column115, Me.Column116, Me.Column117, Me.Column118, Me.Column119, Me.Column120})
        Me.tabLayout.SetColumnSpan(Me.data_6_2, 4)
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_6_2.DefaultCellStyle = DataGridViewCellStyle35
        Me.data_6_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_6_2.EnableHeadersVisualStyles = False
        Me.data_6_2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_6_2.Location = New System.Drawing.Point(0, 2259)
        Me.data_6_2.Margin = New System.Windows.Forms.Padding(0)
        Me.data_6_2.MultiSelect = False
        Me.data_6_2.Name = "data_6_2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_6_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.data_6_2.RowHeadersVisible = False
        Me.data_6_2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_6_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_6_2.Size = New System.Drawing.Size(1014, 221)
        Me.data_6_2.StandardTab = True
        Me.data_6_2.TabIndex = 20
        '
        'Column115
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column115.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column115.HeaderText = ""
        Me.Column115.MinimumWidth = 70
        Me.Column115.Name = "Column115"
        Me.Column115.ReadOnly = True
        Me.Column115.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column115.Width = 70
        '
        'Column116
        '
        Me.Column116.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column116.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column116.HeaderText = ""
        Me.Column116.Name = "Column116"
        Me.Column116.ReadOnly = True
        Me.Column116.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column117
        '
        Me.Column117.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column117.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column117.HeaderText = ""
        Me.Column117.MinimumWidth = 70
        Me.Column117.Name = "Column117"
        Me.Column117.ReadOnly = True
        Me.Column117.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column117.Width = 70
        '
        'Column118
        '
        Me.Column118.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column118.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column118.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column118.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column118.DisplayFormat = "0"
        Me.Column118.HeaderText = ""
        Me.Column118.MinimumWidth = 70
        Me.Column118.MinValue = 0
        Me.Column118.Name = "Column118"
        Me.Column118.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column118.ShowUpDown = True
        Me.Column118.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column118.Width = 70
        '
        'Column119
        '
        Me.Column119.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column119.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column119.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column119.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column119.DisplayFormat = "0.00"
        Me.Column119.Enabled = False
        Me.Column119.HeaderText = ""
        Me.Column119.Increment = 1.0R
        Me.Column119.MinimumWidth = 110
        Me.Column119.MinValue = 0R
        Me.Column119.Name = "Column119"
        Me.Column119.ReadOnly = True
        Me.Column119.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column119.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column119.Width = 110
        '
        'Column120
        '
        Me.Column120.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column120.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column120.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column120.DisplayFormat = "0.00 Kč"
        Me.Column120.Enabled = False
        Me.Column120.HeaderText = ""
        Me.Column120.Increment = 1.0R
        Me.Column120.MinimumWidth = 110
        Me.Column120.MinValue = 0R
        Me.Column120.Name = "Column120"
        Me.Column120.ReadOnly = True
        Me.Column120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column120.Width = 110
        '
        'lblData_6_2
        '
        Me.lblData_6_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_6_2, 3)
        Me.lblData_6_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_6_2.FontBold = True
        Me.lblData_6_2.Location = New System.Drawing.Point(70, 2239)
        Me.lblData_6_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_6_2.Name = "lblData_6_2"
        Me.lblData_6_2.Size = New System.Drawing.Size(944, 20)
        Me.lblData_6_2.TabIndex = 0
        Me.lblData_6_2.Text = "Demontáž a montáž :"
        '
        'data_6_1
        '
        Me.data_6_1.AllowUserToAddRows = False
        Me.data_6_1.AllowUserToDeleteRows = False
        Me.data_6_1.AllowUserToResizeColumns = False
        Me.data_6_1.AllowUserToResizeRows = False
        Me.data_6_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_6_1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_6_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_6_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.data_6_1.ColumnHeadersHeight = 20
        Me.data_6_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_6_1.ColumnHeadersVisible = False
        Me.data_6_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column109, Me.Column110, Me.Column111, Me.Column112, Me.Column113, Me.Column114})
        Me.tabLayout.SetColumnSpan(Me.data_6_1, 4)
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_6_1.DefaultCellStyle = DataGridViewCellStyle11
        Me.data_6_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_6_1.EnableHeadersVisualStyles = False
        Me.data_6_1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_6_1.Location = New System.Drawing.Point(0, 1886)
        Me.data_6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.data_6_1.MultiSelect = False
        Me.data_6_1.Name = "data_6_1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_6_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.data_6_1.RowHeadersVisible = False
        Me.data_6_1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_6_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_6_1.Size = New System.Drawing.Size(1014, 353)
        Me.data_6_1.StandardTab = True
        Me.data_6_1.TabIndex = 19
        '
        'Column109
        '
        Me.Column109.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column109.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column109.HeaderText = ""
        Me.Column109.MinimumWidth = 70
        Me.Column109.Name = "Column109"
        Me.Column109.ReadOnly = True
        Me.Column109.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column109.Width = 70
        '
        'Column110
        '
        Me.Column110.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column110.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column110.HeaderText = ""
        Me.Column110.Name = "Column110"
        Me.Column110.ReadOnly = True
        Me.Column110.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column111
        '
        Me.Column111.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column111.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column111.HeaderText = ""
        Me.Column111.MinimumWidth = 70
        Me.Column111.Name = "Column111"
        Me.Column111.ReadOnly = True
        Me.Column111.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column111.Width = 70
        '
        'Column112
        '
        Me.Column112.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column112.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column112.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column112.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column112.DisplayFormat = "0"
        Me.Column112.HeaderText = ""
        Me.Column112.MinimumWidth = 70
        Me.Column112.MinValue = 0
        Me.Column112.Name = "Column112"
        Me.Column112.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column112.ShowUpDown = True
        Me.Column112.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column112.Width = 70
        '
        'Column113
        '
        Me.Column113.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column113.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column113.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column113.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column113.DisplayFormat = "0.00 Kč"
        Me.Column113.Enabled = False
        Me.Column113.HeaderText = ""
        Me.Column113.Increment = 1.0R
        Me.Column113.MinimumWidth = 110
        Me.Column113.MinValue = 0R
        Me.Column113.Name = "Column113"
        Me.Column113.ReadOnly = True
        Me.Column113.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column113.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column113.Width = 110
        '
        'Column114
        '
        Me.Column114.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column114.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column114.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column114.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column114.DisplayFormat = "0.00 Kč"
        Me.Column114.Enabled = False
        Me.Column114.HeaderText = ""
        Me.Column114.Increment = 1.0R
        Me.Column114.MinimumWidth = 110
        Me.Column114.MinValue = 0R
        Me.Column114.Name = "Column114"
        Me.Column114.ReadOnly = True
        Me.Column114.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column114.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column114.Width = 110
        '
        'lblData_6_1
        '
        Me.lblData_6_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_6_1, 3)
        Me.lblData_6_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_6_1.FontBold = True
        Me.lblData_6_1.Location = New System.Drawing.Point(70, 1866)
        Me.lblData_6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_6_1.Name = "lblData_6_1"
        Me.lblData_6_1.Size = New System.Drawing.Size(944, 20)
        Me.lblData_6_1.TabIndex = 0
        Me.lblData_6_1.Text = "Izolační odpory :"
        '
        'lblData_6
        '
        Me.lblData_6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_6, 4)
        Me.lblData_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_6.FontBold = True
        Me.lblData_6.Location = New System.Drawing.Point(0, 1846)
        Me.lblData_6.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_6.Name = "lblData_6"
        Me.lblData_6.Size = New System.Drawing.Size(1014, 20)
        Me.lblData_6.TabIndex = 0
        Me.lblData_6.Text = "Měření při revizi"
        Me.lblData_6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'data_5
        '
        Me.data_5.AllowUserToAddRows = False
        Me.data_5.AllowUserToDeleteRows = False
        Me.data_5.AllowUserToResizeColumns = False
        Me.data_5.AllowUserToResizeRows = False
        Me.data_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_5.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_5.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.data_5.ColumnHeadersHeight = 20
        Me.data_5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_5.ColumnHeadersVisible = False
        Me.data_5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column103, Me.Column104, Me.Column105, Me.Column106, Me.Column107, Me.Column108})
        Me.tabLayout.SetColumnSpan(Me.data_5, 4)
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_5.DefaultCellStyle = DataGridViewCellStyle20
        Me.data_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_5.EnableHeadersVisualStyles = False
        Me.data_5.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_5.Location = New System.Drawing.Point(0, 1779)
        Me.data_5.Margin = New System.Windows.Forms.Padding(0)
        Me.data_5.MultiSelect = False
        Me.data_5.Name = "data_5"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_5.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.data_5.RowHeadersVisible = False
        Me.data_5.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_5.Size = New System.Drawing.Size(1014, 67)
        Me.data_5.StandardTab = True
        Me.data_5.TabIndex = 18
        '
        'Column103
        '
        Me.Column103.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column103.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column103.HeaderText = ""
        Me.Column103.MinimumWidth = 70
        Me.Column103.Name = "Column103"
        Me.Column103.ReadOnly = True
        Me.Column103.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column103.Width = 70
        '
        'Column104
        '
        Me.Column104.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column104.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column104.HeaderText = ""
        Me.Column104.Name = "Column104"
        Me.Column104.ReadOnly = True
        Me.Column104.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column105
        '
        Me.Column105.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column105.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column105.HeaderText = ""
        Me.Column105.MinimumWidth = 70
        Me.Column105.Name = "Column105"
        Me.Column105.ReadOnly = True
        Me.Column105.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column105.Width = 70
        '
        'Column106
        '
        Me.Column106.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column106.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column106.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column106.DisplayFormat = "0"
        Me.Column106.HeaderText = ""
        Me.Column106.MinimumWidth = 70
        Me.Column106.MinValue = 0
        Me.Column106.Name = "Column106"
        Me.Column106.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column106.ShowUpDown = True
        Me.Column106.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column106.Width = 70
        '
        'Column107
        '
        Me.Column107.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column107.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column107.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C2"
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column107.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column107.DisplayFormat = "0.00 Kč"
        Me.Column107.Enabled = False
        Me.Column107.HeaderText = ""
        Me.Column107.Increment = 1.0R
        Me.Column107.MinimumWidth = 110
        Me.Column107.MinValue = 0R
        Me.Column107.Name = "Column107"
        Me.Column107.ReadOnly = True
        Me.Column107.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column107.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column107.Width = 110
        '
        'Column108
        '
        Me.Column108.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column108.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "C2"
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column108.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column108.DisplayFormat = "0.00 Kč"
        Me.Column108.Enabled = False
        Me.Column108.HeaderText = ""
        Me.Column108.Increment = 1.0R
        Me.Column108.MinimumWidth = 110
        Me.Column108.MinValue = 0R
        Me.Column108.Name = "Column108"
        Me.Column108.ReadOnly = True
        Me.Column108.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column108.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column108.Width = 110
        '
        'lblData_5
        '
        Me.lblData_5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_5, 4)
        Me.lblData_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_5.FontBold = True
        Me.lblData_5.Location = New System.Drawing.Point(0, 1759)
        Me.lblData_5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_5.Name = "lblData_5"
        Me.lblData_5.Size = New System.Drawing.Size(1014, 20)
        Me.lblData_5.TabIndex = 0
        Me.lblData_5.Text = "Prohlídka hromosvodu - zjištění stavu"
        Me.lblData_5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'data_4_10
        '
        Me.data_4_10.AllowUserToAddRows = False
        Me.data_4_10.AllowUserToDeleteRows = False
        Me.data_4_10.AllowUserToResizeColumns = False
        Me.data_4_10.AllowUserToResizeRows = False
        Me.data_4_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_4_10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_4_10.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_4_10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.data_4_10.ColumnHeadersHeight = 20
        Me.data_4_10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_4_10.ColumnHeadersVisible = False
        Me.data_4_10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column97, Me.Column98, Me.Column99, Me.Column100, Me.Column101, Me.Column102})
        Me.tabLayout.SetColumnSpan(Me.data_4_10, 4)
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_4_10.DefaultCellStyle = DataGridViewCellStyle38
        Me.data_4_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_4_10.EnableHeadersVisualStyles = False
        Me.data_4_10.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_4_10.Location = New System.Drawing.Point(0, 1670)
        Me.data_4_10.Margin = New System.Windows.Forms.Padding(0)
        Me.data_4_10.MultiSelect = False
        Me.data_4_10.Name = "data_4_10"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_4_10.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.data_4_10.RowHeadersVisible = False
        Me.data_4_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_4_10.Size = New System.Drawing.Size(1014, 89)
        Me.data_4_10.StandardTab = True
        Me.data_4_10.TabIndex = 17
        '
        'Column97
        '
        Me.Column97.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column97.DefaultCellStyle = DataGridViewCellStyle40
        Me.Column97.HeaderText = ""
        Me.Column97.MinimumWidth = 70
        Me.Column97.Name = "Column97"
        Me.Column97.ReadOnly = True
        Me.Column97.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column97.Width = 70
        '
        'Column98
        '
        Me.Column98.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column98.DefaultCellStyle = DataGridViewCellStyle43
        Me.Column98.HeaderText = ""
        Me.Column98.Name = "Column98"
        Me.Column98.ReadOnly = True
        Me.Column98.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column99
        '
        Me.Column99.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column99.DefaultCellStyle = DataGridViewCellStyle41
        Me.Column99.HeaderText = ""
        Me.Column99.MinimumWidth = 70
        Me.Column99.Name = "Column99"
        Me.Column99.ReadOnly = True
        Me.Column99.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column99.Width = 70
        '
        'Column100
        '
        Me.Column100.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N0"
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column100.DefaultCellStyle = DataGridViewCellStyle44
        Me.Column100.DisplayFormat = "0"
        Me.Column100.HeaderText = ""
        Me.Column100.MinimumWidth = 70
        Me.Column100.MinValue = 0
        Me.Column100.Name = "Column100"
        Me.Column100.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column100.ShowUpDown = True
        Me.Column100.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column100.Width = 70
        '
        'Column101
        '
        Me.Column101.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column101.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
