' Declares the main form's ribbon controls as WithEvents fields, so handlers elsewhere in the
' partial class can bind with Handles, plus two private fields holding a CUzivatel and a CRevize.
Imports Microsoft.Win32
Imports System.IO.Compression
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these ButtonItem events.
    ''' </summary>
    Friend WithEvents btnZ183_06 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnZ262_06 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbonBarArchive As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents btnArchiveOpen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnArchiveCreate As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnArchiveDelete As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCenikDefault As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnZ90_16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnZ91_16 As DevComponents.DotNetBar.ButtonItem

    ''' <summary>
    ''' Class-level Dim is Private and stays Nothing until assigned.
    ''' </summary>
    Dim m_pAppUser As CUzivatel

    Dim m_pRevize As CRevize

End Class
