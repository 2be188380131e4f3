Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("yotei.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property backup_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("backup_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property backup_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backup_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property end_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("end_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property end_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("end_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hihyouji_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("hihyouji_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property hihyouji_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hihyouji_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hyouji_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("hyouji_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property hyouji_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hyouji_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kubun_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("kubun_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property kubun_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kubun_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property belnelor_bmp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belnelor_bmp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property belnelor_ico() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("belnelor_ico", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property belnelor_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belnelor_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property restore_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("restore_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property restore_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("restore_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property syori_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("syori_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property syori_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("syori_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property version_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("version_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property version_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("version_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property yotei_ico() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("yotei_ico", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property yotei_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yotei_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
