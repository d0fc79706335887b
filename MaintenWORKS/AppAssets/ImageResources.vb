' Strongly typed access to the program's texts and pictures (ImageResources.resx and its satellite).
Namespace Global.AppAssets
    ''' <summary>
    ''' HideModuleName keeps the module out of IntelliSense member lists. Callers elsewhere still
    ''' qualify it, as in AppAssets.ImageResources.factory_16.
    ''' </summary>
    <HideModuleName()> _
    Friend Module ImageResources

        ''' <summary>
        ''' One shared manager. The ResourceManager property creates it on the first read, and every
        ''' image property below uses it.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    ' The base name must match the embedded resource name in this assembly. On a
                    ' mismatch the first GetObject throws MissingManifestResourceException.
                    resourceMan = New Global.System.Resources.ResourceManager("MaintenWORKS.ImageResources", GetType(ImageResources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' Every property looks its key up again on each read. GetObject returns Nothing for an
        ''' unknown key and CType passes Nothing through, but a stored object that is not a Bitmap
        ''' makes CType throw InvalidCastException.
        ''' </summary>
        Friend ReadOnly Property address_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("address_16"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' MainForm_Load adds clipboard_16 as image 1 of the asset tree list, the department icon.
        ''' </summary>
        Friend ReadOnly Property clipboard_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clipboard_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clock_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clock_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_32"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' factory_16 is image 0 of the tree list, the plant icon. The tree nodes keep only index
        ''' numbers, so the order of the Add calls in MainForm_Load fixes which picture each node
        ''' shows.
        ''' </summary>
        Friend ReadOnly Property factory_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("factory_16"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' gear_16 is image 2, the machine icon.
        ''' </summary>
        Friend ReadOnly Property gear_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gear_16"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' gear_161 is read under its own key and is not the tree's machine icon.
        ''' </summary>
        Friend ReadOnly Property gear_161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gear_161"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property left_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("left_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property plus_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("plus_32"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' right_16 is image 3, shown on a selected machine node.
        ''' </summary>
        Friend ReadOnly Property right_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("right_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property right_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("right_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick_32"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' Like every property here, user_16 passes no culture, so GetObject uses CurrentUICulture
        ''' and falls back to the neutral resources when no satellite entry exists.
        ''' </summary>
        Friend ReadOnly Property user_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_16"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
