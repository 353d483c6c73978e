<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArchive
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.statusBar = New DevComponents.DotNetBar.Bar()
        Me.lblBRAROZO = New DevComponents.DotNetBar.LabelItem()
        Me.btnNewArchive = New DevComponents.DotNetBar.ButtonX()
        Me.btnOpenArchive = New DevComponents.DotNetBar.ButtonX()
        Me.btnCloseArchive = New DevComponents.DotNetBar.ButtonX()
        Me.btnSaveArchive = New DevComponents.DotNetBar.ButtonX()
        Me.btnDeleteArchive = New DevComponents.DotNetBar.ButtonX()
        Me.btnAddFile = New DevComponents.DotNetBar.ButtonX()
        Me.btnRemoveFile = New DevComponents.DotNetBar.ButtonX()
        Me.btnRemoveAll = New DevComponents.DotNetBar.ButtonX()
        Me.btnExtract = New DevComponents.DotNetBar.ButtonX()
        Me.btnExtractAll = New DevComponents.DotNetBar.ButtonX()
        Me.panelArchiv = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.dataView = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column1 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column2 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column3 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column4 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column5 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.checkDeleteAfter = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnCloseMe = New DevComponents.DotNetBar.ButtonX()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.statusBar.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.statusBar.IsMaximized = False
        Me.statusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblBRAROZO})
        Me.statusBar.Location = New System.Drawing.Point(0, 343)
        Me.statusBar.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(514, 19)
        Me.statusBar.Stretch = True
        Me.statusBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.statusBar.TabIndex = 0
        Me.statusBar.TabStop = False
        '
        'lblBRAROZO
        '
        Me.lblBRAROZO.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.lblBRAROZO.Name = "lblBRAROZO"
        Me.lblBRAROZO.Text = "Legal Copyright © 2016 Example Company s.r.o. All Rights Reserved"
        Me.lblBRAROZO.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblBRAROZO.Width = 500
        '
        'btnNewArchive
        '
        Me.btnNewArchive.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNewArchive.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnNewArchive.Location = New System.Drawing.Point(10, 15)
        Me.btnNewArchive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNewArchive.Name = "btnNewArchive"
        Me.btnNewArchive.Size = New System.Drawing.Size(80, 25)
        Me.btnNewArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnNewArchive.TabIndex = 1
        Me.btnNewArchive.Text = "Nový Archiv"
        '
        'btnOpenArchive
        '
        Me.btnOpenArchive.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOpenArchive.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnOpenArchive.Location = New System.Drawing.Point(110, 15)
        Me.btnOpenArchive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenArchive.Name = "btnOpenArchive"
        Me.btnOpenArchive.Size = New System.Drawing.Size(80, 25)
        Me.btnOpenArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnOpenArchive.TabIndex = 2
        Me.btnOpenArchive.Text = "Otevřít Archiv"
        '
        'btnCloseArchive
        '
        Me.btnCloseArchive.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCloseArchive.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnCloseArchive.Location = New System.Drawing.Point(210, 15)
        Me.btnCloseArchive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseArchive.Name = "btnCloseArchive"
        Me.btnCloseArchive.Size = New System.Drawing.Size(80, 25)
        Me.btnCloseArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnCloseArchive.TabIndex = 3
        Me.btnCloseArchive.Text = "Zavřít Archiv"
        '
        'btnSaveArchive
        '
        Me.btnSaveArchive.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSaveArchive.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnSaveArchive.Location = New System.Drawing.Point(310, 15)
        Me.btnSaveArchive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSaveArchive.Name = "btnSaveArchive"
        Me.btnSaveArchive.Size = New System.Drawing.Size(80, 25)
        Me.btnSaveArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnSaveArchive.TabIndex = 4
        Me.btnSaveArchive.Text = "Uložit Archiv"
        '
        'btnDeleteArchive
        '
        Me.btnDeleteArchive.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDeleteArchive.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnDeleteArchive.Location = New System.Drawing.Point(410, 15)
        Me.btnDeleteArchive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDeleteArchive.Name = "btnDeleteArchive"
        Me.btnDeleteArchive.Size = New System.Drawing.Size(80, 25)
        Me.btnDeleteArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnDeleteArchive.TabIndex = 5
        Me.btnDeleteArchive.Text = "Smazat Archiv"
        '
        'btnAddFile
        '
        Me.btnAddFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAddFile.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnAddFile.Location = New System.Drawing.Point(10, 270)
        Me.btnAddFile.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAddFile.Name = "btnAddFile"
        Me.btnAddFile.Size = New System.Drawing.Size(80, 25)
        Me.btnAddFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnAddFile.TabIndex = 6
        Me.btnAddFile.Text = "Přidat ..."
        '
        'btnRemoveFile
        '
        Me.btnRemoveFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRemoveFile.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnRemoveFile.Location = New System.Drawing.Point(110, 270)
        Me.btnRemoveFile.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRemoveFile.Name = "btnRemoveFile"
        Me.btnRemoveFile.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnRemoveFile.TabIndex = 7
        Me.btnRemoveFile.Text = "Odstranit ..."
        '
        'btnRemoveAll
        '
        Me.btnRemoveAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRemoveAll.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnRemoveAll.Location = New System.Drawing.Point(210, 270)
        Me.btnRemoveAll.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRemoveAll.Name = "btnRemoveAll"
        Me.btnRemoveAll.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnRemoveAll.TabIndex = 8
        Me.btnRemoveAll.Text = "Odtranit vše"
        '
        'btnExtract
        '
        Me.btnExtract.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExtract.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExtract.Location = New System.Drawing.Point(310, 270)
        Me.btnExtract.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtract.Name = "btnExtract"
        Me.btnExtract.Size = New System.Drawing.Size(80, 25)
        Me.btnExtract.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnExtract.TabIndex = 9
        Me.btnExtract.Text = "Extrahovat ..."
        '
        'btnExtractAll
        '
        Me.btnExtractAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExtractAll.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExtractAll.Location = New System.Drawing.Point(410, 270)
        Me.btnExtractAll.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtractAll.Name = "btnExtractAll"
        Me.btnExtractAll.Size = New System.Drawing.Size(80, 25)
        Me.btnExtractAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnExtractAll.TabIndex = 10
        Me.btnExtractAll.Text = "Extrahovat vše"
        '
        'panelArchiv
        '
        Me.panelArchiv.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelArchiv.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panelArchiv.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelArchiv.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelArchiv.Location = New System.Drawing.Point(10, 50)
        Me.panelArchiv.Margin = New System.Windows.Forms.Padding(0)
        Me.panelArchiv.Name = "panelArchiv"
        Me.panelArchiv.Size = New System.Drawing.Size(480, 30)
        '
        '
        '
        Me.panelArchiv.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.Item_MouseDownBackground2
        Me.panelArchiv.Style.BackColorGradientAngle = 90
        Me.panelArchiv.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Item_MouseDownBackground
        Me.panelArchiv.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelArchiv.Style.BorderBottomWidth = 1
        Me.panelArchiv.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ToolStripPanelGradientEnd
        Me.panelArchiv.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelArchiv.Style.BorderLeftWidth = 1
        Me.panelArchiv.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelArchiv.Style.BorderRightWidth = 1
        Me.panelArchiv.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelArchiv.Style.BorderTopWidth = 1
        Me.panelArchiv.Style.CornerDiameter = 4
        Me.panelArchiv.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelArchiv.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelArchiv.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
        Me.panelArchiv.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelArchiv.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelArchiv.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelArchiv.TabIndex = 0
        Me.panelArchiv.Text = "Obsah Archivu"
        '
        'dataView
        '
        Me.dataView.AllowUserToAddRows = False
        Me.dataView.AllowUserToDeleteRows = False
        Me.dataView.AllowUserToResizeColumns = False
        Me.dataView.AllowUserToResizeRows = False
        Me.dataView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dataView.ColumnHeadersHeight = 22
        Me.dataView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.dataView.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataView.DefaultCellStyle = DataGridViewCellStyle2
        Me.dataView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataView.EnableHeadersVisualStyles = False
        Me.dataView.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dataView.HighlightSelectedColumnHeaders = False
        Me.dataView.Location = New System.Drawing.Point(10, 85)
        Me.dataView.Margin = New System.Windows.Forms.Padding(0)
        Me.dataView.Name = "dataView"
        Me.dataView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dataView.RowHeadersVisible = False
        Me.dataView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataView.SelectAllSignVisible = False
        Me.dataView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dataView.Size = New System.Drawing.Size(480, 176)
        Me.dataView.TabIndex = 13
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.HeaderText = "Název"
        Me.Column1.MinimumWidth = 10
        Me.Column1.Name = "Column1"
        Me.Column1.PaddingLeft = 5
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.HeaderText = "Typ"
        Me.Column2.MinimumWidth = 70
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column3.FillWeight = 80.0!
        Me.Column3.HeaderText = "Velikost (kB)"
        Me.Column3.MinimumWidth = 80
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "g"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column4.HeaderText = "Vytvořen dne"
        Me.Column4.MinimumWidth = 100
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Column5
        '
        Me.Column5.HeaderText = "Path"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'checkDeleteAfter
        '
        Me.checkDeleteAfter.AutoSize = True
        '
        '
        '
        Me.checkDeleteAfter.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.checkDeleteAfter.Location = New System.Drawing.Point(10, 305)
        Me.checkDeleteAfter.Margin = New System.Windows.Forms.Padding(0)
        Me.checkDeleteAfter.Name = "checkDeleteAfter"
        Me.checkDeleteAfter.Size = New System.Drawing.Size(205, 17)
        Me.checkDeleteAfter.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.checkDeleteAfter.TabIndex = 11
        Me.checkDeleteAfter.Text = "Po archivaci odstranit soubory z disku"
        '
        'btnCloseMe
        '
        Me.btnCloseMe.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCloseMe.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnCloseMe.Location = New System.Drawing.Point(410, 305)
        Me.btnCloseMe.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMe.Name = "btnCloseMe"
        Me.btnCloseMe.Size = New System.Drawing.Size(80, 25)
        Me.btnCloseMe.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.btnCloseMe.TabIndex = 12
        Me.btnCloseMe.Text = "Konec"
        '
        'dlgOpen
        '
        '
        'dlgSave
        '
        '
        'dlgFolder
        '
        '
        'frmArchive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 362)
        Me.Controls.Add(Me.btnCloseMe)
        Me.Controls.Add(Me.checkDeleteAfter)
        Me.Controls.Add(Me.dataView)
        Me.Controls.Add(Me.panelArchiv)
        Me.Controls.Add(Me.btnExtractAll)
        Me.Controls.Add(Me.btnExtract)
        Me.Controls.Add(Me.btnRemoveAll)
        Me.Controls.Add(Me.btnRemoveFile)
        Me.Controls.Add(Me.btnAddFile)
        Me.Controls.Add(Me.btnDeleteArchive)
        Me.Controls.Add(Me.btnSaveArchive)
        Me.Controls.Add(Me.btnCloseArchive)
        Me.Controls.Add(Me.btnOpenArchive)
        Me.Controls.Add(Me.btnNewArchive)
        Me.Controls.Add(Me.statusBar)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 390)
        Me.MinimumSize = New System.Drawing.Size(520, 390)
        Me.Name = "frmArchive"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Test práce s archivy"
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents statusBar As DevComponents.DotNetBar.Bar
    Friend WithEvents lblBRAROZO As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnNewArchive As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnOpenArchive As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCloseArchive As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDeleteArchive As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnAddFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnRemoveFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnRemoveAll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExtract As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExtractAll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents panelArchiv As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents dataView As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents btnCloseMe As DevComponents.DotNetBar.ButtonX
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Column1 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column2 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column3 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column4 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column5 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
    Public WithEvents btnSaveArchive As DevComponents.DotNetBar.ButtonX
    Public WithEvents checkDeleteAfter As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
