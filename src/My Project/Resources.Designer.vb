Namespace My.Resources

    'Strongly-typed access to the images and sounds in My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("alreZo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property lock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property unlock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("unlock"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upload() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("upload"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eyehide() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eyehide"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property laptopunhide() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("laptopunhide"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tools() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tools"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property selamat_fix() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("selamat_fix")
            End Get
        End Property

        Friend ReadOnly Property Folder_Locked() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Folder_Locked")
            End Get
        End Property

        Friend ReadOnly Property Folder_Unlocked() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Folder_Unlocked")
            End Get
        End Property

        Friend ReadOnly Property Folder_Hidden() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Folder_Hidden")
            End Get
        End Property

        Friend ReadOnly Property Folder_Visible() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Folder_Visible")
            End Get
        End Property

        Friend ReadOnly Property Please_Try_Again() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Please_Try_Again")
            End Get
        End Property
    End Module
End Namespace
