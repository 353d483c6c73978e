Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>Obrázky aplikace z My\Resources.resx.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CenikRevizi.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>Obrázek About (prázdný zástupce).</summary>
        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Archive (prázdný zástupce).</summary>
        Friend ReadOnly Property Archive() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Archive", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek ArchiveDelete (prázdný zástupce).</summary>
        Friend ReadOnly Property ArchiveDelete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArchiveDelete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek ArchiveNew (prázdný zástupce).</summary>
        Friend ReadOnly Property ArchiveNew() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArchiveNew", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Calc (prázdný zástupce).</summary>
        Friend ReadOnly Property Calc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calc", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Close (prázdný zástupce).</summary>
        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Delete (prázdný zástupce).</summary>
        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Delete24 (prázdný zástupce).</summary>
        Friend ReadOnly Property Delete24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Faktura (prázdný zástupce).</summary>
        Friend ReadOnly Property Faktura() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Faktura", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoBack (prázdný zástupce).</summary>
        Friend ReadOnly Property GoBack() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoBack", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoNext (prázdný zástupce).</summary>
        Friend ReadOnly Property GoNext() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoNext", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoPrint (prázdný zástupce).</summary>
        Friend ReadOnly Property GoPrint() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoPrint", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoRefresh (prázdný zástupce).</summary>
        Friend ReadOnly Property GoRefresh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoRefresh", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoStop (prázdný zástupce).</summary>
        Friend ReadOnly Property GoStop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoStop", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek GoWeb (prázdný zástupce).</summary>
        Friend ReadOnly Property GoWeb() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoWeb", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Info16 (prázdný zástupce).</summary>
        Friend ReadOnly Property Info16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Info16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Iris (prázdný zástupce).</summary>
        Friend ReadOnly Property Iris() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Iris", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Keymap (prázdný zástupce).</summary>
        Friend ReadOnly Property Keymap() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Keymap", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Licence (prázdný zástupce).</summary>
        Friend ReadOnly Property Licence() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Licence", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Light16 (prázdný zástupce).</summary>
        Friend ReadOnly Property Light16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Light16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Logo (prázdný zástupce).</summary>
        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSO (prázdný zástupce).</summary>
        Friend ReadOnly Property MSO() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSO", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSOBlack (prázdný zástupce).</summary>
        Friend ReadOnly Property MSOBlack() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSOBlack", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSOBlue (prázdný zástupce).</summary>
        Friend ReadOnly Property MSOBlue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSOBlue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSOGlass (prázdný zástupce).</summary>
        Friend ReadOnly Property MSOGlass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSOGlass", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSOSilver (prázdný zástupce).</summary>
        Friend ReadOnly Property MSOSilver() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSOSilver", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek MSWin (prázdný zástupce).</summary>
        Friend ReadOnly Property MSWin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSWin", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek New24 (prázdný zástupce).</summary>
        Friend ReadOnly Property New24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek New32 (prázdný zástupce).</summary>
        Friend ReadOnly Property New32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Open (prázdný zástupce).</summary>
        Friend ReadOnly Property Open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Open", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Open24 (prázdný zástupce).</summary>
        Friend ReadOnly Property Open24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Open24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Podminky (prázdný zástupce).</summary>
        Friend ReadOnly Property Podminky() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Podminky", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Print (prázdný zástupce).</summary>
        Friend ReadOnly Property Print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Print", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Print24 (prázdný zástupce).</summary>
        Friend ReadOnly Property Print24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Print24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek PrintF (prázdný zástupce).</summary>
        Friend ReadOnly Property PrintF() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintF", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek PrintF24 (prázdný zástupce).</summary>
        Friend ReadOnly Property PrintF24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintF24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek QuickView (prázdný zástupce).</summary>
        Friend ReadOnly Property QuickView() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuickView", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Save (prázdný zástupce).</summary>
        Friend ReadOnly Property Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Save24 (prázdný zástupce).</summary>
        Friend ReadOnly Property Save24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek SaveAs (prázdný zástupce).</summary>
        Friend ReadOnly Property SaveAs() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SaveAs", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek SaveAs24 (prázdný zástupce).</summary>
        Friend ReadOnly Property SaveAs24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SaveAs24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Table (prázdný zástupce).</summary>
        Friend ReadOnly Property Table() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Table", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek UserDO (prázdný zástupce).</summary>
        Friend ReadOnly Property UserDO() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserDO", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek UserOD (prázdný zástupce).</summary>
        Friend ReadOnly Property UserOD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserOD", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek WebFavorites (prázdný zástupce).</summary>
        Friend ReadOnly Property WebFavorites() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WebFavorites", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek WebSearch (prázdný zástupce).</summary>
        Friend ReadOnly Property WebSearch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WebSearch", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Obrázek Zakon (prázdný zástupce).</summary>
        Friend ReadOnly Property Zakon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zakon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
