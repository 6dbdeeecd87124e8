Namespace My.Resources

    'Strongly-typed resource class for looking up localized strings, etc.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        'Returns the cached ResourceManager instance used by this class.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NORLAZO.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        'Looks up a localized resource of type System.Drawing.Bitmap.
        Friend ReadOnly Property _30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("30", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
