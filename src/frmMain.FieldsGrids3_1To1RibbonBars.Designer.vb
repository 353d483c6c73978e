Imports System.Drawing.Imaging
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

Partial Public Class frmMain
    Inherits Global.DevComponents.DotNetBar.RibbonForm

    Friend WithEvents Column21 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column22 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents Column23 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Column24 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents data_3_1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Column13 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column14 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column15 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column16 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents Column17 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Column18 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents data_2 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Column7 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column8 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column9 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column10 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents Column11 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Column12 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents data_1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents tabBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Column133 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column134 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column135 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents Column136 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents dataHeader As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Column137 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column138 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column139 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column140 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column141 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column142 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column1 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column2 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column3 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Column4 As DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn
    Friend WithEvents Column5 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Column6 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Public WithEvents data_8 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents browserView As System.Windows.Forms.WebBrowser
    Private WithEvents ribbonBarFaktura As DevComponents.DotNetBar.RibbonBar
    Private WithEvents statusBar As DevComponents.DotNetBar.Bar
    Private WithEvents ribbonMain As DevComponents.DotNetBar.RibbonControl
    Private WithEvents ribbonPanelRevize As DevComponents.DotNetBar.RibbonPanel
    Private WithEvents btnEditDodavatel As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnEditOdberatel As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnEditFakturu As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ribbonBarPrint As DevComponents.DotNetBar.RibbonBar
    Private WithEvents btnPrintFile As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnPrintDoklad As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ribbonBarRevize As DevComponents.DotNetBar.RibbonBar
    Private WithEvents btnRevizeNew As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnRevizeOpen As DevComponents.DotNetBar.ButtonItem
End Class
