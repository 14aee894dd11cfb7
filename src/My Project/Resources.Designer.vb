Namespace My.Resources

    'Strongly typed access to the images in My Project/Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("String_Randomizer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Add_Square() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add_Square"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close_Square() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close_Square"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Floppy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Floppy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Help_Circle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Help_Circle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wand() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wand"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
