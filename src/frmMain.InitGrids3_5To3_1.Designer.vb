Imports DevComponents.DotNetBar
Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'Column47
        '
        Me.Column47.HeaderText = ""
        Me.Column47.Increment = 1.0R
        Me.Column47.MinimumWidth = 110
        Me.Column47.MinValue = 0.0R
        Me.Column47.Name = "Column47"
        Me.Column47.ReadOnly = True
        Me.Column47.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column47.Width = 110
        '
        'Column48
        '
        Me.Column48.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column48.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column48.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column48.DisplayFormat = "0.00 Kč"
        Me.Column48.Enabled = False
        Me.Column48.HeaderText = ""
        Me.Column48.Increment = 1.0R
        Me.Column48.MinimumWidth = 110
        Me.Column48.MinValue = 0.0R
        Me.Column48.Name = "Column48"
        Me.Column48.ReadOnly = True
        Me.Column48.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column48.Width = 110
        '
        'lblData_4
        '
        '
        '
        '
        Me.lblData_4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_4, 4)
        Me.lblData_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_4.FontBold = True
        Me.lblData_4.Location = New System.Drawing.Point(0, 715)
        Me.lblData_4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_4.Name = "lblData_4"
        Me.lblData_4.Size = New System.Drawing.Size(1014, 20)
        Me.lblData_4.TabIndex = 0
        Me.lblData_4.Text = "Prohlídka elektrických spotřebičů - zjištění stavu"
        Me.lblData_4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'data_3_5
        '
        Me.data_3_5.AllowUserToAddRows = False
        Me.data_3_5.AllowUserToDeleteRows = False
        Me.data_3_5.AllowUserToResizeColumns = False
        Me.data_3_5.AllowUserToResizeRows = False
        Me.data_3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_3_5.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_3_5.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.data_3_5.ColumnHeadersHeight = 20
        Me.data_3_5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_3_5.ColumnHeadersVisible = False
        Me.data_3_5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column37, Me.Column38, Me.Column39, Me.Column40, Me.Column41, Me.Column42})
        Me.tabLayout.SetColumnSpan(Me.data_3_5, 4)
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_3_5.DefaultCellStyle = DataGridViewCellStyle11
        Me.data_3_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_3_5.EnableHeadersVisualStyles = False
        Me.data_3_5.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_3_5.Location = New System.Drawing.Point(0, 648)
        Me.data_3_5.Margin = New System.Windows.Forms.Padding(0)
        Me.data_3_5.MultiSelect = False
        Me.data_3_5.Name = "data_3_5"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_5.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.data_3_5.RowHeadersVisible = False
        Me.data_3_5.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_3_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_3_5.Size = New System.Drawing.Size(1014, 67)
        Me.data_3_5.StandardTab = True
        Me.data_3_5.TabIndex = 7
        '
        'Column37
        '
        Me.Column37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column37.HeaderText = ""
        Me.Column37.MinimumWidth = 70
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        Me.Column37.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column37.Width = 70
        '
        'Column38
        '
        Me.Column38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column38.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column38.HeaderText = ""
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        Me.Column38.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column39
        '
        Me.Column39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column39.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column39.HeaderText = ""
        Me.Column39.MinimumWidth = 70
        Me.Column39.Name = "Column39"
        Me.Column39.ReadOnly = True
        Me.Column39.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column39.Width = 70
        '
        'Column40
        '
        Me.Column40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column40.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column40.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column40.DisplayFormat = "0"
        Me.Column40.HeaderText = ""
        Me.Column40.MinimumWidth = 70
        Me.Column40.MinValue = 0
        Me.Column40.Name = "Column40"
        Me.Column40.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column40.ShowUpDown = True
        Me.Column40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column40.Width = 70
        '
        'Column41
        '
        Me.Column41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column41.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column41.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column41.DisplayFormat = "0.00 Kč"
        Me.Column41.HeaderText = ""
        Me.Column41.Increment = 1.0R
        Me.Column41.MinimumWidth = 110
        Me.Column41.MinValue = 0.0R
        Me.Column41.Name = "Column41"
        Me.Column41.ReadOnly = True
        Me.Column41.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column41.Width = 110
        '
        'Column42
        '
        Me.Column42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column42.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column42.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column42.DisplayFormat = "0.00 Kč"
        Me.Column42.Enabled = False
        Me.Column42.HeaderText = ""
        Me.Column42.Increment = 1.0R
        Me.Column42.MinimumWidth = 110
        Me.Column42.MinValue = 0.0R
        Me.Column42.Name = "Column42"
        Me.Column42.ReadOnly = True
        Me.Column42.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column42.Width = 110
        '
        'data_3_4
        '
        Me.data_3_4.AllowUserToAddRows = False
        Me.data_3_4.AllowUserToDeleteRows = False
        Me.data_3_4.AllowUserToResizeColumns = False
        Me.data_3_4.AllowUserToResizeRows = False
        Me.data_3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_3_4.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_3_4.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.data_3_4.ColumnHeadersHeight = 20
        Me.data_3_4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_3_4.ColumnHeadersVisible = False
        Me.data_3_4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36})
        Me.tabLayout.SetColumnSpan(Me.data_3_4, 4)
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_3_4.DefaultCellStyle = DataGridViewCellStyle17
        Me.data_3_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_3_4.EnableHeadersVisualStyles = False
        Me.data_3_4.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_3_4.Location = New System.Drawing.Point(0, 561)
        Me.data_3_4.Margin = New System.Windows.Forms.Padding(0)
        Me.data_3_4.MultiSelect = False
        Me.data_3_4.Name = "data_3_4"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_4.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.data_3_4.RowHeadersVisible = False
        Me.data_3_4.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_3_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_3_4.Size = New System.Drawing.Size(1014, 67)
        Me.data_3_4.StandardTab = True
        Me.data_3_4.TabIndex = 6
        '
        'Column31
        '
        Me.Column31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column31.HeaderText = ""
        Me.Column31.MinimumWidth = 70
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        Me.Column31.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column31.Width = 70
        '
        'Column32
        '
        Me.Column32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column32.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column32.HeaderText = ""
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        Me.Column32.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column33
        '
        Me.Column33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column33.HeaderText = ""
        Me.Column33.MinimumWidth = 70
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column33.Width = 70
        '
        'Column34
        '
        Me.Column34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column34.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column34.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column34.DisplayFormat = "0"
        Me.Column34.HeaderText = ""
        Me.Column34.MinimumWidth = 70
        Me.Column34.MinValue = 0
        Me.Column34.Name = "Column34"
        Me.Column34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column34.ShowUpDown = True
        Me.Column34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column34.Width = 70
        '
        'Column35
        '
        Me.Column35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column35.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column35.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column35.DisplayFormat = "0.00 Kč"
        Me.Column35.Enabled = False
        Me.Column35.HeaderText = ""
        Me.Column35.Increment = 1.0R
        Me.Column35.MinimumWidth = 110
        Me.Column35.MinValue = 0.0R
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        Me.Column35.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column35.Width = 110
        '
        'Column36
        '
        Me.Column36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column36.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column36.DisplayFormat = "0.00 Kč"
        Me.Column36.Enabled = False
        Me.Column36.HeaderText = ""
        Me.Column36.Increment = 1.0R
        Me.Column36.MinimumWidth = 110
        Me.Column36.MinValue = 0.0R
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column36.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column36.Width = 110
        '
        'lblData_3_4
        '
        '
        '
        '
        Me.lblData_3_4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_3_4, 3)
        Me.lblData_3_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_3_4.FontBold = True
        Me.lblData_3_4.Location = New System.Drawing.Point(70, 541)
        Me.lblData_3_4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_3_4.Name = "lblData_3_4"
        Me.lblData_3_4.Size = New System.Drawing.Size(944, 20)
        Me.lblData_3_4.TabIndex = 0
        Me.lblData_3_4.Text = "V prostoru s nebezpečím požáru :"
        '
        'data_3_3
        '
        Me.data_3_3.AllowUserToAddRows = False
        Me.data_3_3.AllowUserToDeleteRows = False
        Me.data_3_3.AllowUserToResizeColumns = False
        Me.data_3_3.AllowUserToResizeRows = False
        Me.data_3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_3_3.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_3_3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.data_3_3.ColumnHeadersHeight = 20
        Me.data_3_3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_3_3.ColumnHeadersVisible = False
        Me.data_3_3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30})
        Me.tabLayout.SetColumnSpan(Me.data_3_3, 4)
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_3_3.DefaultCellStyle = DataGridViewCellStyle6
        Me.data_3_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_3_3.EnableHeadersVisualStyles = False
        Me.data_3_3.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_3_3.Location = New System.Drawing.Point(0, 474)
        Me.data_3_3.Margin = New System.Windows.Forms.Padding(0)
        Me.data_3_3.MultiSelect = False
        Me.data_3_3.Name = "data_3_3"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_3.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.data_3_3.RowHeadersVisible = False
        Me.data_3_3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_3_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_3_3.Size = New System.Drawing.Size(1014, 67)
        Me.data_3_3.StandardTab = True
        Me.data_3_3.TabIndex = 5
        '
        'Column25
        '
        Me.Column25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column25.HeaderText = ""
        Me.Column25.MinimumWidth = 70
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column25.Width = 70
        '
        'Column26
        '
        Me.Column26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column26.HeaderText = ""
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column27
        '
        Me.Column27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column27.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column27.HeaderText = ""
        Me.Column27.MinimumWidth = 70
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column27.Width = 70
        '
        'Column28
        '
        Me.Column28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column28.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column28.DisplayFormat = "0"
        Me.Column28.HeaderText = ""
        Me.Column28.MinimumWidth = 70
        Me.Column28.MinValue = 0
        Me.Column28.Name = "Column28"
        Me.Column28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column28.ShowUpDown = True
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column28.Width = 70
        '
        'Column29
        '
        Me.Column29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column29.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "C2"
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column29.DisplayFormat = "0.00 Kč"
        Me.Column29.Enabled = False
        Me.Column29.HeaderText = ""
        Me.Column29.Increment = 1.0R
        Me.Column29.MinimumWidth = 110
        Me.Column29.MinValue = 0.0R
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        Me.Column29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column29.Width = 110
        '
        'Column30
        '
        Me.Column30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column30.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "C2"
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column30.DisplayFormat = "0.00 Kč"
        Me.Column30.Enabled = False
        Me.Column30.HeaderText = ""
        Me.Column30.Increment = 1.0R
        Me.Column30.MinimumWidth = 110
        Me.Column30.MinValue = 0.0R
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        Me.Column30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column30.Width = 110
        '
        'lblData_3_3
        '
        '
        '
        '
        Me.lblData_3_3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_3_3, 3)
        Me.lblData_3_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_3_3.FontBold = True
        Me.lblData_3_3.Location = New System.Drawing.Point(70, 454)
        Me.lblData_3_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_3_3.Name = "lblData_3_3"
        Me.lblData_3_3.Size = New System.Drawing.Size(944, 20)
        Me.lblData_3_3.TabIndex = 0
        Me.lblData_3_3.Text = "V prostoru zvlášť nebezpečném :"
        '
        'data_3_2
        '
        Me.data_3_2.AllowUserToAddRows = False
        Me.data_3_2.AllowUserToDeleteRows = False
        Me.data_3_2.AllowUserToResizeColumns = False
        Me.data_3_2.AllowUserToResizeRows = False
        Me.data_3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_3_2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_3_2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.data_3_2.ColumnHeadersHeight = 20
        Me.data_3_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_3_2.ColumnHeadersVisible = False
        Me.data_3_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24})
        Me.tabLayout.SetColumnSpan(Me.data_3_2, 4)
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_3_2.DefaultCellStyle = DataGridViewCellStyle31
        Me.data_3_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_3_2.EnableHeadersVisualStyles = False
        Me.data_3_2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_3_2.Location = New System.Drawing.Point(0, 387)
        Me.data_3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.data_3_2.MultiSelect = False
        Me.data_3_2.Name = "data_3_2"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.data_3_2.RowHeadersVisible = False
        Me.data_3_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_3_2.Size = New System.Drawing.Size(1014, 67)
        Me.data_3_2.StandardTab = True
        Me.data_3_2.TabIndex = 4
        '
        'Column19
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column19.HeaderText = ""
        Me.Column19.MinimumWidth = 70
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column19.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Column19.Width = 70
        '
        'Column20
        '
        Me.Column20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column20.HeaderText = ""
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column21
        '
        Me.Column21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column21.HeaderText = ""
        Me.Column21.MinimumWidth = 70
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column21.Width = 70
        '
        'Column22
        '
        Me.Column22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column22.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N0"
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column22.DisplayFormat = "0"
        Me.Column22.HeaderText = ""
        Me.Column22.MinimumWidth = 70
        Me.Column22.MinValue = 0
        Me.Column22.Name = "Column22"
        Me.Column22.ShowUpDown = True
        Me.Column22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column22.Width = 70
        '
        'Column23
        '
        Me.Column23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column23.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "C2"
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column23.DisplayFormat = "0.00 Kč"
        Me.Column23.HeaderText = ""
        Me.Column23.Increment = 1.0R
        Me.Column23.MinimumWidth = 110
        Me.Column23.MinValue = 0.0R
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column23.Width = 110
        '
        'Column24
        '
        Me.Column24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column24.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "C2"
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle38
        Me.Column24.DisplayFormat = "0.00 Kč"
        Me.Column24.HeaderText = ""
        Me.Column24.Increment = 1.0R
        Me.Column24.MinimumWidth = 110
        Me.Column24.MinValue = 0.0R
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column24.Width = 110
        '
        'lblData_3_2
        '
        '
        '
        '
        Me.lblData_3_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_3_2, 3)
        Me.lblData_3_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_3_2.FontBold = True
        Me.lblData_3_2.Location = New System.Drawing.Point(70, 367)
        Me.lblData_3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_3_2.Name = "lblData_3_2"
        Me.lblData_3_2.Size = New System.Drawing.Size(944, 20)
        Me.lblData_3_2.TabIndex = 0
        Me.lblData_3_2.Text = "V prostoru nebezpečném :"
        '
        'data_3_1
        '
        Me.data_3_1.AllowUserToAddRows = False
        Me.data_3_1.AllowUserToDeleteRows = False
        Me.data_3_1.AllowUserToResizeColumns = False
        Me.data_3_1.AllowUserToResizeRows = False
        Me.data_3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_3_1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_3_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.data_3_1.ColumnHeadersHeight = 20
        Me.data_3_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_3_1.ColumnHeadersVisible = False
        Me.data_3_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18})
        Me.tabLayout.SetColumnSpan(Me.data_3_1, 4)
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_3_1.DefaultCellStyle = DataGridViewCellStyle41
        Me.data_3_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_3_1.EnableHeadersVisualStyles = False
        Me.data_3_1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_3_1.Location = New System.Drawing.Point(0, 300)
        Me.data_3_1.Margin = New System.Windows.Forms.Padding(0)
        Me.data_3_1.MultiSelect = False
        Me.data_3_1.Name = "data_3_1"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_3_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.data_3_1.RowHeadersVisible = False
        Me.data_3_1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_3_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_3_1.Size = New System.Drawing.Size(1014, 67)
        Me.data_3_1.StandardTab = True
        Me.data_3_1.TabIndex = 3
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    End Sub


End Class
