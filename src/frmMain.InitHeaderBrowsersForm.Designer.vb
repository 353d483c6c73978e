Imports DevComponents.DotNetBar
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.IO.Compression

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblCenaFaktura.Text = "Celkem výkony dle Ceníku k fakturaci (bez DPH) :"
        Me.lblCenaFaktura.TextAlignment = System.Drawing.StringAlignment.Far
        Me.dataHeader.AllowUserToAddRows = False
        Me.dataHeader.AllowUserToDeleteRows = False
        Me.dataHeader.AllowUserToResizeColumns = False
        Me.dataHeader.AllowUserToResizeRows = False
        Me.dataHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dataHeader.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataHeader.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dataHeader.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dataHeader.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataHeader.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.dataHeader.ColumnHeadersHeight = 20
        Me.dataHeader.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataHeader.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column137, Me.Column138, Me.Column139, Me.Column140, Me.Column141, Me.Column142})
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataHeader.DefaultCellStyle = DataGridViewCellStyle50
        Me.dataHeader.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataHeader.EnableHeadersVisualStyles = False
        Me.dataHeader.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dataHeader.Location = New System.Drawing.Point(1, 0)
        Me.dataHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.dataHeader.MultiSelect = False
        Me.dataHeader.Name = "dataHeader"
        Me.dataHeader.ReadOnly = True
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataHeader.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dataHeader.RowHeadersVisible = False
        Me.dataHeader.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataHeader.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dataHeader.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dataHeader.Size = New System.Drawing.Size(996, 20)
        Me.dataHeader.StandardTab = True
        Me.dataHeader.TabIndex = 24
        Me.dataHeader.TabStop = False
        'Column137
        Me.Column137.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column137.DefaultCellStyle = DataGridViewCellStyle52
        Me.Column137.HeaderText = "Položka"
        Me.Column137.MinimumWidth = 70
        Me.Column137.Name = "Column137"
        Me.Column137.ReadOnly = True
        Me.Column137.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column137.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Column137.Width = 70
        'Column138
        Me.Column138.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column138.DefaultCellStyle = DataGridViewCellStyle53
        Me.Column138.HeaderText = "Popis úkonu"
        Me.Column138.Name = "Column138"
        Me.Column138.ReadOnly = True
        Me.Column138.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column139
        Me.Column139.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column139.DefaultCellStyle = DataGridViewCellStyle54
        Me.Column139.HeaderText = "Jednotka"
        Me.Column139.MinimumWidth = 70
        Me.Column139.Name = "Column139"
        Me.Column139.ReadOnly = True
        Me.Column139.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column139.Width = 70
        'Column140
        Me.Column140.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N0"
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column140.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column140.HeaderText = "Počet"
        Me.Column140.MinimumWidth = 70
        Me.Column140.Name = "Column140"
        Me.Column140.ReadOnly = True
        Me.Column140.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column140.TextAlignment = System.Drawing.StringAlignment.Far
        Me.Column140.Width = 70
        'Column141
        Me.Column141.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "C2"
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column141.DefaultCellStyle = DataGridViewCellStyle56
        Me.Column141.HeaderText = "Cena / jednotka"
        Me.Column141.MinimumWidth = 110
        Me.Column141.Name = "Column141"
        Me.Column141.ReadOnly = True
        Me.Column141.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column141.TextAlignment = System.Drawing.StringAlignment.Far
        Me.Column141.Width = 110
        'Column142
        Me.Column142.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle57.Format = "C2"
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column142.DefaultCellStyle = DataGridViewCellStyle57
        Me.Column142.HeaderText = "Cena celkem"
        Me.Column142.MinimumWidth = 110
        Me.Column142.Name = "Column142"
        Me.Column142.ReadOnly = True
        Me.Column142.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column142.TextAlignment = System.Drawing.StringAlignment.Far
        Me.Column142.Width = 110
        'tabItemRevize
        Me.tabItemRevize.AttachedControl = Me.tabPanelRevize
        Me.tabItemRevize.CloseButtonVisible = False
        Me.tabItemRevize.GlobalItem = False
        Me.tabItemRevize.Name = "tabItemRevize"
        Me.tabItemRevize.Text = "Revizní zpráva"
        'tabPanelWebBrowser
        Me.tabPanelWebBrowser.Controls.Add(Me.panelWebBrowser)
        Me.tabPanelWebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelWebBrowser.Location = New System.Drawing.Point(0, 30)
        Me.tabPanelWebBrowser.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPanelWebBrowser.Name = "tabPanelWebBrowser"
        Me.tabPanelWebBrowser.Size = New System.Drawing.Size(1014, 488)
        Me.tabPanelWebBrowser.TabIndex = 1
        Me.tabPanelWebBrowser.TabItem = Me.tabItemWebBrowser
        Me.tabPanelWebBrowser.Visible = False
        'panelWebBrowser
        Me.panelWebBrowser.Controls.Add(Me.browserWeb)
        Me.panelWebBrowser.Controls.Add(Me.barBrowserNavigation)
        Me.panelWebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelWebBrowser.Location = New System.Drawing.Point(0, 0)
        Me.panelWebBrowser.Margin = New System.Windows.Forms.Padding(0)
        Me.panelWebBrowser.Name = "panelWebBrowser"
        Me.panelWebBrowser.Size = New System.Drawing.Size(1014, 488)
        Me.panelWebBrowser.TabIndex = 3
        'browserWeb
        Me.browserWeb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.browserWeb.IsWebBrowserContextMenuEnabled = False
        Me.browserWeb.Location = New System.Drawing.Point(0, 33)
        Me.browserWeb.Margin = New System.Windows.Forms.Padding(0)
        Me.browserWeb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browserWeb.Name = "browserWeb"
        Me.browserWeb.ScriptErrorsSuppressed = True
        Me.browserWeb.Size = New System.Drawing.Size(1014, 455)
        Me.browserWeb.TabIndex = 29
        Me.browserWeb.WebBrowserShortcutsEnabled = False
        'barBrowserNavigation
        Me.barBrowserNavigation.AntiAlias = True
        Me.barBrowserNavigation.Dock = System.Windows.Forms.DockStyle.Top
        Me.barBrowserNavigation.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.barBrowserNavigation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.barBrowserNavigation.IsMaximized = False
        Me.barBrowserNavigation.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnBrowserPrint, Me.btnBrowserStop, Me.btnBrowserRefresh, Me.btnBrowsrBack, Me.btnBrowserNext, Me.cbBrowserAdress, Me.btnBrowserGo})
        Me.barBrowserNavigation.Location = New System.Drawing.Point(0, 0)
        Me.barBrowserNavigation.Margin = New System.Windows.Forms.Padding(0)
        Me.barBrowserNavigation.Name = "barBrowserNavigation"
        Me.barBrowserNavigation.Size = New System.Drawing.Size(1014, 33)
        Me.barBrowserNavigation.Stretch = True
        Me.barBrowserNavigation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.barBrowserNavigation.TabIndex = 0
        Me.barBrowserNavigation.TabStop = False
        'btnBrowserPrint
        Me.btnBrowserPrint.Image = My.Resources.Resources.GoPrint
        Me.btnBrowserPrint.Name = "btnBrowserPrint"
        Me.btnBrowserPrint.Text = "Print"
        Me.btnBrowserPrint.Tooltip = "Vytisknout stránku"
        'btnBrowserStop
        Me.btnBrowserStop.CanCustomize = False
        Me.btnBrowserStop.Image = My.Resources.Resources.GoStop
        Me.btnBrowserStop.Name = "btnBrowserStop"
        Me.btnBrowserStop.Text = "Stop"
        Me.btnBrowserStop.Tooltip = "Zastavit načítání"
        'btnBrowserRefresh
        Me.btnBrowserRefresh.CanCustomize = False
        Me.btnBrowserRefresh.Image = My.Resources.Resources.GoRefresh
        Me.btnBrowserRefresh.Name = "btnBrowserRefresh"
        Me.btnBrowserRefresh.Text = "Refresh"
        Me.btnBrowserRefresh.Tooltip = "Znovu"
        'btnBrowsrBack
        Me.btnBrowsrBack.CanCustomize = False
        Me.btnBrowsrBack.Image = My.Resources.Resources.GoBack
        Me.btnBrowsrBack.Name = "btnBrowsrBack"
        Me.btnBrowsrBack.Text = "Back"
        Me.btnBrowsrBack.Tooltip = "Přejít zpět"
        'btnBrowserNext
        Me.btnBrowserNext.CanCustomize = False
        Me.btnBrowserNext.Image = My.Resources.Resources.GoNext
        Me.btnBrowserNext.Name = "btnBrowserNext"
        Me.btnBrowserNext.Text = "Next"
        Me.btnBrowserNext.Tooltip = "Přejít vpřed"
        'cbBrowserAdress
        Me.cbBrowserAdress.CanCustomize = False
        Me.cbBrowserAdress.DropDownHeight = 106
        Me.cbBrowserAdress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbBrowserAdress.Name = "cbBrowserAdress"
        Me.cbBrowserAdress.Stretch = True
        'btnBrowserGo
        Me.btnBrowserGo.CanCustomize = False
        Me.btnBrowserGo.Image = My.Resources.Resources.GoWeb
        Me.btnBrowserGo.Name = "btnBrowserGo"
        Me.btnBrowserGo.Tooltip = "Přejít na stránku"
        'tabItemWebBrowser
        Me.tabItemWebBrowser.AttachedControl = Me.tabPanelWebBrowser
        Me.tabItemWebBrowser.CanCustomize = False
        Me.tabItemWebBrowser.GlobalItem = False
        Me.tabItemWebBrowser.Name = "tabItemWebBrowser"
        Me.tabItemWebBrowser.Text = "On-line web browser"
        Me.tabItemWebBrowser.Visible = False
        'tabPanelClient
        Me.tabPanelClient.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.tabPanelClient.Controls.Add(Me.browserView)
        Me.tabPanelClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelClient.Location = New System.Drawing.Point(0, 30)
        Me.tabPanelClient.Name = "tabPanelClient"
        Me.tabPanelClient.Size = New System.Drawing.Size(1014, 488)
        Me.tabPanelClient.TabIndex = 0
        Me.tabPanelClient.TabItem = Me.tabItemViewBrowser
        Me.tabPanelClient.Visible = False
        'browserView
        Me.browserView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.browserView.IsWebBrowserContextMenuEnabled = False
        Me.browserView.Location = New System.Drawing.Point(0, 0)
        Me.browserView.Margin = New System.Windows.Forms.Padding(0)
        Me.browserView.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browserView.Name = "browserView"
        Me.browserView.Size = New System.Drawing.Size(1014, 488)
        Me.browserView.TabIndex = 0
        Me.browserView.WebBrowserShortcutsEnabled = False
        'tabItemViewBrowser
        Me.tabItemViewBrowser.AttachedControl = Me.tabPanelClient
        Me.tabItemViewBrowser.GlobalItem = False
        Me.tabItemViewBrowser.Name = "tabItemViewBrowser"
        Me.tabItemViewBrowser.Text = "Rychlý náhled"
        Me.tabItemViewBrowser.Visible = False
        'frmMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.tabClient)
        Me.Controls.Add(Me.ribbonMain)
        Me.Controls.Add(Me.statusBar)
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ribbonMain.ResumeLayout(False)
        Me.ribbonMain.PerformLayout()
        Me.ribbonPanelSettings.ResumeLayout(False)
        Me.ribbonPanelRevize.ResumeLayout(False)
        Me.ribbonPanelAddOn_1.ResumeLayout(False)
        Me.ribbonPanelAddOn_2.ResumeLayout(False)
        CType(Me.tabClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClient.ResumeLayout(False)
        Me.tabPanelRevize.ResumeLayout(False)
        Me.tabLayout.ResumeLayout(False)
        CType(Me.data_7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBottom.ResumeLayout(False)
        CType(Me.data_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSleva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPanelWebBrowser.ResumeLayout(False)
        Me.panelWebBrowser.ResumeLayout(False)
        CType(Me.barBrowserNavigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPanelClient.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
