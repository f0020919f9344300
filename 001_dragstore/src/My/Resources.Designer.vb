Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("dragstore.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_magnifying() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_magnifying"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property medicine_icon_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("medicine_icon_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property newpills_3320292b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("newpills_3320292b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pills() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pills"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property word() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("word"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
