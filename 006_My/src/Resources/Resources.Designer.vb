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
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("pellaDex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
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
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ClassRange1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ClassRange1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ClassSign1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ClassSign1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebene6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebene6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ebeneGV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebeneGV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property msg100() As String
            Get
                Return ResourceManager.GetString("msg100", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property msg101() As String
            Get
                Return ResourceManager.GetString("msg101", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property schlossOffen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schlossOffen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property schlossZu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schlossZu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Sigma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sigma", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz100_TooltipVector1() As String
            Get
                Return ResourceManager.GetString("sz100_TooltipVector1", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz101_TooltipVector2() As String
            Get
                Return ResourceManager.GetString("sz101_TooltipVector2", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz102_TooltipVector3() As String
            Get
                Return ResourceManager.GetString("sz102_TooltipVector3", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz103_TooltipVector4() As String
            Get
                Return ResourceManager.GetString("sz103_TooltipVector4", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz104_TooltipVector5() As String
            Get
                Return ResourceManager.GetString("sz104_TooltipVector5", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz105_TooltipVector6() As String
            Get
                Return ResourceManager.GetString("sz105_TooltipVector6", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz106_TooltipLevel1() As String
            Get
                Return ResourceManager.GetString("sz106_TooltipLevel1", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz107_TooltipLevel2() As String
            Get
                Return ResourceManager.GetString("sz107_TooltipLevel2", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz108_TooltipLevel3() As String
            Get
                Return ResourceManager.GetString("sz108_TooltipLevel3", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz109_TooltipLevel4() As String
            Get
                Return ResourceManager.GetString("sz109_TooltipLevel4", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz110_TooltipLevel5() As String
            Get
                Return ResourceManager.GetString("sz110_TooltipLevel5", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz111_TooltipLevel6() As String
            Get
                Return ResourceManager.GetString("sz111_TooltipLevel6", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Zeichenfolge.
        '</summary>
        Friend ReadOnly Property sz112_ProgramLabel() As String
            Get
                Return ResourceManager.GetString("sz112_ProgramLabel", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vektor1_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vektor1_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vektor2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vektor2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vektor3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vektor3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vektor4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vektor4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vektor5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vektor5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
