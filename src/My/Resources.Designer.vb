Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("IxleLin.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property mnuback() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnuback", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_back_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_back_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xx() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xx", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bulkproduct() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bulkproduct", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_keyboard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_keyboard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Login() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Login", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_back", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_back_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_back_3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_dark() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_dark", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property recent() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("recent", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reportopen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reportopen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property searchbatch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("searchbatch", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
