Partial Class frmDlgFakturace
    Inherits DevComponents.DotNetBar.OfficeForm

End Class
