Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TordaRa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ico_home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_home", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_key", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_backup() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_backup", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_settings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_settings", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_new() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_new", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_language() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_language", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_mail() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_mail", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_tick() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_tick", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_open", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ico_info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_info", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_list() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_list", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_key", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_floppy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_floppy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_update() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_update", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_export() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_export", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_import() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_import", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_uk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_uk", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_fr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_fr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_brush() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_brush", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_backups() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_backups", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_background", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
