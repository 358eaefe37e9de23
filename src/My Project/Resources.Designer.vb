Namespace My.Resources
    ''' <summary>
    ''' The images of Resources.resx, all blank placeholders for the missing art.
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("KeyMux.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BackgroundN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BackgroundN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CopyHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CopyHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CutHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CutHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Edit_RedoHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Edit_RedoHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Edit_UndoHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Edit_UndoHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PaintMe00_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PaintMe00_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PaintMe0_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PaintMe0_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PaintMe1_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PaintMe1_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PasteHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PasteHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SearchWebHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SearchWebHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exportHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exportHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadHS"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
