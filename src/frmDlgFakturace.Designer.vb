<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlgFakturace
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

    Friend WithEvents tabPanelODB As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents panelODB As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tabItemODB As DevComponents.DotNetBar.SuperTabItem

    Friend WithEvents tabPanelDOD As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents panelDOD As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tabItemDOD As DevComponents.DotNetBar.SuperTabItem

    Friend WithEvents txtDSymbolSpecial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDSymbolConst As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDBanka As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDMail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDDIC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDICO As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDAddress As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDName As DevComponents.DotNetBar.Controls.TextBoxX

    Friend WithEvents lblDInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDSymbolSpecial As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDSymbolConst As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDBanka As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDMail As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDPhone As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDDIC As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDICO As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDAddress As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDName As DevComponents.DotNetBar.LabelX

    Friend WithEvents panelDBase As DevComponents.DotNetBar.Controls.GroupPanel

    Friend WithEvents btnDClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDOK As DevComponents.DotNetBar.ButtonX


    Friend WithEvents txtOObjekt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOMail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtODIC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOICO As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOAddress As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents dtpOOD As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpODO As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnODPH As DevComponents.DotNetBar.Controls.CheckBoxX

    Friend WithEvents lblOInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOObdobi_2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOObdobi_1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOObjekt As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOMail As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOPhome As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblODIC As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOICO As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOAddress As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblOName As DevComponents.DotNetBar.LabelX
    Friend WithEvents panelOObjekt As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents panelOBase As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnOClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnOOK As DevComponents.DotNetBar.ButtonX

    Friend WithEvents tabPanelFaktura As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents panelFaktura As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tabItemFaktura As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents panelFBase As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents lblFObjednavka As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFSmlouva As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFFaktura As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtFObjednavka As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFSmlouva As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFFaktura As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblFPlneni As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFSplatnost As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFVystaveni As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpFPlneni As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpFSplatnost As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpFVystaveni As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents udFSleva As DevComponents.Editors.IntegerInput
    Friend WithEvents udFDPH As DevComponents.Editors.DoubleInput
    Friend WithEvents cbFUhrada As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents itemNone As DevComponents.Editors.ComboItem
    Friend WithEvents itemInkaso As DevComponents.Editors.ComboItem
    Friend WithEvents itemHotovost As DevComponents.Editors.ComboItem
    Friend WithEvents itemPrevod As DevComponents.Editors.ComboItem
    Friend WithEvents itemSek As DevComponents.Editors.ComboItem
    Friend WithEvents lblFSleva As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFUhrada As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFDPH As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblFText As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtFText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFNote As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblFNote As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnFOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblFInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnFClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnOSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnFSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents statusBar As DevComponents.DotNetBar.Bar
    Friend WithEvents lblIris As DevComponents.DotNetBar.LabelItem
    Friend WithEvents txtDEvidence As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblDEvidence As DevComponents.DotNetBar.LabelX
    Friend WithEvents panelDBanka As DevComponents.DotNetBar.Controls.GroupPanel
End Class
