Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Geriye döndürülmüş olan önbelleğe alınmış ResourceManager örneğini döndürür.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RALRIVIK.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Tüm kaynakları güncel iş parçacığıyla ilişkilendirilmiş olan geçerli CultureInfo nesnesini değiştirir.
        '  veya CultureInfo nesnesi.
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
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property _ON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property ARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property FAQ_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ-icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property NO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property NO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NO1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property NO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NO2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property NO3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NO3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property RESIMYOK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RESIMYOK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property Turkeypng() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Turkeypng", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  System.Drawing.Bitmap türünde yerelleştirilmiş bir kaynağı arar.
        '</summary>
        Friend ReadOnly Property Wallpaper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wallpaper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
