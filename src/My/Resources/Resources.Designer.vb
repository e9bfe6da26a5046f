Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    ''' <summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("El_Mundo_Reproductor_de_Radio_en_Casa.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
        '  búsquedas de recursos mediante esta clase de recursos fuertemente tipados.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPBackround03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPBackround03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton0901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton0901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButton1101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButton1101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonINZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonINZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonINZ01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonINZ01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonLeft01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonLeft01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonLeft02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonLeft02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonMIN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonMIN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonMIN01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonMIN01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonOFF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonOFF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonOFF01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonOFF01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonRight01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonRight01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPButtonRight02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPButtonRight02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SpRPINZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpRPINZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
